Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Friend WithEvents Label279 As System.Windows.Forms.Label

    Friend WithEvents Groupb294 As controles.Groupb

    Friend WithEvents Groupb295 As controles.Groupb

    Friend WithEvents Groupb296 As controles.Groupb

    Friend WithEvents TPanel_P2202_01 As controles.TransPanel

    Friend WithEvents Groupb300 As controles.Groupb

    Friend WithEvents Control_advertencia_P2202_01 As controles.control_advertencia

    Friend WithEvents Label302 As System.Windows.Forms.Label

    Friend WithEvents Radio_P2202_01_Si As controles.control_radio_flat

    Friend WithEvents Radio_P2202_01_No As controles.control_radio_flat

    Friend WithEvents Control_informacion_P2201_01 As controles.Control_informacion

    Friend WithEvents Control_advertencia_P2201_03 As controles.control_advertencia

    Friend WithEvents Radio_P2201_03_Si As controles.control_radio_flat

    Friend WithEvents Radio_P2201_03_No As controles.control_radio_flat

    Friend WithEvents Control_advertencia_P2201_04 As controles.control_advertencia

    Friend WithEvents Radio_P2201_04_Si As controles.control_radio_flat

    Friend WithEvents Radio_P2201_04_No As controles.control_radio_flat

    Friend WithEvents Control_advertencia_P2201_02 As controles.control_advertencia

    Friend WithEvents Radio_P2201_02_Si As controles.control_radio_flat

    Friend WithEvents Radio_P2201_02_No As controles.control_radio_flat

    Friend WithEvents Control_advertencia_P2201_01 As controles.control_advertencia

    Friend WithEvents Radio_P2201_01_Si As controles.control_radio_flat

    Friend WithEvents Radio_P2201_01_No As controles.control_radio_flat

    Friend WithEvents Panel_DB_HS_23 As System.Windows.Forms.Panel

    Friend WithEvents Label280 As System.Windows.Forms.Label

    Friend WithEvents Groupb297 As controles.Groupb

    Friend WithEvents Groupb298 As controles.Groupb

    Friend WithEvents Groupb299 As controles.Groupb

    Friend WithEvents TPanel_P23_01 As controles.TransPanel

    Friend WithEvents Groupb301 As controles.Groupb

    Friend WithEvents Control_advertencia_P23_01 As controles.control_advertencia

    Friend WithEvents TPanel_P23_01_01 As controles.TransPanel

    Friend WithEvents Groupb302 As controles.Groupb

    Friend WithEvents Ckb_P23_02 As System.Windows.Forms.CheckBox

    Friend WithEvents Ckb_P23_03 As System.Windows.Forms.CheckBox

    Friend WithEvents Ckb_P23_01 As System.Windows.Forms.CheckBox

    Friend WithEvents Label281 As System.Windows.Forms.Label

    Friend WithEvents Label301 As System.Windows.Forms.Label

    Friend WithEvents Radio_P23_01_Si As controles.control_radio_flat

    Friend WithEvents Radio_P23_01_No As controles.control_radio_flat

    Friend WithEvents Ckb_P23_04 As System.Windows.Forms.CheckBox

    Friend WithEvents Panel_DB_HS_23_01 As System.Windows.Forms.Panel

    Friend WithEvents Label303 As System.Windows.Forms.Label

    Friend WithEvents Groupb303 As controles.Groupb

    Friend WithEvents Groupb304 As controles.Groupb

    Friend WithEvents Groupb305 As controles.Groupb

    Friend WithEvents TPanel_P2301_02 As controles.TransPanel

    Friend WithEvents Groupb306 As controles.Groupb

    Friend WithEvents Label304 As System.Windows.Forms.Label

    Friend WithEvents Radio_P2301_02_Si As controles.control_radio_flat

    Friend WithEvents Radio_P2301_02_No As controles.control_radio_flat

    Friend WithEvents TPanel_P2301_02_01 As controles.TransPanel

    Friend WithEvents Groupb307 As controles.Groupb

    Friend WithEvents Control_advertencia_P2301_02 As controles.control_advertencia

    Friend WithEvents Label306 As System.Windows.Forms.Label

    Friend WithEvents Radio_P2301_02_Si_01_Si As controles.control_radio_flat

    Friend WithEvents Radio_P2301_02_Si_01_No As controles.control_radio_flat

    Friend WithEvents TPanel_P2301_01_01 As controles.TransPanel

    Friend WithEvents Groupb308 As controles.Groupb

    Friend WithEvents Control_advertencia_P2301_01 As controles.control_advertencia

    Friend WithEvents Label307 As System.Windows.Forms.Label

    Friend WithEvents Radio_P2301_01_Si_01_Si As controles.control_radio_flat

    Friend WithEvents Radio_P2301_01_Si_01_No As controles.control_radio_flat

    Friend WithEvents TPanel_P2301_01 As controles.TransPanel

    Friend WithEvents Groupb309 As controles.Groupb

    Friend WithEvents Label308 As System.Windows.Forms.Label

    Friend WithEvents Radio_P2301_01_Si As controles.control_radio_flat

    Friend WithEvents Radio_P2301_01_No As controles.control_radio_flat

    Friend WithEvents Panel_DB_HS_24 As System.Windows.Forms.Panel

    Friend WithEvents Label309 As System.Windows.Forms.Label

    Friend WithEvents Groupb310 As controles.Groupb

    Friend WithEvents Groupb311 As controles.Groupb

    Friend WithEvents Groupb312 As controles.Groupb

    Friend WithEvents Groupb314 As controles.Groupb

End Class
