''' <summary>
''' The help window about the temperature of unheated rooms that the heating forms (025
''' frm_instal_calefaccion_CTE, Proyectoejecucion's Form_instal_calefaccion_CT79, Form_calculo_calefaccion_CT79)
''' hold and hide when the pointer leaves their help icons.
''' </summary>
Public Class Form_Informacion_Locales_no_Calefactados
    Inherits formulario_resx.form_resx

End Class
