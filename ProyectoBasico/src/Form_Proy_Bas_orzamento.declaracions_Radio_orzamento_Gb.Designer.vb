Partial Class Form_Proy_Bas_orzamento
	Inherits formulario_resx.form_resx

    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Txt_p_tot_cc_ss As System.Windows.Forms.TextBox
    Friend WithEvents Radio_orzamento_porcentaxes As controles.control_radio_flat
    Friend WithEvents Radio_orzamento_valores As controles.control_radio_flat
    Friend WithEvents linkAjustarPEC As System.Windows.Forms.LinkLabel
    Friend WithEvents linkAjustarPEM As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_porcentaxe_restante As System.Windows.Forms.Label
    Friend WithEvents lb_porcentaxe_restante_valor As System.Windows.Forms.Label
    Friend WithEvents pnl_porcentaxe_restante As System.Windows.Forms.Panel
    Friend WithEvents advertencia_porcentaxe_restante As controles.control_advertencia
    Friend WithEvents Gb_01 As controles.Groupb
    Friend WithEvents Gb_03 As controles.Groupb
    Friend WithEvents Gb_04 As controles.Groupb
    Friend WithEvents Gb_02 As controles.Groupb
    Friend WithEvents Txt_p_61_bis As System.Windows.Forms.TextBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents tb61_bis As System.Windows.Forms.TextBox
    Friend WithEvents lb_tit_gestion_residuos As System.Windows.Forms.Label
    Friend WithEvents lb_desc_gestion_residuos As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
