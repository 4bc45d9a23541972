Partial Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx

    Friend WithEvents ccf_edif_6 As controles.control_combo_flat
    Friend WithEvents ccf_edif_5 As controles.control_combo_flat
    Friend WithEvents ccf_edif_4 As controles.control_combo_flat
    Friend WithEvents ccf_edif_3 As controles.control_combo_flat
    Friend WithEvents ccf_edif_2 As controles.control_combo_flat
    Friend WithEvents ccf_edif_1 As controles.control_combo_flat
    Friend WithEvents ck_edif_cal_8 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_cal_9 As System.Windows.Forms.CheckBox
    Friend WithEvents ccf_edif_13 As controles.control_combo_flat
    Friend WithEvents ccf_edif_12 As controles.control_combo_flat
    Friend WithEvents ccf_edif_11 As controles.control_combo_flat
    Friend WithEvents ccf_edif_16 As controles.control_combo_flat
    Friend WithEvents ccf_edif_15 As controles.control_combo_flat
    Friend WithEvents ccf_edif_14 As controles.control_combo_flat
    Friend WithEvents ck_edif_acs_4 As System.Windows.Forms.CheckBox
    Friend WithEvents lb_Titulo_Proyecto_viv As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_proy_edif As System.Windows.Forms.Label
    Friend WithEvents Panel1_bb As System.Windows.Forms.Panel
    Friend WithEvents Control_informacion6 As controles.Control_informacion
    Friend WithEvents Rtb_opcion_general As System.Windows.Forms.RichTextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion_guion As controles.Control_informacion
    Friend WithEvents lb_Panel01_03 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel02_03 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_03 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel03_03 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel03_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel03_01 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_FECHA As controles.control_advertencia
    Friend WithEvents Control_ir_a1 As controles.Control_ir_a
End Class
