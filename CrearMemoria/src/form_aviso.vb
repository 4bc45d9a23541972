''' <summary>
''' Shows a notice whose text depends on caso and whose path label shows ruta, then reports whether
''' the user chose to open or cancel. The caller sets the two public fields, and the Load handler
''' turns caso into a message key passed to mostrar_mensaje, whose return becomes the label text.
''' </summary>
Public Class form_aviso
    Inherits formulario_resx.form_resx
    Public caso As String
    Public ruta As String

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        Me.Close()
    End Sub

    Private Sub form_aviso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' caso is read only here at load, so the caller must set it before showing the form. Each
        ' value maps to a key made of "form_aviso_" plus caso, and any value outside these cases
        ' leaves lb_texto unchanged.
        Select Case caso
            Case "estudo_previo"
                lb_texto.Text = mostrar_mensaje("form_aviso_estudo_previo", False, MsgBoxStyle.Information, "")
            Case "anteproxecto"
                lb_texto.Text = mostrar_mensaje("form_aviso_anteproxecto", False, MsgBoxStyle.Information, "")
            Case "proxecto_basico"
                lb_texto.Text = mostrar_mensaje("form_aviso_proxecto_basico", False, MsgBoxStyle.Information, "")
            Case "proxecto_execucion"
                lb_texto.Text = mostrar_mensaje("form_aviso_proxecto_execucion", False, MsgBoxStyle.Information, "")
            Case "proxecto_basico_execucion"
                lb_texto.Text = mostrar_mensaje("form_aviso_proxecto_basico_execucion", False, MsgBoxStyle.Information, "")
            Case "indice_planos"
                lb_texto.Text = mostrar_mensaje("form_aviso_indice_planos", False, MsgBoxStyle.Information, "")
            Case "otros_documentos"
                lb_texto.Text = mostrar_mensaje("form_aviso_otros_documentos", False, MsgBoxStyle.Information, "")
            Case "libro_del_edificio"
                lb_texto.Text = mostrar_mensaje("form_aviso_libro_del_edificio", False, MsgBoxStyle.Information, "")
        End Select

        lb_ruta.Text = ruta
    End Sub

    ''' <summary>
    ''' On a form opened with ShowDialog, assigning DialogResult closes it and returns OK, while
    ''' btn_cancelar's Close returns Cancel, so the caller can tell the two buttons apart.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_abrir.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
