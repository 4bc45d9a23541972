Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Friend WithEvents radio_ZonaNoRepresentacion As controles.control_radio_flat
    Friend WithEvents ccf_local_TipoActividad As controles.control_combo_flat
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents pnl_HE_Seccion3_1 As System.Windows.Forms.Panel
    Friend WithEvents Groupb221 As controles.Groupb
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_aplicacion_limitacion_eficiencia_iluminacion As System.Windows.Forms.Label
    Friend WithEvents Tpanel_aplicacion_eficiencia_iluminacion As controles.TransPanel
    Friend WithEvents radio_aplicacion_limitacion_eficiencia_iluminacion_no As controles.control_radio_flat
    Friend WithEvents radio_aplicacion_limitacion_eficiencia_iluminacion_si As controles.control_radio_flat
    Friend WithEvents lb_titulo_HE3_1 As System.Windows.Forms.Label
    Friend WithEvents pnl_HE_Seccion1_21 As System.Windows.Forms.Panel
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents radio_apartado5_no As controles.control_radio_flat
    Friend WithEvents radio_apartado5_si As controles.control_radio_flat
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents radio_productos_construccion_no As controles.control_radio_flat
    Friend WithEvents radio_productos_construccion_si As controles.control_radio_flat
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents radio_apendice_terminologia_HE1_no As controles.control_radio_flat
    Friend WithEvents radio_apendice_terminologia_HE1_si As controles.control_radio_flat
    Friend WithEvents Label338 As System.Windows.Forms.Label
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents pnl_HE_Seccion1_20 As System.Windows.Forms.Panel
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents TransPanel7 As controles.TransPanel
    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_alta1 As controles.control_DB_HE_ficha_condensaciones_paramentos
    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_alta2 As controles.control_DB_HE_ficha_condensaciones_paramentos
    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_alta3 As controles.control_DB_HE_ficha_condensaciones_paramentos
End Class
