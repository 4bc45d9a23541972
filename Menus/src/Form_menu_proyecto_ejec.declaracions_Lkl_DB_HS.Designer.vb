Partial Class Form_menu_proyecto_ejec
    Inherits formulario_resx.form_resx

    Public WithEvents Lkl_DB_HS_S1 As System.Windows.Forms.LinkLabel
    Public WithEvents Lkl_DB_HS_S2 As System.Windows.Forms.LinkLabel
    Public WithEvents Lkl_DB_HS_S4 As System.Windows.Forms.LinkLabel
    Public WithEvents Lkl_DB_HS_S3 As System.Windows.Forms.LinkLabel
    Public WithEvents Lkl_DB_HS_S5 As System.Windows.Forms.LinkLabel
    Public WithEvents Lkl_DB_HS As System.Windows.Forms.LinkLabel
End Class
