Partial Class Form_calculo_calefaccion_CT79
    Inherits formulario_resx.form_resx

End Class
