Partial Class Control_solos
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Control_advertencia_grao_impermeabilidade As controles.control_advertencia
    Friend WithEvents Lkl_C1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_C2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_C3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_I2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_I1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_V1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_presencia_auga As System.Windows.Forms.LinkLabel
    Friend WithEvents Ccf_grado_impermeabilidade As controles.control_combo_flat
    Friend WithEvents Lkl_condicions_muro As System.Windows.Forms.LinkLabel
    Friend WithEvents Ccf_coef_permeabilidade As controles.control_combo_flat
    Friend WithEvents Lkl_coef_permeabilidad As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_grao_impermeabilidade_CTE As System.Windows.Forms.TextBox
    Friend WithEvents pnl_datos As System.Windows.Forms.Panel
    Friend WithEvents Ccf_presencia_auga As controles.control_combo_flat
    Friend WithEvents Ccf_tipo_muro As controles.control_combo_flat
    Friend WithEvents Ccf_tipo_de_intervencion As controles.control_combo_flat
    Friend WithEvents Lkl_S3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_S2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_S1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Control_advertencia_P As controles.control_advertencia
    Friend WithEvents Control_advertencia_S As controles.control_advertencia
    Friend WithEvents Ckb_S2 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_S3 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_S1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_P2 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_P1 As System.Windows.Forms.CheckBox


    Friend WithEvents Ccf_tipo_solo As controles.control_combo_flat
    Friend WithEvents Ccf_e_in_situ As controles.control_combo_flat
    Friend WithEvents Txt_condicions_solo_CTE As System.Windows.Forms.TextBox
    Friend WithEvents TransPanel_01 As controles.TransPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TransPanel_02 As controles.TransPanel
    Friend WithEvents Lkl_2_2_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_2_2_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_S As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_I As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_V As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_C As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_grao_impermeabilidade As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_tipo_solo As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_tipo_muro As System.Windows.Forms.LinkLabel
End Class
