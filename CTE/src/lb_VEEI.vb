''' <summary>
''' Heading of the lighting room's value efficiency (VEEI) placed over its characteristics panel.
''' </summary>
Public Class lb_VEEI
    Inherits System.Windows.Forms.Label
    Public Sub New()
        Me.AutoSize = True
        Me.Text = "VEEI"
    End Sub
End Class

''' <summary>
''' Heading of the room index K beside the lighting room's dimensions.
''' </summary>
Public Class lb_K_ilum
    Inherits System.Windows.Forms.Label
    Public Sub New()
        Me.AutoSize = True
        Me.Text = "K"
    End Sub
End Class
