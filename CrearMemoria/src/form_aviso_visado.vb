''' <summary>
''' Confirms where a visado report was created by showing a fixed Spanish sentence chosen by caso
''' and the path from ruta. The caller must set both fields before the form loads.
''' </summary>
Public Class Form_aviso_visado
    Inherits formulario_resx.form_resx
    Public caso As String
    Public ruta As String

    Private Sub Form_aviso_visado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Matching is exact and case-sensitive, and these keys are spelled differently from
        ' form_aviso's (for example "estudio_previo" against "estudo_previo"), so an unmatched
        ' caso keeps lb_texto's existing text while lb_ruta is still filled.
        Select Case caso
            Case "estudio_previo"
                lb_texto.Text = "La memoria de visado de estudio previo se ha creado en la siguiente ruta:"
                lb_ruta.Text = ruta
            Case "anteproyecto"
                lb_texto.Text = "La memoria de visado de anteproyecto se ha creado en la siguiente ruta:"
            Case "proyecto_basico"
                lb_texto.Text = "La memoria de visado de proyecto básico se ha creado en la siguiente ruta:"
            Case "proyecto_ejecucion"
                lb_texto.Text = "La memoria de visado de proyecto de ejecución se ha creado en la siguiente ruta:"
        End Select

        lb_ruta.Text = ruta

    End Sub

    ''' <summary>
    ''' Assigning DialogResult on a modal form closes it and reports OK to the caller.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_abrir.Click
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
