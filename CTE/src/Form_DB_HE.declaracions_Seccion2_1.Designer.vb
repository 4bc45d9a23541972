Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label_titulo2_he2 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label_titulo2_titulo_HE As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents pnl_HE_Seccion2_1 As System.Windows.Forms.Panel
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox_seccion2 As System.Windows.Forms.RichTextBox

    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents ToolTip_peches As System.Windows.Forms.ToolTip
    Friend WithEvents Control_advertencia_seccion5 As controles.control_advertencia
    Friend WithEvents Link_calcular_particiones_interiores_alta As System.Windows.Forms.LinkLabel
End Class
