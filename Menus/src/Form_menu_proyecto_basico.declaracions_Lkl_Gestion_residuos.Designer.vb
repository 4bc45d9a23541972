Partial Class Form_menu_proyecto_basico
    Inherits formulario_resx.form_resx

    Friend WithEvents Lkl_Gestion_residuos_gestion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Gestion_residuos_ambito As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Gestion_residuos_informacion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Gestion_residuos_identificacion As System.Windows.Forms.LinkLabel
End Class
