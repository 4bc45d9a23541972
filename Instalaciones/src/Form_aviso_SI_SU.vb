''' <summary>
''' Declares the form class; the shown body adds no fields, handlers or other logic.
''' </summary>
Public Class Form_aviso_SI_SU

End Class
