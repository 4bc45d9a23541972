Partial Class frm_LE_SituacionJuridica
    Inherits formulario_resx.form_resx

    Friend WithEvents TPanel_P04_01 As controles.TransPanel
    Friend WithEvents btn_P04_01 As System.Windows.Forms.Button
    Friend WithEvents Ctrl_ListaImaxen_P04_01 As Libro_Edificio.ctrl_ListaImaxen
    Friend WithEvents Radio_P04_01_Si_separata As controles.control_radio_flat
    Friend WithEvents Radio_P04_01_Si_escaneado As controles.control_radio_flat
    Friend WithEvents Gb_P04_01 As controles.Groupb
    Friend WithEvents Radio_P04_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P04_01_No As controles.control_radio_flat
    Friend WithEvents TPanel_P05_01 As controles.TransPanel
    Friend WithEvents btn_P05_01 As System.Windows.Forms.Button
    Friend WithEvents Ctrl_ListaImaxen_P05_01 As Libro_Edificio.ctrl_ListaImaxen
    Friend WithEvents Radio_P05_01_Si_separata As controles.control_radio_flat
    Friend WithEvents Radio_P05_01_Si_escaneado As controles.control_radio_flat
    Friend WithEvents Gb_P05_01 As controles.Groupb
    Friend WithEvents Radio_P05_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P05_01_No As controles.control_radio_flat
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents Control_informacion_info_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_info_05 As controles.Control_informacion
    Friend WithEvents Control_informacion_info_03 As controles.Control_informacion
    Friend WithEvents Control_informacion_info_02 As controles.Control_informacion
    Friend WithEvents Control_informacion_info_04 As controles.Control_informacion
End Class
