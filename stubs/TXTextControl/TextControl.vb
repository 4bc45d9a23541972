' Stand-in for the commercial TX Text Control editor (namespace TXTextControl), which can't be had here: only the
' members the program calls, written from its callers. The text work (loading and saving RTF and text, selection,
' find, printing) is handed on to Windows Forms' RichTextBox. RTF is also the stand-in's own internal format. Mono's
' RichTextBox drops pictures and tables, so each {\pict ...} group loaded stands in the text as a marker until the document
' is saved, and so does each table row's definition, cell end and row end, the cells' text staying in place.

' The browser stand-in (stubs/AxSHDocVw) shows documents in this editor and reads them back as Save writes them.
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("AxSHDocVw")>

Public Enum StreamType
    RichTextFormat
    InternalUnicodeFormat
End Enum

Public Enum StringStreamType
    RichTextFormat
    PlainTextUnicode
End Enum

Public Enum EditMode
    Edit
    [ReadOnly]
End Enum

''' <summary>The text editor: a RichTextBox with the editor's load, save, selection and line members.</summary>
Public Class TextControl
    Inherits RichTextBox

    Private _editMode As EditMode = EditMode.Edit
    ''' <summary>The picture groups loaded; the text holds [imaxe_N] where the Nth stands.</summary>
    Private ReadOnly imaxes As New List(Of String)
    ''' <summary>The table rows' definitions (\trowd to the last \cellx) loaded; the text holds [fila_N] where the Nth row
    ''' starts, [cela] at each cell's end and [/fila] at the row's end, which Mono's RichTextBox reads as a paragraph's end.</summary>
    Private ReadOnly filas As New List(Of String)

    ''' <summary>RTF files are ANSI (Windows-1252); the RTF they hold escapes the rest.</summary>
    Friend Shared Function LeerFichero(ByVal ruta As String) As String
        Return File.ReadAllText(ruta, Encoding.GetEncoding(1252))
    End Function

    ''' <summary>The RTF as Mono's RichTextBox reads it: each character beyond ASCII escaped (its reader turns a raw one,
    ''' which RTF in code page 1252 may hold, into "?"), each picture group and table row definition put aside with its
    ''' marker in its place, and each cell's and row's end marked.</summary>
    Friend Function Apartar_imaxes_e_taboas(ByVal rtf As String) As String
        Dim escapado As New StringBuilder()
        For Each c As Char In rtf
            If AscW(c) < 128 Then escapado.Append(c) Else escapado.Append(Escapar(c))
        Next
        rtf = escapado.ToString()
        Dim inicio As Integer = rtf.IndexOf("{\pict")
        While inicio > -1
            Dim fin As Integer = inicio
            Dim nivel As Integer = 0
            Do
                If rtf(fin) = "{"c Then nivel += 1
                If rtf(fin) = "}"c Then nivel -= 1
                fin += 1
            Loop Until nivel = 0
            imaxes.Add(rtf.Substring(inicio, fin - inicio))
            rtf = rtf.Substring(0, inicio) & "[imaxe_" & (imaxes.Count - 1) & "]" & rtf.Substring(fin)
            inicio = rtf.IndexOf("{\pict", inicio)
        End While
        rtf = Regex.Replace(rtf, "\\trowd(\\[a-z]+-?\d* ?)*\\cellx-?\d+ ?", Function(m)
                                                                           filas.Add(m.Value.TrimEnd())
                                                                           Return "[fila_" & (filas.Count - 1) & "]"
                                                                       End Function)
        rtf = Regex.Replace(rtf, "\\cell(?![a-z]) ?", "[cela]")
        Return Regex.Replace(rtf, "\\row(?![a-z]) ?", "[/fila]\par ")
    End Function

    ''' <summary>A character beyond ASCII as RTF in code page 1252 holds it: its byte there, else \uN?.</summary>
    Private Shared Function Escapar(ByVal c As Char) As String
        Dim ansi As Byte = Encoding.GetEncoding(1252).GetBytes(c)(0)
        If ansi <> 63 Then Return "\'" & Hex(ansi).ToLower()
        Return "\u" & AscW(c) & "?"
    End Function

    ''' <summary>The RTF as Mono's writer gives it, with each character beyond one byte written again so that a reader takes it
    ''' whole: Mono escapes each character beyond ASCII, in the text's order, as \' and its code in hex, so U+2211 as "\'2211",
    ''' which a reader takes for one byte and text; each such is written again as Escapar writes it, the rest kept. Mono escapes
    ''' "\", "{" and "}" in a piece of text only over as many characters as the piece holds, counted after its \' escapes (so it
    ''' doubles their backslashes and leaves later ones bare): while it writes, each stands in the document's lines as U+E000 plus
    ''' its code, which Mono escapes as \'E05C, \'E07B or \'E07D, and is written again as \\, \{ or \}.</summary>
    Friend Function Rtf_escrito() As String
        Dim privado As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim documento As Object = GetType(TextBoxBase).GetField("document", privado).GetValue(Me)
        Dim lineas As New List(Of StringBuilder)
        For n As Integer = 1 To CInt(documento.GetType().GetProperty("Lines", privado).GetValue(documento, Nothing))
            Dim linea As Object = documento.GetType().GetMethod("GetLine", privado).Invoke(documento, New Object() {n})
            lineas.Add(CType(linea.GetType().GetField("text", privado).GetValue(linea), StringBuilder))
        Next
        Dim rtf As String
        For Each linea As StringBuilder In lineas
            linea.Replace("\"c, ChrW(&HE05C)).Replace("{"c, ChrW(&HE07B)).Replace("}"c, ChrW(&HE07D))
        Next
        Try
            rtf = Me.Rtf
        Finally
            For Each linea As StringBuilder In lineas
                linea.Replace(ChrW(&HE05C), "\"c).Replace(ChrW(&HE07B), "{"c).Replace(ChrW(&HE07D), "}"c)
            Next
        End Try
        Dim escrito As New StringBuilder()
        Dim desde As Integer = 0
        For Each c As Char In Me.Text
            Dim codigo As Integer = If("\{}".IndexOf(c) > -1, &HE000 + AscW(c), AscW(c))
            If codigo < 128 Then Continue For
            Dim posicion As Integer = rtf.IndexOf("\'" & Hex(codigo), desde, StringComparison.Ordinal)
            If posicion < 0 Then Continue For
            escrito.Append(rtf, desde, posicion - desde).Append(If(codigo > &HE000, "\" & c, If(codigo < 256, "\'" & Hex(codigo), Escapar(c))))
            desde = posicion + 2 + Hex(codigo).Length
        Next
        Return escrito.Append(rtf, desde, rtf.Length - desde).ToString()
    End Function

    Public Property EditMode() As EditMode
        Get
            Return _editMode
        End Get
        Set(ByVal value As EditMode)
            _editMode = value
            Me.ReadOnly = (value = EditMode.ReadOnly)
        End Set
    End Property

    Public ReadOnly Property Selection() As Selection
        Get
            Return New Selection(Me)
        End Get
    End Property

    ''' <summary>The document's lines; Start is the position of a line's first character, counted from 1.</summary>
    Public Shadows ReadOnly Property Lines() As Line()
        Get
            Dim textos() As String = Me.Text.Split(ControlChars.Lf)
            Dim resultado(textos.Length - 1) As Line
            Dim inicio As Integer = 1
            For i As Integer = 0 To textos.Length - 1
                resultado(i) = New Line(inicio, textos(i))
                inicio += textos(i).Length + 1
            Next
            Return resultado
        End Get
    End Property

    Public ReadOnly Property Images() As ImageCollection
        Get
            Return New ImageCollection()
        End Get
    End Property

    ''' <summary>Replaces the document with a file's content.</summary>
    Public Overloads Sub Load(ByVal ruta As String, ByVal tipo As StreamType)
        Me.Rtf = Apartar_imaxes_e_taboas(LeerFichero(ruta))
    End Sub

    ''' <summary>Replaces the document with the given RTF or text.</summary>
    Public Overloads Sub Load(ByVal contenido As String, ByVal tipo As StringStreamType)
        If tipo = StringStreamType.RichTextFormat Then
            Me.Rtf = Apartar_imaxes_e_taboas(contenido)
        Else
            Me.Text = contenido
        End If
    End Sub

    Public Sub Save(ByVal ruta As String, ByVal tipo As StreamType)
        ' Mono's writer ends the last line with a \par even where the text holds no line break after it (an empty
        ' document too), and its reader would take that \par for one more line break.
        Dim rtf As String = Rtf_escrito()
        If Regex.Matches(rtf, "(?<=(?<!\\)(\\\\)*)\\par(?![a-z])").Count > Me.Text.Split(ControlChars.Lf).Length - 1 Then rtf = Regex.Replace(rtf, "\\par(?=\s*}\s*$)", "")
        rtf = Regex.Replace(rtf, "\[/fila\](\s*\\par(?![a-z]))?", "\row\pard ").Replace("[cela]", "\cell ")
        For i As Integer = 0 To filas.Count - 1
            rtf = rtf.Replace("[fila_" & i & "]", filas(i) & "\intbl ")
        Next
        For i As Integer = 0 To imaxes.Count - 1
            rtf = rtf.Replace("[imaxe_" & i & "]", imaxes(i))
        Next
        File.WriteAllText(ruta, rtf, Encoding.GetEncoding(1252))
    End Sub

    ''' <summary>Finds the text from the position after the current selection and selects it; False when it isn't there.</summary>
    Public Overloads Function Find(ByVal texto As String) As Boolean
        Dim desde As Integer = Me.SelectionStart + Me.SelectionLength
        If desde >= Me.TextLength Then desde = 0
        Return MyBase.Find(texto, desde, RichTextBoxFinds.None) > -1
    End Function

    ''' <summary>Prints the document's text on the default printer.</summary>
    Public Sub Print()
        CrearDocumento().Print()
    End Sub

    ''' <summary>Shows the printed pages in Windows Forms' preview dialog.</summary>
    Public Sub PrintPreview()
        Using dialogo As New PrintPreviewDialog()
            dialogo.Document = CrearDocumento()
            dialogo.ShowDialog()
        End Using
    End Sub

    ''' <summary>A printer document that lays the text out page after page within the margins.</summary>
    Private Function CrearDocumento() As System.Drawing.Printing.PrintDocument
        Dim documento As New System.Drawing.Printing.PrintDocument()
        Dim restante As String = ""
        AddHandler documento.BeginPrint, Sub(s, e) restante = Me.Text
        AddHandler documento.PrintPage,
            Sub(s As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                Dim caracteres, lineas As Integer
                e.Graphics.MeasureString(restante, Me.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, caracteres, lineas)
                e.Graphics.DrawString(restante.Substring(0, caracteres), Me.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
                restante = restante.Substring(caracteres)
                e.HasMorePages = restante.Length > 0
            End Sub
        Return documento
    End Function
End Class

''' <summary>The current selection of a TextControl.</summary>
Public Class Selection
    Private ReadOnly _control As TextControl

    Friend Sub New(ByVal control As TextControl)
        _control = control
    End Sub

    Public Property Text() As String
        Get
            Return _control.SelectedText
        End Get
        Set(ByVal value As String)
            _control.SelectedText = value
        End Set
    End Property

    Public ReadOnly Property Length() As Integer
        Get
            Return _control.SelectionLength
        End Get
    End Property

    ''' <summary>Replaces the selection with a file's content.</summary>
    Public Sub Load(ByVal ruta As String, ByVal tipo As StreamType)
        Poner_rtf(_control.Apartar_imaxes_e_taboas(TextControl.LeerFichero(ruta)))
    End Sub

    ''' <summary>Replaces the selection with the given RTF or text.</summary>
    Public Sub Load(ByVal contenido As String, ByVal tipo As StringStreamType)
        If tipo = StringStreamType.RichTextFormat Then
            Poner_rtf(_control.Apartar_imaxes_e_taboas(contenido))
        Else
            _control.SelectedText = contenido
        End If
    End Sub

    ''' <summary>Puts the RTF in the selection's place. Mono's RichTextBox joins the RTF's last line, when it holds text after a
    ''' line break of the RTF's own, to the line after the selection, so the line break that followed the selection is gone
    ''' from the text (it stays when the RTF ends with a line break); the line break is then put back.</summary>
    Private Sub Poner_rtf(ByVal rtf As String)
        Dim resto As String = _control.Text.Substring(_control.SelectionStart + _control.SelectionLength)
        _control.SelectedRtf = rtf
        If resto.StartsWith(ControlChars.Lf) AndAlso Not _control.Text.EndsWith(resto) Then
            _control.Select(_control.TextLength - resto.Length + 1, 0)
            _control.SelectedText = ControlChars.Lf
        End If
    End Sub
End Class

''' <summary>A line of the document's text.</summary>
Public Class Line
    Private ReadOnly _start As Integer
    Private ReadOnly _text As String

    Friend Sub New(ByVal start As Integer, ByVal text As String)
        _start = start
        _text = text
    End Sub

    Public ReadOnly Property Start() As Integer
        Get
            Return _start
        End Get
    End Property

    Public ReadOnly Property Text() As String
        Get
            Return _text
        End Get
    End Property
End Class
