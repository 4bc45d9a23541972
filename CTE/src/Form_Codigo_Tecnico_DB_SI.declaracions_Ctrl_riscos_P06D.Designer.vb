Partial Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    Friend WithEvents Ctrl_riscos_propagacion_horizontal_P06D_03 As Control_riscos_propagacion_horizontal_2
    Friend WithEvents Ctrl_riscos_propagacion_horizontal_P06D_02 As Control_riscos_propagacion_horizontal_2
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P06_C_titulo_grafico As System.Windows.Forms.Label
    Friend WithEvents Pnl_P06_C_01 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_P06_D_01 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P06_D_titulo_grafico As System.Windows.Forms.Label
    Friend WithEvents Pct_P06_A_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_P06_B_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_P06_C_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_P06_D_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Groupb32 As controles.Groupb
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_P15_06 As controles.control_advertencia
    Friend WithEvents Radio_P16_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P16_02_No As controles.control_radio_flat
    Friend WithEvents Ctrl_riscos_propagacion_horizontal_P06C_03 As Control_riscos_propagacion_horizontal_2
    Friend WithEvents Txt_P28_situacion_sector_01 As System.Windows.Forms.TextBox
    Friend WithEvents Ccf_P28_03_Resistencia_01 As controles.control_combo_flat
    Friend WithEvents Control_advertencia_P28_01A As controles.control_advertencia
    Friend WithEvents Txt_P28_situacion_sector_02 As System.Windows.Forms.TextBox
    Friend WithEvents Ccf_P28_03_Resistencia_02 As controles.control_combo_flat
    Friend WithEvents Control_advertencia_P28_01B As controles.control_advertencia
    Friend WithEvents Txt_P28_situacion_sector_03 As System.Windows.Forms.TextBox
    Friend WithEvents Ccf_P28_03_Resistencia_03 As controles.control_combo_flat
    Friend WithEvents Control_advertencia_P28_01C As controles.control_advertencia
    Friend WithEvents Txt_P28_situacion_sector_04 As System.Windows.Forms.TextBox
    Friend WithEvents Ccf_P28_03_Resistencia_04 As controles.control_combo_flat
    Friend WithEvents Control_advertencia_P28_01D As controles.control_advertencia
    Friend WithEvents Txt_P28_situacion_sector_05 As System.Windows.Forms.TextBox
    Friend WithEvents Ccf_P28_03_Resistencia_05 As controles.control_combo_flat
    Friend WithEvents Control_advertencia_P28_01E As controles.control_advertencia
    Friend WithEvents Txt_P28_nome_sector As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label

End Class
