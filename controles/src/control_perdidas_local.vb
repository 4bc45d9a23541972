''' <summary>
''' A 784 by 24 row whose read-only boxes are filled only from code.
''' </summary>
Public Class control_perdidas_local

    Public pos_local As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

End Class
