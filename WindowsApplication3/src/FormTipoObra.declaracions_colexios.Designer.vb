Partial Class FormTipoObra
    Inherits formulario_resx.form_resx

    Friend WithEvents WinLabel5 As System.Windows.Forms.Label
    Friend WithEvents Panel_Estructura_Proyectos As System.Windows.Forms.Panel
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents ccf_colexios As controles.control_combo_flat
    Friend WithEvents lb_colexio_non_disponhible As System.Windows.Forms.Label
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ck_colexio_por_defecto As System.Windows.Forms.CheckBox
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado

End Class
