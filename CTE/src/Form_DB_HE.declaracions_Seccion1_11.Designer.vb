Imports controles.GRAF_FORMS.Grafico_caudal_diferenciacion_temperatura
Imports Cte.Fechas_nec
Imports controles.GRAF_FORMS
Imports controles.GRAF_FORMS.Grafico_z_z_direccion_viento
Imports controles.GRAF_FORMS.Grafico_tiempo_temperatura_horario
Imports controles.GRAF_FORMS.Grafico_tiempo_temperatura_mensual

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_baixa3 As controles.control_DB_HE_ficha_condensaciones_paramentos

    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_baixa4 As controles.control_DB_HE_ficha_condensaciones_paramentos

    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_baixa5 As controles.control_DB_HE_ficha_condensaciones_paramentos

    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_baixa6 As controles.control_DB_HE_ficha_condensaciones_paramentos

    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_baixa7 As controles.control_DB_HE_ficha_condensaciones_paramentos

    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_baixa8 As controles.control_DB_HE_ficha_condensaciones_paramentos

    Friend WithEvents pnl_HE_Seccion1_11 As System.Windows.Forms.Panel

    Friend WithEvents ctr_advertencia_max_baja9 As controles.control_advertencia

    Friend WithEvents ctr_advertencia_max_baja1 As controles.control_advertencia

    Friend WithEvents ctr_advertencia_max_baja2 As controles.control_advertencia

    Friend WithEvents ctr_advertencia_max_baja3 As controles.control_advertencia

    Friend WithEvents ctr_advertencia_max_baja4 As controles.control_advertencia

    Friend WithEvents ctr_advertencia_max_baja5 As controles.control_advertencia

    Friend WithEvents ctr_advertencia_max_baja6 As controles.control_advertencia

    Friend WithEvents ctr_advertencia_max_baja7 As controles.control_advertencia

    Friend WithEvents ctr_advertencia_max_baja8 As controles.control_advertencia

    Friend WithEvents TransPanel5 As controles.TransPanel
    Friend WithEvents Groupb4 As controles.Groupb
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
End Class
