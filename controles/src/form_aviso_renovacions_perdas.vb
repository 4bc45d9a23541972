''' <summary>
''' A form based on form_resx whose constructor just runs InitializeComponent.
''' </summary>
Public Class form_aviso_renovacions_perdas
    Inherits formulario_resx.form_resx

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
