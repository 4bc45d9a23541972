Partial Class frm_LE_Agentes
    Inherits formulario_resx.form_resx

    Friend WithEvents Lb_PanelTitulo4_link7 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo4_link6 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo4_link5 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo4_link4 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo4_link3 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo4_link2 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo4_link1 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo5_link9 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo5_link8 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo5_link7 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo5_link6 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo5_link5 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo5_link4 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo5_link3 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo5_link2 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo5_link1 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo6_link9 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo6_link8 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo6_link7 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo6_link6 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo6_link5 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo6_link4 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo6_link3 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo6_link2 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo6_link1 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo7_link9 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo7_link8 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo7_link7 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo7_link6 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo7_link5 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo7_link4 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo7_link3 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo7_link2 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo7_link1 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo8_link9 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo8_link8 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo8_link7 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo8_link6 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo8_link5 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo8_link4 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo8_link3 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo8_link2 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo8_link1 As System.Windows.Forms.Label
End Class
