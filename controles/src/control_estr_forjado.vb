''' <summary>
''' Declares the control class without adding any code of its own here.
''' </summary>
Public Class control_estr_forjado

End Class
