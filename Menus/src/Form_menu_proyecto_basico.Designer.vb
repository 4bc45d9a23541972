Partial Class Form_menu_proyecto_basico
    Inherits formulario_resx.form_resx

    Friend WithEvents Lkl_Observacions As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_documentacion_necesaria As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_antecedentes As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_requisitos_basicos As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_memoria_constructiva As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_titulo_otros As System.Windows.Forms.Label
    Friend WithEvents Link_cumplimientoCTE As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SI_S1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SI_S4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SI_S3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SI_S2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SI_S5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SI_S6 As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_definicion As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_Memoria_descriptiva As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_Memoria_constructiva As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_Cumprimento_CTE As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_presupuesto As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_Outros_regulamentos As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanelBar1 As Menus.PnlFondoMenuDesplegable
    Friend WithEvents CollapsiblePanel_otros_documentos As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_Normas_derogadas As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_planos As Menus.PnlMenuDesplegable
    Friend WithEvents Lkl_habitabilidad_galicia As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_habitat_galego As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_decreto_accesibilidad As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_Anexos_a_memoria As Menus.PnlMenuDesplegable
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lkl_Gestion_residuos As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Gestion_residuos_procedimiento As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Gestion_residuos_financiacion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Gestion_residuos_costes As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Gestion_residuos_lugares As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Gestion_residuos_medidas As System.Windows.Forms.LinkLabel
End Class
