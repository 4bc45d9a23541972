Partial Class PanelGraficoPeches
    Inherits System.Windows.Forms.UserControl

    Private WithEvents WinButton_1 As System.Windows.Forms.Button = New Button()
    Private WithEvents WinButton_2 As System.Windows.Forms.Button = New Button()
    Private WithEvents WinButton_3 As System.Windows.Forms.Button = New Button()
    Private WithEvents WinButton_4 As System.Windows.Forms.Button = New Button()
    Private WithEvents WinButton_5 As System.Windows.Forms.Button = New Button()
    Private WithEvents WinButton_6 As System.Windows.Forms.Button = New Button()
    Private WithEvents WinButton_7 As System.Windows.Forms.Button = New Button()
    Private WithEvents WinButton_8 As System.Windows.Forms.Button = New Button()
    Private WithEvents WinButton_9 As System.Windows.Forms.Button = New Button()
    Private WithEvents WinButton_10 As System.Windows.Forms.Button = New Button()

End Class
