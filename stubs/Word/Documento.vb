' Stand-in for Microsoft Word, the word processor the program drives through its interop assemblies (word97, word2000,
' word2002, word2003, Microsoft.Office.Interop.Word): a host program that can't be had here. Only the members the program
' calls, written from its callers. A document is RTF text: inserting a file splices its body in at the insertion point
' (its fonts and colours renumbered into the document's tables), and SaveAs writes the composed RTF to the file named.

''' <summary>The word processor: its documents, the active one and its insertion point.</summary>
Public Class Aplicacion
    Private ReadOnly _version As String
    Private ReadOnly _documentos As Documentos

    Public Property Visible As Boolean = True
    Friend Property Activo As Documento

    Public Sub New(ByVal version As String)
        _version = version
        _documentos = New Documentos(Me)
    End Sub

    ''' <summary>The release number, "8.0" (97) to "12.0" (2007).</summary>
    Public ReadOnly Property Version As String
        Get
            Return _version
        End Get
    End Property

    Public ReadOnly Property Documents As Documentos
        Get
            Return _documentos
        End Get
    End Property

    Public ReadOnly Property ActiveDocument As Documento
        Get
            Return Activo
        End Get
    End Property

    Public ReadOnly Property Selection As Seleccion
        Get
            Return Activo.Seleccion
        End Get
    End Property

    ''' <summary>The window of the active document, whose Selection is the application's.</summary>
    Public ReadOnly Property ActiveWindow As Aplicacion
        Get
            Return Me
        End Get
    End Property

    ''' <summary>Each version's documents are of its own Document class.</summary>
    Protected Friend Overridable Function Novo_documento() As Documento
        Return New Documento
    End Function

    Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal OriginalFormat As Object = Nothing, Optional ByVal RoutingSlip As Object = Nothing)
        Activo = Nothing
    End Sub
End Class

