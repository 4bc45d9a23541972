Partial Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    Friend WithEvents TPanel_P06_04 As controles.TransPanel
    Friend WithEvents Groupb166 As controles.Groupb
    Friend WithEvents Label338 As System.Windows.Forms.Label
    Friend WithEvents Radio_P06_04_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_04_No As controles.control_radio_flat
    Friend WithEvents TPanel_P11_01 As controles.TransPanel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ckb_P19_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_P19_02 As System.Windows.Forms.CheckBox
    Friend WithEvents CInformacion_P35_01 As controles.Control_informacion
    Friend WithEvents Groupb55 As controles.Groupb
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Radio_P19_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P19_02_No As controles.control_radio_flat
    Friend WithEvents TPanel_P19_02 As controles.TransPanel
    Friend WithEvents Groupb167 As controles.Groupb
    Friend WithEvents CAdvertencia_P19_02 As controles.control_advertencia
    Friend WithEvents Lbl_texto_Nota As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Radio_P35_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P35_01_No As controles.control_radio_flat
    Friend WithEvents Gbx_P35_01 As controles.Groupb

End Class
