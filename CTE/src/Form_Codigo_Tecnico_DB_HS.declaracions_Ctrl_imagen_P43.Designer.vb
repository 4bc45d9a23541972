Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Friend WithEvents TPanel_P41_01_02_01 As controles.TransPanel
    Friend WithEvents Ckb_P41_02_02 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_P41_02_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Radio_P43_01_Si_03_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_03_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_03_No As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents control_fachadas As Control_fachadas
    Friend WithEvents Control_solos As Control_solos
    Friend WithEvents Radio_P35_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P35_02_No As controles.control_radio_flat
    Friend WithEvents Control_interrogacion_P06_09_01 As controles.Control_interrogacion
    Friend WithEvents Ctrl_imagen_P15_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P09_01 As controles.Ctrl_imagen
    Friend WithEvents TPanel_P06_02_03 As controles.TransPanel
    Friend WithEvents Ctrl_imagen_P30_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P48_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P34_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P06_06_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P27_01 As controles.Ctrl_imagen
    Friend WithEvents TPanel_P39_01_imaxe As controles.TransPanel
    Friend WithEvents Ctrl_imagen_P39_01 As controles.Ctrl_imagen
    Friend WithEvents TransPanel3 As controles.TransPanel
    Friend WithEvents Ctrl_imagen_P05_02_01 As controles.Ctrl_imagen
    Friend WithEvents TPanel_P04_02_02 As controles.TransPanel
    Friend WithEvents Ctrl_imagen_P04_02_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P06_10_01 As controles.Ctrl_imagen
    Friend WithEvents TPanel_P06_10_Figura_2_11 As controles.TransPanel
    Friend WithEvents Ctrl_imagen_06_02_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P06_04_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P04_07_01 As controles.Ctrl_imagen
    Friend WithEvents TPanel_P48_01_imaxe As controles.TransPanel
    Friend WithEvents Lbl_info_sig_ant As System.Windows.Forms.Label

End Class
