Partial Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    Friend WithEvents Control_riscos_propagacion_horizontal3 As CTE.Control_riscos_propagacion_horizontal_2
    Friend WithEvents Control_riscos_propagacion_horizontal2 As CTE.Control_riscos_propagacion_horizontal_2
    Friend WithEvents Control_riscos_propagacion_horizontal1 As CTE.Control_riscos_propagacion_horizontal_2
    Friend WithEvents Control_riscos_propagacion_horizontal6 As CTE.Control_riscos_propagacion_horizontal_2
    Friend WithEvents Control_riscos_propagacion_horizontal5 As CTE.Control_riscos_propagacion_horizontal_2
    Friend WithEvents Control_riscos_propagacion_horizontal4 As CTE.Control_riscos_propagacion_horizontal_2
    Friend WithEvents Control_riscos_propagacion_vertical1 As CTE.control_riscos_propagacion_vertical_2
    Friend WithEvents Control_riscos_propagacion_vertical2 As CTE.control_riscos_propagacion_vertical_2
    Friend WithEvents Lbl_P07_titulo_imaxe As System.Windows.Forms.Label
    Friend WithEvents Pct_P07_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Pnl_P07_01 As System.Windows.Forms.Panel
    Friend WithEvents Ctrl_risco_propagacion_por_cuberta As CTE.Control_risco_propagacion_por_cuberta_2
    Friend WithEvents Pnl_P09_01 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P09_titulo_imaxe As System.Windows.Forms.Label
    Friend WithEvents Pct_P09_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Radio_P25_04_SiI As controles.control_radio_flat
    Friend WithEvents Panel02_B As System.Windows.Forms.Panel
    Friend WithEvents Panel02_A As System.Windows.Forms.Panel
    Friend WithEvents Groupb11 As controles.Groupb
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt_P28_uso_sector As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip_01 As System.Windows.Forms.ToolTip
    Friend WithEvents Control_advertencia_P02_B_01 As controles.control_advertencia
    Friend WithEvents Radio_P02_B_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P02_B_01_Si As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P23_01 As controles.control_advertencia
    Friend WithEvents Panel11_B As System.Windows.Forms.Panel
    Friend WithEvents Groupb105 As controles.Groupb
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ctrl_escaleiras As CTE.Control_escaleiras_DB_SI
    Friend WithEvents Ctrl_recintos As CTE.Control_crear_recintos
End Class
