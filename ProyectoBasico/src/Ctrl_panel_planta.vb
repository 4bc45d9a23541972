''' <summary>
''' Header labels roughly line up with the fields of Control_datos_local.
''' </summary>
Public Class Ctrl_panel_planta

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

End Class
