Imports controles
Partial Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    Friend WithEvents Control_informacion_P19_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_P19_02 As controles.Control_informacion
    Friend WithEvents Control_informacion_P20_01 As controles.Control_informacion
    Friend WithEvents Lkl_P21_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P21_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Control_informacion_P22_01 As controles.Control_informacion
    Friend WithEvents Lkl_P24_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Control_informacion_P24_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_P24_02 As controles.Control_informacion
    Friend WithEvents Lkl_P23_05 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P23_04 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P23_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Radio_P05_04_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P05_04_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P16_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P16_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P17_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P17_01_Si_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P17_01_Si_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P17_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P17_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P17_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P17_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P17_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P18_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P18_03_No As controles.control_radio_flat
    Friend WithEvents Radio_P18_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P18_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P18_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P18_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P19_01_Si_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P19_01_Si_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P19_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P19_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P19_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P19_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P19_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P19_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P20_03_No As controles.control_radio_flat
    Friend WithEvents Radio_P20_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P20_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P20_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P22_01_No_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P22_01_No_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P22_01_Si_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P22_01_Si_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P22_01_Si_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P22_01_Si_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P22_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P22_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P23_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P23_02_No As controles.control_radio_flat
End Class
