Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_alta4 As controles.control_DB_HE_ficha_condensaciones_paramentos
    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_alta5 As controles.control_DB_HE_ficha_condensaciones_paramentos
    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_alta6 As controles.control_DB_HE_ficha_condensaciones_paramentos
    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_alta7 As controles.control_DB_HE_ficha_condensaciones_paramentos
    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_alta8 As controles.control_DB_HE_ficha_condensaciones_paramentos
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents pnl_HE_Seccion1_19 As System.Windows.Forms.Panel
    Friend WithEvents ctr_advertencia_max_alta9 As controles.control_advertencia
    Friend WithEvents ctr_advertencia_max_alta1 As controles.control_advertencia
    Friend WithEvents ctr_advertencia_max_alta2 As controles.control_advertencia
    Friend WithEvents ctr_advertencia_max_alta3 As controles.control_advertencia
    Friend WithEvents ctr_advertencia_max_alta4 As controles.control_advertencia
    Friend WithEvents ctr_advertencia_max_alta5 As controles.control_advertencia
    Friend WithEvents ctr_advertencia_max_alta6 As controles.control_advertencia
    Friend WithEvents ctr_advertencia_max_alta7 As controles.control_advertencia
    Friend WithEvents ctr_advertencia_max_alta8 As controles.control_advertencia
    Friend WithEvents TransPanel16 As controles.TransPanel
    Friend WithEvents Groupb13 As controles.Groupb
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_ficha2_max_alta1 As System.Windows.Forms.Label
    Friend WithEvents lb_ficha2_proy_alta1 As System.Windows.Forms.Label
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Groupb14 As controles.Groupb
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_ficha2_alta1 As controles.Textbox_num
    Friend WithEvents ck_ficha2_alta1 As System.Windows.Forms.CheckBox
    Friend WithEvents lb_ficha2_max_alta2 As System.Windows.Forms.Label
    Friend WithEvents Label488 As System.Windows.Forms.Label
End Class
