Partial Class frm_ficha
    Inherits formulario_resx.form_resx

    Friend WithEvents Lbl_camuflouge As System.Windows.Forms.Label
    Friend WithEvents txt_Localidad As System.Windows.Forms.TextBox
    Friend WithEvents WinRadioButton2 As controles.control_radio_flat
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents WinRadioButton1 As controles.control_radio_flat
    Friend WithEvents lbl_dato_zona2 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents pnl_localidad As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_dato_zona1 As System.Windows.Forms.Label
    Friend WithEvents txt_Provincia As System.Windows.Forms.TextBox
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents lbl_info As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents TextControl_invisible As controles.TextControl_01
    Friend WithEvents Panel_invisible As System.Windows.Forms.Panel
    Friend WithEvents Control_ir_a1 As controles.Control_ir_a
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel


End Class
