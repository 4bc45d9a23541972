Partial Public Class Form_lenda

    ''' <summary>
    ''' The legend rows are fixed and InitializeComponent builds all four colour entries.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

End Class
