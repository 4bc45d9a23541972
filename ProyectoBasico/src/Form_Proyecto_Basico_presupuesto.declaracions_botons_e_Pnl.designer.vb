Imports controles

Partial Class Form_Proyecto_Basico_presupuesto
    Inherits formulario_resx.form_resx

    Friend WithEvents tb48 As System.Windows.Forms.TextBox
    Friend WithEvents tb47 As System.Windows.Forms.TextBox
    Friend WithEvents tb46 As System.Windows.Forms.TextBox
    Friend WithEvents tb45 As System.Windows.Forms.TextBox
    Friend WithEvents tb44 As System.Windows.Forms.TextBox

    Friend WithEvents lb_edif As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lb_urb As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents lb_pem As System.Windows.Forms.Label
    Friend WithEvents lb_bi As System.Windows.Forms.Label
    Friend WithEvents lb_gg As System.Windows.Forms.Label
    Friend WithEvents lb_iva As System.Windows.Forms.Label
    Friend WithEvents lb_Pec As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tb_iva_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_gg_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_bi_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_iva As controles.Textbox_num
    Friend WithEvents tb_gg As controles.Textbox_num
    Friend WithEvents tb_bi As controles.Textbox_num
    Public WithEvents lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label_Total_cc_ss As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents tb63 As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents tb62 As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Pnl_02 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_04 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_03 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_01 As System.Windows.Forms.Panel

End Class
