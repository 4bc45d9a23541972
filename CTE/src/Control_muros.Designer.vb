Partial Class Control_muros
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Control_advertencia_grao_impermeabilidade As controles.control_advertencia
    Friend WithEvents Lkl_C1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_C2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_C3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_I2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_I1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_I3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_V1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_presencia_auga As System.Windows.Forms.LinkLabel
    Friend WithEvents Ccf_grado_impermeabilidade As controles.control_combo_flat
    Friend WithEvents Ccf_presencia_auga As controles.control_combo_flat
    Friend WithEvents Txt_condicions_muro_CTE As System.Windows.Forms.TextBox
    Friend WithEvents Lkl_condicions_muro As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_num_sotos As System.Windows.Forms.TextBox
    Friend WithEvents Ccf_tipo_impermeabilizacion As controles.control_combo_flat
    Friend WithEvents Ccf_coef_permeabilidade As controles.control_combo_flat
    Friend WithEvents Lkl_coef_permeabilidad As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_grao_impermeabilidade_CTE As System.Windows.Forms.TextBox
    Friend WithEvents ccf_tipo_muro As controles.control_combo_flat
    Friend WithEvents ccf_muro_fabrica As controles.control_combo_flat
    Friend WithEvents pnl_datos As System.Windows.Forms.Panel
    Friend WithEvents TransPanel_02 As controles.TransPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TransPanel_01 As controles.TransPanel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Ccf_e_in_situ As controles.control_combo_flat
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_I As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_V As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_D As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_C As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_2_1_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_2_2_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_grao_impermeabilidade As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_muros As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Control_advertencia_condicions As controles.control_advertencia
End Class
