#Region " Código generado por el Diseñador de Windows Forms "

Partial Public Class Control_solos
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Control_advertencia_condicions As controles.control_advertencia
End Class

#End Region
