Partial Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

End Class
