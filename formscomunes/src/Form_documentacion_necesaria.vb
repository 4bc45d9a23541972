' Shows a rich-text document, loaded from a resource embedded in the assembly, in a window with a
' title label and a close label. The caller sets Ruta_RTF, and optionally Titulo, before the form
' loads, because Load reads both. The resource name is built from Ruta_RTF plus an extension
' chosen by the current language, and recargar_formulario repeats that load when it runs.
Imports formulario_resx.form_resx
Imports Idiomas.IdiomasUtilidades
Imports Microsoft.VisualBasic.ControlChars

Partial Public Class Form_documentacion_necesaria

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
    End Sub

    ''' <summary>
    ''' Base resource name without extension; the language-specific RTF extension is appended at
    ''' each load.
    ''' </summary>
    Dim _fich_rtf As String
    Dim _str_titulo As String

    Public Property Ruta_RTF() As String
        Get
            Return _fich_rtf
        End Get
        Set(ByVal Value As String)
            _fich_rtf = Value
        End Set
    End Property
    Public Property Titulo() As String
        Get
            Return _str_titulo
        End Get
        Set(ByVal value As String)
            _str_titulo = value
        End Set
    End Property

    ''' <summary>
    ''' Reloads only the document text; the title label keeps whatever it already shows.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Actualizar_idioma(idiomaToInt)
    End Sub
    Private Sub Form_Direccion_obra_advertencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Actualizar_idioma(idiomaToInt)
        ' Runs after the text load, so a failed load still leaves the custom title applied.
        cargar_titulo_label()
    End Sub
    Private Sub cargar_titulo_label()
        ' With no title given the label keeps its caption in the window's language.
        If _str_titulo IsNot Nothing Then lb_titulo.Text = _str_titulo
    End Sub

    Private Sub Actualizar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' Any failure, such as an unset path or a missing resource, is swallowed and the box keeps
        ' its previous content.
        Try
            Using ficero_rtf As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(_fich_rtf & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
                Me.Rtb_documentacion_necesaria.LoadFile(ficero_rtf, RichTextBoxStreamType.RichText)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
End Class
