' Displays rich-text observations from an embedded resource chosen by the current language, loaded
' when the form opens and again whenever recargar_formulario is called after a language change.
Imports Idiomas.IdiomasUtilidades
Imports Idiomas.Mensajes
Imports System.IO

Public Class Form_Observacions
    Inherits formulario_resx.form_resx
    Private _fich_rtf As String
    Public Property Ruta_RTF() As String
        Get
            Return _fich_rtf
        End Get
        Set(ByVal Value As String)
            _fich_rtf = Value
        End Set
    End Property
    Public Overrides Sub recargar_formulario()
        Actualizar_idioma(idiomaToInt)
    End Sub
    Private Sub Form_Direccion_obra_advertencias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Actualizar_idioma(idiomaToInt)
    End Sub
    Private Sub Actualizar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Try
            ' The resource name is the configured base name followed by the language-specific
            ' extension; any failure to find or read it is discarded and the box keeps its
            ' previous content.
            Using flujo As Stream = Get_Stream_Recurso_Incrustado(My.Settings.RTF_Observaciones_obras _
                                                                & get_extenxion_rtf_del_idioma(idioma))
                Rtb_observacions.LoadFile(flujo, RichTextBoxStreamType.RichText)
            End Using
            Rtb_observacions.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
End Class
