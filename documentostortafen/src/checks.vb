Public Class checks
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Filled in New after InitializeComponent; indices 0 to 4 hold G to K.
    ''' </summary>
    Friend a(4) As System.Windows.Forms.CheckBox
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        a(0) = ck_g
        a(1) = ck_h
        a(2) = ck_i
        a(3) = ck_j
        a(4) = ck_k
    End Sub

#End Region

End Class
