Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Friend WithEvents Groupb238 As controles.Groupb
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1 As controles.control_DB_HE_ficha_peches_tipos_envolvente
    Friend WithEvents lb_Ulimite_murosN_alta_carga As System.Windows.Forms.Label
    Friend WithEvents lb_Umedia_murosN_alta_carga As System.Windows.Forms.Label
    Friend WithEvents ctr_advertencia_alta_murosN As controles.control_advertencia
    Friend WithEvents TPanel_Caracteristicas1_AltaCarga As controles.TransPanel
    Friend WithEvents lb_nome_peche_1_alta As System.Windows.Forms.Label
    Friend WithEvents link_nome_peche_1_alta As System.Windows.Forms.LinkLabel
    Friend WithEvents tbSumTransmitancias1_alta As controles.Textbox_num
    Friend WithEvents tbTransmitancia1_alta As controles.Textbox_num
    Friend WithEvents tbArea1_alta As controles.Textbox_num
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents pnl_HE_Seccion1_12 As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents TransPanel6 As controles.TransPanel
    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_baixa1 As controles.control_DB_HE_ficha_condensaciones_paramentos
    Friend WithEvents Control_DB_HE_ficha_condensaciones_paramentos_baixa2 As controles.control_DB_HE_ficha_condensaciones_paramentos
End Class
