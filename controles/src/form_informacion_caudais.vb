''' <summary>
''' The help window about the flows of the water-supply forms (Instalaciones' frm_instal_aguaf,
''' frm_instal_aguacalsan, Form_Auga_Quente), which create it with the form.
''' </summary>
Public Class form_informacion_caudais
    Inherits formulario_resx.form_resx

End Class
