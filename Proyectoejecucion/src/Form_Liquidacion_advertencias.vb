''' <summary>
''' When the form loads, it rewrites the text of its two warning labels. The literal markers
''' "vbcrlf" become carriage-return/line-feed pairs, and "vbtab" becomes two tab characters. This
''' lets plain stored label text display line breaks and indentation.
''' </summary>
Public Class Form_Liquidacion_advertencias
    Inherits formulario_resx.form_resx

#Region "Metodos_privados"

    Private Function replace_return(ByVal sTexto As String) As String
        Dim sCadena As String

        sCadena = Replace(sTexto, "vbcrlf", Chr(13) & Chr(10))
        sCadena = Replace(sCadena, "vbtab", (Chr(9) & Chr(9)))

        Return sCadena
    End Function

    Private Sub Form_Liquidacion_advertencias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s1 As String
        Dim s2 As String

        s1 = replace_return(lb_advertencia_memoria.Text)
        s2 = replace_return(lb_advertencia_planos.Text)
        lb_advertencia_memoria.Text = s1
        lb_advertencia_planos.Text = s2
    End Sub

#End Region


End Class
