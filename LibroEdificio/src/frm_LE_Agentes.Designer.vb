Partial Class frm_LE_Agentes
    Inherits formulario_resx.form_resx

    Friend WithEvents Panel_Titulo_seccion_09 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Control_informacion_02 As controles.Control_informacion
    Friend WithEvents Control_informacion_03 As controles.Control_informacion
    Friend WithEvents Control_informacion_04 As controles.Control_informacion
    Friend WithEvents Control_informacion_05 As controles.Control_informacion
    Friend WithEvents Control_informacion_06 As controles.Control_informacion
    Friend WithEvents Control_informacion_07 As controles.Control_informacion
    Friend WithEvents Control_informacion_08 As controles.Control_informacion
    Friend WithEvents Control_informacion_09 As controles.Control_informacion
    Friend WithEvents Ctrl_ListaAxente1 As ctrl_ListaAxente
    Friend WithEvents Ctrl_ListaAxente_Proyectista As ctrl_ListaAxente
    Friend WithEvents Ctrl_ListaAxente_Constructor As ctrl_ListaAxente
    Friend WithEvents Ctrl_ListaAxente_DirectorObra As ctrl_ListaAxente
    Friend WithEvents Ctrl_ListaAxente_DirectorEjecucion_Obra As ctrl_ListaAxente
    Friend WithEvents Ctrl_ListaAxente_ControlCalidad As ctrl_ListaAxente
    Friend WithEvents Ctrl_ListaAxente_Suministrador As ctrl_ListaAxente
    Friend WithEvents Ctrl_ListaAxente_Propietarios As ctrl_ListaAxente
    Friend WithEvents Ctrl_ListaAxente_OutrosAxentes As ctrl_ListaAxente


    Friend WithEvents Lb_PanelTitulo1_link9 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo1_link8 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo1_link7 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo1_link6 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo1_link5 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo1_link4 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo1_link3 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo1_link2 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo1_link1 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo2_link9 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo2_link8 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo2_link7 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo2_link6 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo2_link5 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo2_link4 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo2_link3 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo2_link2 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo2_link1 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo3_link9 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo3_link8 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo3_link7 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo3_link6 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo3_link5 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo3_link4 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo3_link3 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo3_link2 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo3_link1 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo4_link9 As System.Windows.Forms.Label
    Friend WithEvents Lb_PanelTitulo4_link8 As System.Windows.Forms.Label
End Class
