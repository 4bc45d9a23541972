''' <summary>
''' Shows an endless progress animation: each timer tick advances the bar one step and, once it
''' reaches its maximum, resets it to zero; Cancel returns DialogResult.Cancel to the caller.
''' </summary>
Public Class frm_actualizacion
    Inherits formulario_resx.form_resx
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        With Barra_progreso1
            If .Value < .Maximum Then
                .PerformStep()
            ElseIf .Value = .Maximum Then
                .Value = 0
            End If
        End With
    End Sub
    Private Sub btn_cancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
