' Fills the rich text box with a warnings document from an embedded RTF resource, chosen by the
' current language, both on first load and whenever the form is reloaded.
Imports Idiomas
Public Class Form_Direccion_obra_advertencias

#Region "General"
    Public Overrides Sub recargar_formulario()

        'Actualizamos idioma
        Actualizar_idioma(idiomaToInt)
    End Sub

    Private Sub Form_Direccion_obra_advertencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Actualizar_idioma(idiomaToInt)
    End Sub

    Private Sub Actualizar_idioma(ByVal idioma As IdiomasUtilidades.Idiomas)
        ' The resource name is a fixed base name plus the language's RTF extension, and Using
        ' closes the stream once LoadFile has read it.
        Using st As System.IO.Stream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Direccion_de_obra_Advertencias_AnexoII" & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
            Me.Rtb_advertencias.LoadFile(st, RichTextBoxStreamType.RichText)
        End Using
    End Sub
#End Region
End Class
