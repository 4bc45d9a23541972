Partial Class frm_instal_electricidad
    Inherits formulario_resx.form_resx

    Friend WithEvents Ctrl_seccion_item_06 As Instalaciones.Ctrl_seccion_item
    Friend WithEvents Ctrl_seccion_item_08 As Instalaciones.Ctrl_seccion_item
    Friend WithEvents Ctrl_seccion_item_07 As Instalaciones.Ctrl_seccion_item
    Friend WithEvents Ctrl_seccion_item_01 As Instalaciones.Ctrl_seccion_item
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Ctrl_seccion_item_15 As Instalaciones.Ctrl_seccion_item
    Friend WithEvents Ctrl_seccion_item_14 As Instalaciones.Ctrl_seccion_item
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
End Class
