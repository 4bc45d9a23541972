Partial Class frm_instal_calefaccion_CTE
    Inherits formulario_resx.form_resx

End Class
