Imports CTE.Mensajes
Imports CTE.Declaraciones
Imports CTE.Publicas
Imports CTE.Funciones
Imports CTE.Tipos
Imports formularios_comunes.Funciones_CTE
Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

End Class
