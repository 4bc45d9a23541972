Partial Class Form_menu_proyecto_ejec
    Inherits formulario_resx.form_resx

End Class
