Imports Idiomas
Public Class frm_LE_Informacion
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Base names of the two embedded RTF resources; the load handler appends the current
    ''' language's RTF extension to each.
    ''' </summary>
    Const RTF_01 = "LE_informacion_1"
    Const RTF_02 = "LE_informacion_2"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clicking this label is the form's own close action.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub frm_LE_Informacion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The resource name is the base name followed by the extension for the form's language
        ' index, so each language reads its own RTF text.
        Dim Fuente_stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_01 & (Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt)))
		Me.Control_informacion_01.Cargar_RTF(Fuente_stream, System.Windows.Forms.RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

		' The same variable is reused to load the second resource.
		Fuente_stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_02 & (Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt)))
        Me.Control_informacion_02.Cargar_RTF(Fuente_stream, System.Windows.Forms.RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
	End Sub
End Class
