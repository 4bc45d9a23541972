Option Strict Off
Option Explicit On

''' <summary>
''' Borderless logo window at fixed position (0, 186), not on taskbar.
''' </summary>
Public Class frm_inicio_cat

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

End Class
