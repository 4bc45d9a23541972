' Declares an empty form class that inherits the resource-aware base form.
Imports System.Resources
Imports System.Windows.Forms
Imports common_
Imports common_.Constantes
Imports formulario_resx

Public Class Form_Proyecto_Basico_accesibilidad_edificios
    Inherits formulario_resx.form_resx

End Class
