''' <summary>
''' Host form holding a single TextControl_01, exposed publicly as TextControl_011.
''' </summary>
Public Class Form_TextControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Forms Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

End Class
