Partial Class frm_ficha_acustica
    Inherits formulario_resx.form_resx

    Friend WithEvents LBox_id7 As System.Windows.Forms.ListBox
    Friend WithEvents LBox_id8 As System.Windows.Forms.ListBox
    Friend WithEvents LBox_idciega As System.Windows.Forms.ListBox
    Friend WithEvents LBox_idventana As System.Windows.Forms.ListBox
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Label_Tipo As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents TextControl_invisible As controles.TextControl_01
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_invisible As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
