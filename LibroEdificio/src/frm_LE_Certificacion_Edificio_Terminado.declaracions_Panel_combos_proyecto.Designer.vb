Partial Class frm_LE_Certificacion_Edificio_Terminado
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    Friend WithEvents lb_etiqueta_eficiencia_edificio As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lb_etiqueta_eficiencia_localidad_zona As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lb_etiqueta_eficiencia_uso_edificio As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents tb_etiqueta_eficiencia_validez As System.Windows.Forms.TextBox
    Friend WithEvents lb_img_data1 As System.Windows.Forms.Label
    Friend WithEvents ControlData1 As controles.controlData
    Friend WithEvents lb_etiqueta_eficiencia_lugar_fecha As System.Windows.Forms.TextBox
    Friend WithEvents lb_img_data2 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ck_viv_cal_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_cal_7 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_cal_6 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_cal_5 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_cal_4 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_cal_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_cal_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_ref_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_ref_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_ref_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_acs_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_acs_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_viv_acs_3 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_combos_proyecto_viv As System.Windows.Forms.Panel
    Friend WithEvents ccf_viv_1 As controles.control_combo_flat
    Friend WithEvents ccf_viv_2 As controles.control_combo_flat
    Friend WithEvents ccf_viv_3 As controles.control_combo_flat
    Friend WithEvents ccf_viv_4 As controles.control_combo_flat
    Friend WithEvents ccf_viv_5 As controles.control_combo_flat
    Friend WithEvents ccf_viv_6 As controles.control_combo_flat
    Friend WithEvents ccf_viv_7 As controles.control_combo_flat
    Friend WithEvents ccf_viv_8 As controles.control_combo_flat
    Friend WithEvents ccf_viv_9 As controles.control_combo_flat
    Friend WithEvents ccf_viv_13 As controles.control_combo_flat
    Friend WithEvents ccf_viv_12 As controles.control_combo_flat
    Friend WithEvents ccf_viv_11 As controles.control_combo_flat
    Friend WithEvents ccf_viv_10 As controles.control_combo_flat
    Friend WithEvents ck_edif_acs_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_acs_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_acs_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_ref_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_ref_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_ref_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_cal_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_cal_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_cal_4 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_cal_5 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_cal_6 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_cal_7 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_edif_cal_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_combos_proyecto_edif As System.Windows.Forms.Panel
    Friend WithEvents ccf_edif_10 As controles.control_combo_flat
    Friend WithEvents ccf_edif_9 As controles.control_combo_flat
    Friend WithEvents ccf_edif_8 As controles.control_combo_flat
    Friend WithEvents ccf_edif_7 As controles.control_combo_flat
#End Region

End Class
