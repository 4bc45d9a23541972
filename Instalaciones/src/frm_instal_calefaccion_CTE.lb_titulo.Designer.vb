Partial Class frm_instal_calefaccion_CTE
    Inherits formulario_resx.form_resx

    Public WithEvents lb_titulo As System.Windows.Forms.Label
End Class
