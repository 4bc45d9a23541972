' Loads an embedded RTF resource, picked by base name plus a language-dependent extension, into
' the rich text box when the form opens, and closes the form when the label is clicked.
Imports Proyecto_Basico.modulo_variables_globales
Imports funciones
Imports Idiomas.IdiomasUtilidades

Public Class frm_LE_DatosTecnicos

    ''' <summary>
    ''' Base resource name; the current language's extension is appended at load time.
    ''' </summary>
    Const RTF_01 As String = "LE_DatosTecnicos_1"

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

#Region "carga y salva"
    'introducimos los datos en el control rich
    Private Sub frm_LE_DatosTecnicos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim _Stream As IO.Stream
        _Stream = Get_Stream_Recurso_Incrustado(RTF_01 & get_extenxion_rtf_del_idioma(idiomaToInt))
        Try
            Me.RichTb_texto.LoadFile(_Stream, RichTextBoxStreamType.RichText)
        Catch ex As Exception
            ' Any failure while loading leaves the box empty instead of raising.
            Me.RichTb_texto.Text = ""
        Finally
            ' The stream is released whether or not loading succeeded.
            If _Stream IsNot Nothing Then _Stream.Dispose()
        End Try

    End Sub
#End Region

End Class