Public Class Documentos
    Private ReadOnly _aplicacion As Aplicacion

    Friend Sub New(ByVal aplicacion As Aplicacion)
        _aplicacion = aplicacion
    End Sub

    ''' <summary>A new document holding the template's text (an empty one when the template isn't there).</summary>
    Public Function Add(Optional ByVal Template As Object = Nothing, Optional ByVal NewTemplate As Object = Nothing, Optional ByVal DocumentType As Object = Nothing, Optional ByVal Visible As Object = Nothing) As Documento
        Dim d As Documento = _aplicacion.Novo_documento()
        Dim plantilla As String = TryCast(Template, String)
        If plantilla <> "" AndAlso File.Exists(plantilla) Then d.Cargar(Documento.Ler(plantilla))
        _aplicacion.Activo = d
        Return d
    End Function

    Public Function Open(ByVal FileName As Object, Optional ByVal ConfirmConversions As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing) As Documento
        Dim d As Documento = _aplicacion.Novo_documento()
        d.Cargar(Documento.Ler(CStr(FileName)))
        _aplicacion.Activo = d
        Return d
    End Function
End Class

''' <summary>An RTF document: its header words, font and colour tables, and body with the insertion point.</summary>
Public Class Documento
    Private cabeceira As String = "\rtf1\ansi\ansicpg1252\deff0"
    Private fontes As New List(Of String)
    Private cores As New List(Of String)
    Private formato As String = ""
    Private corpo As New StringBuilder
    Friend cursor As Integer
    Private ReadOnly _seleccion As Seleccion
    Private ReadOnly _pagina As New Configuracion_paxina
    Private ReadOnly _campos As New Campos

    Public Sub New()
        _seleccion = New Seleccion(Me)
        fontes.Add("\fswiss Arial;")
    End Sub

    Friend ReadOnly Property Seleccion As Seleccion
        Get
            Return _seleccion
        End Get
    End Property

    Public ReadOnly Property PageSetup As Configuracion_paxina
        Get
            Return _pagina
        End Get
    End Property

    Public ReadOnly Property Fields As Campos
        Get
            Return _campos
        End Get
    End Property

    Public ReadOnly Property Content As Rango
        Get
            Return New Rango(Me)
        End Get
    End Property

    ''' <summary>RTF files are ANSI (Windows-1252); the RTF they hold escapes the rest.</summary>
    Friend Shared Function Ler(ByVal ruta As String) As String
        Return File.ReadAllText(ruta, Encoding.GetEncoding(1252))
    End Function

    ''' <summary>Index just past the group that opens at inicio, skipping escaped braces and backslashes.</summary>
    Private Shared Function Fin_grupo(ByVal texto As String, ByVal inicio As Integer) As Integer
        Dim nivel As Integer = 0
        Dim i As Integer = inicio
        While i < texto.Length
            Select Case texto(i)
                Case "\"c : i += 1
                Case "{"c : nivel += 1
                Case "}"c
                    nivel -= 1
                    If nivel = 0 Then Return i + 1
            End Select
            i += 1
        End While
        Return texto.Length
    End Function

    Private Shared ReadOnly Destinos_cabeceira As String() = {"\fonttbl", "\colortbl", "\stylesheet", "\info", "\*", "\listtable", "\listoverridetable", "\rsidtbl", "\filetbl"}

    ''' <summary>
    ''' Splits an RTF file into the words before its first group, its font and colour tables (other header groups are
    ''' dropped) and its body.
    ''' </summary>
    Private Shared Sub Partir(ByVal rtf As String, ByRef palabras As String, ByVal fontes_lidas As Dictionary(Of Integer, String), ByVal cores_lidas As List(Of String), ByRef resto As String)
        Dim inicio As Integer = rtf.IndexOf("{"c)
        Dim fin As Integer = Fin_grupo(rtf, inicio) - 1
        Dim m0 As Match = New Regex("\G(\s*\\[a-z]+-?\d*)*").Match(rtf, inicio + 1)
        palabras = m0.Value.Trim()
        Dim i As Integer = inicio + 1 + m0.Length
        Dim corpo_lido As New StringBuilder
        While i < fin
            If rtf(i) = "{"c AndAlso Destinos_cabeceira.Any(Function(d) String.CompareOrdinal(rtf, i + 1, d, 0, d.Length) = 0) Then
                Dim f As Integer = Fin_grupo(rtf, i)
                Dim grupo As String = rtf.Substring(i + 1, f - i - 2)
                If grupo.StartsWith("\fonttbl") Then
                    For Each m As Match In Regex.Matches(grupo, "\{\\f(\d+)([^{}]*(\{[^{}]*\}[^{}]*)*)\}")
                        fontes_lidas(CInt(m.Groups(1).Value)) = m.Groups(2).Value
                    Next
                ElseIf grupo.StartsWith("\colortbl") Then
                    cores_lidas.AddRange(grupo.Substring(9).Split(";"c))
                    cores_lidas.RemoveAt(cores_lidas.Count - 1)
                End If
                i = f
            Else
                corpo_lido.Append(rtf(i)) : i += 1
            End If
        End While
        resto = corpo_lido.ToString()
    End Sub

    ''' <summary>The page size and margins that lead a document's body.</summary>
    Private Shared ReadOnly Formato_paxina As New Regex("^\s*((\\(paperw|paperh|margl|margr|margt|margb|gutter)\d+)\s*)*")

    ''' <summary>Takes the RTF of a template or an opened file as the whole document.</summary>
    Friend Sub Cargar(ByVal rtf As String)
        Dim f As New Dictionary(Of Integer, String)
        Dim c As New List(Of String)
        Dim resto As String = ""
        Partir(rtf, cabeceira, f, c, resto)
        fontes.Clear()
        For n As Integer = 0 To If(f.Count = 0, 0, f.Keys.Max())
            fontes.Add(If(f.ContainsKey(n), f(n), "\fswiss Arial;"))
        Next
        cores = c
        Dim m As Match = Formato_paxina.Match(resto)
        formato = m.Value.Trim()
        corpo = New StringBuilder(resto.Substring(m.Length))
        cursor = 0
    End Sub

    ''' <summary>Puts RTF text at the insertion point and moves the point past it.</summary>
    Friend Sub Inserir(ByVal rtf As String)
        corpo.Insert(cursor, rtf)
        cursor += rtf.Length
    End Sub

    ''' <summary>The body of another RTF file, its font and colour numbers moved past this document's.</summary>
    Friend Sub Inserir_ficheiro(ByVal ruta As String)
        Dim palabras As String = ""
        Dim f As New Dictionary(Of Integer, String)
        Dim c As New List(Of String)
        Dim resto As String = ""
        Partir(Ler(ruta), palabras, f, c, resto)
        Dim base_fontes As Integer = fontes.Count
        Dim base_cores As Integer = cores.Count
        For n As Integer = 0 To If(f.Count = 0, -1, f.Keys.Max())
            fontes.Add(If(f.ContainsKey(n), f(n), "\fswiss Arial;"))
        Next
        cores.AddRange(c)
        ' An inserted file keeps its text, not its page setup.
        resto = Regex.Replace(resto, "\\(paperw|paperh|margl|margr|margt|margb|gutter)\d+ ?", "")
        resto = Regex.Replace(resto, "(?<!\\)\\f(\d+)(?![a-z])", Function(m) "\f" & (base_fontes + CInt(m.Groups(1).Value)))
        resto = Regex.Replace(resto, "(?<!\\)\\(cf|cb|highlight|chcbpat|cbpat|cfpat|clcbpat|clcfpat|brdrcf)(\d+)(?![a-z])", Function(m) "\" & m.Groups(1).Value & (base_cores + CInt(m.Groups(2).Value)))
        Inserir("{" & resto & "}")
    End Sub

    Public Sub SaveAs(ByVal FileName As Object, Optional ByVal FileFormat As Object = Nothing)
        Dim sb As New StringBuilder("{" & cabeceira & "{\fonttbl")
        For n As Integer = 0 To fontes.Count - 1
            sb.Append("{\f" & n & fontes(n) & "}")
        Next
        sb.Append("}")
        If cores.Count > 0 Then sb.Append("{\colortbl" & String.Join(";", cores) & ";}")
        sb.Append(vbCrLf & formato & _pagina.Rtf() & corpo.ToString() & "}")
        File.WriteAllText(CStr(FileName), sb.ToString(), Encoding.GetEncoding(1252))
    End Sub

    Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
    End Sub
End Class

''' <summary>The insertion point of a document.</summary>
Public Class Seleccion
    Private ReadOnly _documento As Documento

    Friend Sub New(ByVal documento As Documento)
        _documento = documento
    End Sub

    Public Sub InsertFile(ByVal FileName As String, Optional ByVal Range As Object = Nothing, Optional ByVal ConfirmConversions As Object = Nothing, Optional ByVal Link As Object = Nothing, Optional ByVal Attachment As Object = Nothing)
        _documento.Inserir_ficheiro(FileName)
    End Sub

    ''' <summary>Type 7 is a page break; other kinds (section, column) start a new section.</summary>
    Public Sub InsertBreak(Optional ByVal Type As Object = 7)
        _documento.Inserir(If(CInt(Type) = 7, "\page ", "\sect "))
    End Sub

    ''' <summary>Unit 6 (the whole story) moves to the start of the document; a character (1) leaves the point where it is.</summary>
    Public Sub StartOf(Optional ByVal Unit As Object = 1, Optional ByVal Extend As Object = Nothing)
        If CInt(Unit) = 6 Then _documento.cursor = 0
    End Sub

    Public ReadOnly Property Range As Rango
        Get
            Return New Rango(_documento)
        End Get
    End Property
End Class

''' <summary>A place in the document: pictures go in at the insertion point.</summary>
Public Class Rango
    Private ReadOnly _documento As Documento

    Friend Sub New(ByVal documento As Documento)
        _documento = documento
    End Sub

    Public ReadOnly Property InlineShapes As Rango
        Get
            Return Me
        End Get
    End Property

    ''' <summary>A range of its own: collapsing it leaves the insertion point where it is.</summary>
    Public Sub Collapse(Optional ByVal Direction As Object = Nothing)
    End Sub

    ''' <summary>The picture file's bytes as an RTF picture (PNG or JPEG), at its size in twips.</summary>
    Public Sub AddPicture(ByVal FileName As String, Optional ByVal LinkToFile As Object = Nothing, Optional ByVal SaveWithDocument As Object = Nothing, Optional ByVal Range As Object = Nothing)
        Dim datos As Byte() = File.ReadAllBytes(FileName)
        Dim ancho, alto As Integer
        Using imaxe As Image = Image.FromFile(FileName)
            ancho = imaxe.Width : alto = imaxe.Height
        End Using
        Dim tipo As String = If(datos.Length > 1 AndAlso datos(0) = &HFF AndAlso datos(1) = &HD8, "\jpegblip", "\pngblip")
        _documento.Inserir("{\pict" & tipo & "\picw" & ancho & "\pich" & alto & "\picwgoal" & ancho * 15 & "\pichgoal" & alto * 15 & vbCrLf & BitConverter.ToString(datos).Replace("-", "") & "}")
    End Sub
End Class

''' <summary>Page margins in points, written as the document's margins in twips.</summary>
Public Class Configuracion_paxina
    Public Property TopMargin As Single = -1
    Public Property BottomMargin As Single = -1
    Public Property LeftMargin As Single = -1
    Public Property RightMargin As Single = -1

    Friend Function Rtf() As String
        Dim s As String = ""
        If TopMargin >= 0 Then s &= "\margt" & CInt(TopMargin * 20)
        If BottomMargin >= 0 Then s &= "\margb" & CInt(BottomMargin * 20)
        If LeftMargin >= 0 Then s &= "\margl" & CInt(LeftMargin * 20)
        If RightMargin >= 0 Then s &= "\margr" & CInt(RightMargin * 20)
        Return If(s = "", "", s & " ")
    End Function
End Class

''' <summary>The document's fields: the stand-in computes none, so updating leaves the text as it is.</summary>
Public Class Campos
    Public Function Update() As Integer
        Return 0
    End Function
End Class
