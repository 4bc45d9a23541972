Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx


    Friend WithEvents Control_advertencia_P06_04_01 As controles.control_advertencia
    Friend WithEvents Radio_P06_04_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_04_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P06_04_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_04_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P06_05_01_Si_01_No_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_05_01_Si_01_No_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P06_05_01_Si_01_No_01_No_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_05_01_Si_01_No_01_No_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P06_05_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_05_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P06_05_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_05_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Panel_DB_HS_06_06 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Groupb88 As controles.Groupb
    Friend WithEvents Groupb91 As controles.Groupb
    Friend WithEvents Groupb99 As controles.Groupb
    Friend WithEvents Groupb107 As controles.Groupb
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Groupb108 As controles.Groupb
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Groupb109 As controles.Groupb
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Groupb106 As controles.Groupb
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Groupb110 As controles.Groupb
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P06_06_01_02 As controles.TransPanel
    Friend WithEvents Radio_P06_06_01_Si_01_No_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_06_01_Si_01_No_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P06_06_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_06_01_No As controles.control_radio_flat
    Friend WithEvents TPanel_P06_06_01 As controles.TransPanel
    Friend WithEvents Radio_P06_06_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_06_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P06_06_01 As controles.control_advertencia
    Friend WithEvents Radio_P06_06_01_Si_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_06_01_Si_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents TPanel_P06_06_01_02_01 As controles.TransPanel
    Friend WithEvents Radio_P06_06_01_Si_01_No_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_06_01_Si_01_No_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Control_informacion_P06_06_01 As controles.Control_informacion
    Friend WithEvents Control_advertencia_P06_06_02 As controles.control_advertencia
End Class
