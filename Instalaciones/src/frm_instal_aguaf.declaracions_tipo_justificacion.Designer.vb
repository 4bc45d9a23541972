Partial Class frm_instal_aguaf
    Inherits formulario_resx.form_resx

    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Lbl_P06_01 As System.Windows.Forms.Label
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents Lbl_axuda As System.Windows.Forms.Label

End Class
