Partial Class Control_dotacions
	Inherits System.Windows.Forms.UserControl

    Friend WithEvents Ccf_P10_04 As controles.control_combo_flat
    Friend WithEvents Ccf_P10_03 As controles.control_combo_flat
    Friend WithEvents lkl_usos_previstos As System.Windows.Forms.LinkLabel
    Friend WithEvents Control_advertencia_P10_03 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P08_05 As controles.control_advertencia
    Friend WithEvents Control_interrogacion_P08_05 As controles.Control_interrogacion
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ccf_P08_05 As controles.control_combo_flat
End Class
