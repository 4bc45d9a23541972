Partial Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    Friend WithEvents Ctrl_imagen_P16_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P17_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P27_01 As controles.Ctrl_imagen
    Friend WithEvents PctBox_P17_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Ctrl_imagen_P19_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P20_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P24_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P31_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P37_02 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P34_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P18_01 As controles.Ctrl_imagen
    Friend WithEvents Control_informacion_P26_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_P44_01 As controles.Control_informacion
    Friend WithEvents radio_P20_03_si As controles.control_radio_flat
    Friend WithEvents TransPanel7 As controles.TransPanel
    Friend WithEvents PctBox_P48_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Control_informacion_P49_01 As controles.Control_informacion
    Friend WithEvents PctBox_P03_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Radio_P20_01_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P18_03 As controles.TransPanel
    Friend WithEvents TPanel_P18_02 As controles.TransPanel
    Friend WithEvents TPanel_P18_01 As controles.TransPanel
    Friend WithEvents TPanel_P18_04_01 As controles.TransPanel
    Friend WithEvents Groupb167 As controles.Groupb
    Friend WithEvents Radio_P18_04_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P18_04_Si_01_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P18_04 As controles.control_advertencia
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P18_04 As controles.TransPanel
    Friend WithEvents Groupb202 As controles.Groupb
    Friend WithEvents Radio_P18_04_Si As controles.control_radio_flat
    Friend WithEvents Radio_P18_04_No As controles.control_radio_flat
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Lbl_info_sig_ant As System.Windows.Forms.Label
End Class
