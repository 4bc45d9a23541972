''' <summary>
''' A menu with only the background bar, and no links or status loading.
''' </summary>
Public Class Form_menu_vacio

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

End Class
