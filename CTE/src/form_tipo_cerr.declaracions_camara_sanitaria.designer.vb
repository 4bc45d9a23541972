Partial Class form_tipo_cerr
    Inherits formulario_resx.form_resx

    Friend WithEvents tb_profundidad_camara_sanitaria As controles.Textbox_num
    Friend WithEvents tb_area_camara_sanitaria As controles.Textbox_num
    Friend WithEvents tb_lonxitude_perimetro_camara_sanitaria As controles.Textbox_num
    Friend WithEvents tb_resistencia_camara_sanitaria As controles.Textbox_num
    Friend WithEvents Link_calcular_peche_camara_sanitaria As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_editar_peche_camara_sanitaria As System.Windows.Forms.LinkLabel
    Friend WithEvents link_editar_resistencia_particion_interior As System.Windows.Forms.LinkLabel
    Friend WithEvents tb_transmitancia_peche_particion_interior As controles.Textbox_num
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents link_editar_peche_contacto_aire As System.Windows.Forms.LinkLabel
    Friend WithEvents link_calcular_peche_contacto_aire As System.Windows.Forms.LinkLabel
    Friend WithEvents tb_transmitancia_peche_contacto_aire As controles.Textbox_num
    Friend WithEvents tb_nome_peche_contacto_aire As System.Windows.Forms.TextBox
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents Groupb6 As controles.Groupb
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TPanel_camara_sanit_1no_2si As controles.TransPanel
    Friend WithEvents TPanel_camara_sanit_1si_2si As controles.TransPanel
    Friend WithEvents Groupb7 As controles.Groupb
    Friend WithEvents TPanel_camara_sanit_1si_2no As controles.TransPanel
    Friend WithEvents Groupb8 As controles.Groupb
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents radio_camara_san_caso3 As controles.control_radio_flat
    Friend WithEvents radio_camara_san_caso2 As controles.control_radio_flat
    Friend WithEvents radio_camara_san_caso1 As controles.control_radio_flat
    Friend WithEvents PictureBox_camara_sanitaria_casos As System.Windows.Forms.PictureBox
    Friend WithEvents link_calcular_peche_camara_san_E11 As System.Windows.Forms.LinkLabel
    Friend WithEvents link_editar_peche_camara_san_E11 As System.Windows.Forms.LinkLabel
    Friend WithEvents tb_transmitancia_peche_camara_san_E11 As controles.Textbox_num
    Friend WithEvents tb_nome_peche_camara_san_E11 As System.Windows.Forms.TextBox
    Friend WithEvents link_editar_resistencia_camara_san_E131 As System.Windows.Forms.LinkLabel
    Friend WithEvents ccf_estanqueidad_camara_san_E131 As controles.control_combo_flat
    Friend WithEvents link_resistencia_camara_san_E131 As System.Windows.Forms.LinkLabel
    Friend WithEvents tb_area_interior_camara_san_E131 As controles.Textbox_num
    Friend WithEvents tb_area_exterior_camara_san_E131 As controles.Textbox_num
    Friend WithEvents tb_transmitancia_peche_camara_san_E131 As controles.Textbox_num
    Friend WithEvents tb_transmitancia_camara_san_E131 As controles.Textbox_num
End Class
