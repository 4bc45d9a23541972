Partial Class frm_LE_Agentes
    Inherits formulario_resx.form_resx

    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Lkl_eliminar_04 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_engadir_04 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_elimina_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_engadir_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_eliminar_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_engadir_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Lkl_Engadir_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Lb_PanelTitulo9_link9 As System.Windows.Forms.Label
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents Lb_PanelTitulo9_link8 As System.Windows.Forms.Label
    Friend WithEvents Lkl_Eliminar_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelAgente0 As System.Windows.Forms.Panel
    Friend WithEvents Lb_PanelTitulo9_link7 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo9_link6 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo9_link5 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo9_link4 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo9_link3 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo9_link2 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo9_link1 As System.Windows.Forms.Label
End Class
