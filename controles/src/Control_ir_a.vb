''' <summary>
''' A user control that raises Evento_click_co_rato when Lbl_axuda is clicked and shows _txt_tooltip
''' through ToolTip1 on each hover. CorDeFondo keeps the control and label backgrounds the same, and
''' a new tooltip text takes effect on the next hover.
''' </summary>
Public Class Control_ir_a
    Inherits System.Windows.Forms.UserControl
    Public Event Evento_click_co_rato()
    Public _txt_tooltip As String = "Pulse sobre la imagen"
    Public Property CorDeFondo() As Color
        Get
            Return Me.BackColor
        End Get
        Set(ByVal Value As Color)
            Me.BackColor = Value
            Lbl_axuda.BackColor = Value
        End Set
    End Property

    Private Sub Lbl_axuda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_axuda.Click
        RaiseEvent Evento_click_co_rato()
    End Sub


    Private Sub Lbl_axuda_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_axuda.MouseHover
        ToolTip1.SetToolTip(Lbl_axuda, _txt_tooltip)
    End Sub

End Class
