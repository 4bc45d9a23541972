' DB-HS 5 (evacuation of waste water): the main window and the HS document name this section's window,
' but no questionnaire for it is in the source. The window holds the applicability answer the main
' window reads when it seeds the HS answers.
Public Class Form_Codigo_Tecnico_DB_HS_S5
    Inherits formulario_resx.form_resx

    Public Es_de_aplicacion As Boolean = False
End Class
