Partial Class Form_Auga_Quente
    Inherits formulario_resx.form_resx

    Friend WithEvents radio_sistema_solar_6 As controles.control_radio_flat
    Friend WithEvents radio_sistema_solar_4 As controles.control_radio_flat
    Friend WithEvents radio_sistema_solar_5 As controles.control_radio_flat
    Friend WithEvents radio_sistema_solar_3 As controles.control_radio_flat
    Friend WithEvents radio_sistema_solar_2 As controles.control_radio_flat
    Friend WithEvents radio_sistema_solar_1 As controles.control_radio_flat
    Friend WithEvents pnl_tipo_xerador_8_solar As controles.Panel_des
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents tb_otros_ubicacion_8 As System.Windows.Forms.TextBox
    Friend WithEvents radio_ubicacion_otros_8 As controles.control_radio_flat
    Friend WithEvents radio_ubicacion_local_8 As controles.control_radio_flat
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents radio_combustible_propano_8 As controles.control_radio_flat
    Friend WithEvents radio_combustible_gas_natural_8 As controles.control_radio_flat
    Friend WithEvents radio_combustible_butano_8 As controles.control_radio_flat
    Friend WithEvents ccb_modelo_8_ACS As controles.control_combo_flat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents radio_combustible_GLP_4 As controles.control_radio_flat
    Friend WithEvents lb_modelo_6 As System.Windows.Forms.Label
    Friend WithEvents lb_modelo_7 As System.Windows.Forms.Label
    Friend WithEvents Pict_modelo7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_modelo2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_modelo1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_modelo8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_modelo4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_modelo3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_modelo5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_modelo6 As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_axuda As System.Windows.Forms.Label
End Class
