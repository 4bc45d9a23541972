' Dialog that collects a radiator name and a numeric w_h value, which the caller reads from the
' public fields after it closes. The w_h box is parsed each time it loses focus. A bad entry falls
' back to the last accepted number. Aceptar closes with OK only when both fields hold values.
Imports Instalaciones.General
Imports Instalaciones.Funciones_GUI

Partial Public Class Form_engadir_radiador
    Public nombre_radiador As String
    ''' <summary>
    ''' NaN means no valid number has been accepted yet, and Aceptar refuses to close while it stays
    ''' NaN.
    ''' </summary>
    Public w_h_radiador As Double = Double.NaN
    Private valor_anterior_w_h As Double = Double.NaN

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub txt_nombre_radiador_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nombre_radiador.LostFocus
        ' The caller reads nombre_radiador, which is refreshed when the textbox loses focus and on Aceptar.
        nombre_radiador = txt_nombre_radiador.Text
    End Sub

    Private Sub txt_w_h_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_w_h.LostFocus
        ' Turns "1.5" into "1,5" before parsing, so parsing depends on a culture whose decimal
        ' separator is a comma.
        txt_w_h.Text = txt_w_h.Text.Replace(".", ",")
        Try

            w_h_radiador = Double.Parse(txt_w_h.Text)

        Catch ex As Exception

            ' With no earlier good value the box is cleared; otherwise both the text and the field
            ' go back to it.
            If Double.IsNaN(valor_anterior_w_h) Then
                txt_w_h.Text = ""
            Else
                txt_w_h.Text = CStr(valor_anterior_w_h)
                w_h_radiador = valor_anterior_w_h
            End If
            ' Focus returns to the box so the user must correct the entry.
            txt_w_h.Focus()
            Exit Sub
        End Try
        ' Only a successful parse updates the fallback value.
        valor_anterior_w_h = w_h_radiador
    End Sub

    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click
        If txt_nombre_radiador.Text = "" Then
            mostrar_mensaje(152, True, MsgBoxStyle.Exclamation, "")
            txt_nombre_radiador.Focus()
            Exit Sub
        End If
        If Double.IsNaN(w_h_radiador) Then
            mostrar_mensaje(153, True, MsgBoxStyle.Exclamation, "")
            txt_w_h.Focus()
            Exit Sub
        End If
        ' The name is read again here because the textbox may not have lost focus before the
        ' click.
        nombre_radiador = txt_nombre_radiador.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
