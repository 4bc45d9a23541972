''' <summary>
''' The hover panel of control_advertencia, control_interrogacion and Control_utilidades: a
''' borderless window, placed by its owner in screen coordinates, that holds one
''' control_panel_informativo with the message.
''' </summary>
Public Class Form_informacion
    Inherits System.Windows.Forms.Form

    Private Panel_informativo As New control_panel_informativo

    Public Sub New()
        MyBase.New()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = FormStartPosition.Manual
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.ClientSize = Panel_informativo.Size
        Me.Controls.Add(Panel_informativo)
    End Sub

    ''' <summary>
    ''' Shown beside the pointer, so it must not take the focus from the form under it.
    ''' </summary>
    Protected Overrides ReadOnly Property ShowWithoutActivation() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Property mensaxe() As String
        Get
            Return Panel_informativo.mensaxe
        End Get
        Set(ByVal Value As String)
            Panel_informativo.mensaxe = Value
        End Set
    End Property

    Public Property Alineado_mensaxe() As System.Drawing.ContentAlignment
        Get
            Return Panel_informativo.Alineado_mensaxe
        End Get
        Set(ByVal Value As System.Drawing.ContentAlignment)
            Panel_informativo.Alineado_mensaxe = Value
        End Set
    End Property

End Class
