' Helper routines used across the application: they convert database and text values to strings,
' numbers and flags, copy directory trees, check and clean path text and Spanish DNI numbers, and
' spell amounts out in Spanish words. The largest part, gen_xslt, reads an RTF template and
' rewrites its marker tokens through reemplazar, reemplazar_coma and reemplazar_if. It then wraps
' the result between cabecera and final, producing an XSLT stylesheet that outputs RTF text.
' NumerosEnPalabras builds on IntNumToSpanish, which uses EvalPart, CloneChain, ReplaceAll and
' ReplaceStringFrom. Those helpers keep no state; the two instance fields are not touched by the
' methods shown.
Imports System.IO

Imports System.IO.FileStream
Imports System.Text

Imports Acceso_datos
Imports Tipos
Imports Microsoft.VisualBasic
Imports System.Xml

Partial Public Class funciones
    Dim fichero As String
    Dim directorio As String
    ''' <summary>
    ''' Despite its name this holds a comma; NumerosEnPalabras looks for it to split integer part
    ''' from cents in text produced by Format.
    ''' </summary>
    Private Const DOT As String = ","
    Public Function MIN(ByVal num1 As Integer, ByVal num2 As Integer) As Integer
        If num1 < num2 Then
            Return num1
        Else
            Return num2
        End If

    End Function
    '---------------------------------------------
    'FIXNULL descripcion: convierte valor nulo a valor mediante
    '                     arg: valor a convertir
    '                    retorna el valor convertido
    '---------------------------------------------
    Public Shared Function FixNull(ByVal dbvalue As Object) As String
        ' DBNull is checked before Nothing, so both database nulls and missing objects give an
        ' empty string; any other value gives its ToString.
        If dbvalue Is DBNull.Value Then

            Return ""

        ElseIf dbvalue Is Nothing Then

            Return ""

        Else

            Return dbvalue.ToString

        End If
    End Function
    Public Shared Function fixNothing(ByVal s As String) As String
        ' In Visual Basic, comparing Nothing with "" using = is True, so this line already maps
        ' both Nothing and empty input to a single space.
        If s = "" Then Return " "
        If IsNothing(s) Then Return " "
        Return s
    End Function
    Public Shared Function obten_doble(ByVal text As Object) As Double
        Dim value As String
        Try

            value = text.ToString
            ' Dots are turned into commas before parsing with the current culture, so "3.5" and
            ' "3,5" give 3.5 only where the culture reads a comma as the decimal separator.
            value = value.Replace(".", ",")
            obten_doble = Double.Parse(value)
        Catch ex As Exception
            ' Any failure, including a Nothing argument (ToString throws), yields 0, so callers
            ' cannot tell bad input from a real zero.
            obten_doble = 0

        End Try
    End Function
    Public Shared Function obten_doble_NaN(ByVal text As Object) As Double
        Dim value As String
        Try

            value = text.ToString
            value = value.Replace(".", ",")
            obten_doble_NaN = Double.Parse(value)
        Catch ex As Exception
            ' Same parsing as obten_doble, but failure gives Double.NaN so a caller can tell
            ' unreadable input apart from a real zero.
            obten_doble_NaN = Double.NaN

        End Try
    End Function
    Public Shared Function obten_entero(ByVal text As Object) As Integer
        Dim value As String

        If text Is Nothing Or text Is DBNull.Value Then
            Return 0
        End If
        value = text.ToString
        If value = "" Then Return 0
        ' CInt throws on non-numeric text; unlike the double helpers, nothing here catches it, so
        ' the exception reaches the caller.
        Return CInt(value)
    End Function
    Public Shared Function Obten_boolean(ByVal text As Object) As Integer
        Dim value As String

        If text Is Nothing Or text Is DBNull.Value Then
            Return 0
        End If
        value = text.ToString
        If value = "" Then Return 0
        Try
            ' Boolean.Parse accepts "True" or "False" in any letter case; converting to Integer
            ' gives -1 for True and 0 for False, and any other text ends in the Catch with 0.
            Obten_boolean = Boolean.Parse(value)
        Catch ex As Exception
            Obten_boolean = 0

        End Try
    End Function
    '-----------------------------------------------------------------
    'XML_RADIO
    'descripcion:escribe el codigo xml necesario para representar 
    'un radio boton, en estado seleccionado(X) o no(espacio)
    'args: rd:estado del  radiobutton
    '      tag:elemento xml que lo representa 
    'retorna la cadena xml correspondiente.
    '-----------------------------------------------------------------------
    Public Function xml_radio(ByVal rd As Boolean, ByVal tag As String) As String
        If rd = True Then

            ' The tag is inserted as given, with no escaping: (True, "opcion") gives
            ' "<opcion>X</opcion>", and False gives "<opcion> </opcion>".
            xml_radio = "<" + tag + ">X</" + tag + ">"

        Else
            xml_radio = "<" + tag + "> </" + tag + ">"


        End If
    End Function
    Public Function cadena_vacia(ByVal dbvalue As Object) As Boolean

        ' OrElse stops before the string comparison when the value is DBNull; otherwise the Object
        ' is compared late-bound with "", so Nothing also counts as empty.
        If IsDBNull(dbvalue) OrElse dbvalue = "" Then
            Return True
        Else
            Return False
        End If

    End Function
    ''---------------------------------------------------
    'Copiar_directorio:copia todos los ficheros en un directorio 
    'y el directorio en si mismo.
    'args:
    '   origen: directorio origen
    '   destino: directorio destino
    ''----------------------------------------------------
    Public Shared Function Copia_directorio(ByVal origen As String, ByVal destino As String, ByVal sobreescribir As Boolean) As Boolean

        ' Starts as True and is set to False on each failed create or copy, but the walk always
        ' goes on, so one bad file still lets the rest be copied.
        Copia_directorio = True
        If Not IO.Directory.Exists(destino) Then
            Try
                IO.Directory.CreateDirectory(destino)

            Catch ex As Exception
                Copia_directorio = False
            End Try
        End If
        ' An origen that does not exist makes GetDirectories or GetFiles throw; those calls are
        ' outside any Try, so the exception reaches the caller.
        Dim dirs() As IO.DirectoryInfo
        Dim dir_car As New IO.DirectoryInfo(origen)
        Dim fichero As IO.FileInfo
        dirs = dir_car.GetDirectories
        For Each dir As IO.DirectoryInfo In dirs
            Try
                ' The subfolder is created first and then filled by a recursive call; a False
                ' result from any depth is passed up to this level.
                IO.Directory.CreateDirectory(destino & IO.Path.DirectorySeparatorChar & dir.Name)
                If Not Copia_directorio(origen & IO.Path.DirectorySeparatorChar & dir.Name, destino & IO.Path.DirectorySeparatorChar & dir.Name, sobreescribir) Then Copia_directorio = False
            Catch ex As Exception
                Copia_directorio = False
            End Try
        Next

        Dim ficheros() As IO.FileInfo

        'nota: no se aplica ningun filtro 
        ficheros = dir_car.GetFiles
        ' Files are copied after all subfolders, and each copy is wrapped in its own Try so a
        ' single failure does not stop the loop.
        For Each fichero In ficheros
            Try
                ' Unless sobreescribir is set, File.Copy throws when the target exists, so such
                ' a file counts as a failure here.
                IO.File.Copy(origen & IO.Path.DirectorySeparatorChar & fichero.Name, destino & IO.Path.DirectorySeparatorChar & fichero.Name, sobreescribir)
            Catch ex As Exception
                Copia_directorio = False
            End Try
        Next
    End Function

    Public Shared Sub Quitar_marcas_en_RTF(ByVal fich_rtf As String)
        ' A missing file is ignored silently. Otherwise the whole text is read with the system
        ' default code page, XML entities are replaced, and the file is overwritten in place.
        If System.IO.File.Exists(fich_rtf) Then
            'Variable tipo RichTextBox
            Dim Rtfx As New RichTextBox()
            'Leemos el documento RTF
            Dim ficheroLectura As New IO.StreamReader(fich_rtf, System.Text.Encoding.Default)
            Dim volverHacer As Boolean = False

            Try
                'Leemos el documento
                Dim Cadena As String = ficheroLectura.ReadToEnd
                ficheroLectura.Close()
                ' Runs until no escape is left, so double-escaped text unfolds fully:
                ' "&amp;lt;" becomes "&lt;", then "<".
                Do
                    Cadena = Cadena.Replace("&amp;", "&")
                    Cadena = Cadena.Replace("&gt;", ">")
                    Cadena = Cadena.Replace("&lt;", "<")
                    Cadena = Cadena.Replace("&apos;", "'")
                    'Mientras que aún quede algo de esto
                    volverHacer = False
                    If Cadena.IndexOf("&amp;") > -1 Then volverHacer = True
                    If Cadena.IndexOf("&apos;") > -1 Then volverHacer = True
                    If Cadena.IndexOf("&gt;") > -1 Then volverHacer = True
                    If Cadena.IndexOf("&lt;") > -1 Then volverHacer = True
                Loop While volverHacer

                ' The file is rewritten with the same default encoding; WriteLine adds a line
                ' terminator after the text. Any read or write error is only shown in a message
                ' box and is not returned to the caller.
                Dim ficheroescritura As New IO.StreamWriter(fich_rtf, False, System.Text.Encoding.Default)
                ficheroescritura.WriteLine(Cadena)
                ficheroescritura.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Public Shared Function QuitaTextoCominhas(ByVal texto As String) As String
        Dim textoDevuelve As String
        ' Apostrophes and double quotes are turned into the RTF hex escapes \'92 and \'94;
        ' PonCominhasNoFormulario performs the reverse replacement.
        textoDevuelve = Replace(texto, "'", "\'92")
        textoDevuelve = Replace(textoDevuelve, """", "\'94")
        Return textoDevuelve
    End Function

    Public Shared Function PonCominhasNoFormulario(ByVal texto As String) As String
        Dim textoDevuelve As String

        ' Reverses QuitaTextoCominhas, so a round trip returns the original text as long as the
        ' input did not already contain those escape sequences.
        textoDevuelve = Replace(texto, "\'92", "'")
        textoDevuelve = Replace(textoDevuelve, "\'94", """")
        Return textoDevuelve
    End Function

    Public Shared Function ComprobaRutaValida(ByVal ruta As String) As Boolean
        Dim rutaValida As Boolean = True
        ' Only these five characters make the path invalid; ':', '\' and '/' are accepted, so a
        ' full path such as C:\datos\a.txt passes, and so does an empty string.
        Dim caracteresNoValidos(4) As Char
        caracteresNoValidos(0) = "*"c
        caracteresNoValidos(1) = "?"c
        caracteresNoValidos(2) = Chr(34)
        caracteresNoValidos(3) = "<"c
        caracteresNoValidos(4) = "|"c

        Dim contador As Integer
        For contador = 0 To caracteresNoValidos.Length - 1
            If ruta.IndexOf(caracteresNoValidos(contador)) >= 0 Then
                rutaValida = False
                Exit For
            End If
        Next

        Return rutaValida
    End Function

    Public Shared Function RutaValidaQuitaSimbolos(ByVal ruta As String) As String
        Dim rutaValida As Boolean = True
        ' Removes nine characters, including both slashes and the colon, so the result fits a
        ' single file name: "a/b:c?.txt" becomes "abc.txt". Empty input is skipped by the check
        ' below and returned unchanged.
        Dim caracteresNoValidos(8) As Char
        caracteresNoValidos(0) = "*"c
        caracteresNoValidos(1) = "?"c
        caracteresNoValidos(2) = Chr(34)
        caracteresNoValidos(3) = "<"c
        caracteresNoValidos(4) = "|"c
        caracteresNoValidos(5) = "\"c
        caracteresNoValidos(6) = "/"c
        caracteresNoValidos(7) = ":"c
        caracteresNoValidos(8) = ">"c
        Dim contador As Integer
        For contador = 0 To caracteresNoValidos.Length - 1
            If ruta <> "" Then ruta = Replace(ruta, caracteresNoValidos(contador), "")
        Next

        Return ruta
    End Function
    Function Comprobar_DNI(ByVal dni As String) As Boolean
        Dim valor As String
        Dim dni_ok As String
        Dim letra As String
        ' The first eight characters must be digits: shorter input makes Substring throw and
        ' non-digits make CInt throw. "12345678Z" becomes "12345678z", its computed letter is "z",
        ' and the check returns True.
        valor = dni.Trim.ToLower
        letra = Calculo_Letra_NIF(CInt(valor.Substring(0, 8))).ToLower
        dni_ok = valor.Substring(0, 8) & letra
        ' A number of zero gives an empty letter from Calculo_Letra_NIF, so the check fails.
        If letra = "" Then
            Return False
        Else
            If valor = dni_ok Then
                Return True
            Else
                Return False
            End If
        End If

    End Function
    Public Function Calculo_Letra_NIF(ByVal DNI As Integer) As String
        'calcula la letra del NIF
        Try
            If DNI < 1 Or DNI > 99999999 Then
                Calculo_Letra_NIF = ""
                Exit Function
            End If
            ' The remainder mod 23, plus one, picks a letter by 1-based position: 12345678 Mod 23
            ' = 14, so position 15 gives "Z". Values outside 1 to 99999999 return "".
            Calculo_Letra_NIF = Mid("TRWAGMYFPDXBNJZSQVHLCKE", DNI Mod 23 + 1, 1)
        Catch ex As Exception
            Calculo_Letra_NIF = ""
        End Try
    End Function
    Public Sub gen_xslt(ByVal rtf As String, ByVal dir As String, ByVal nombre_xslt As String, Optional ByVal ruta_proyecto As String = "", Optional ByVal ruta_ejecutable As String = "")
        'Genera un fichero xslt a partir de un fichero rtf.
        'Args: rtf: nombre del fichero rtf
        'dir: Direcotrio donde esta el rtf.
        Dim rtf_doc As String
        Dim punt_retorno, puntxslt, punt_ini_registro, punt_fin_registro, punt_inic_reepl_row, punt_fin_reepl_row, punt_ini_rel, punt_fin_rel, punt_segundo As Integer
        Dim nombre_rel, registro, reemplaza As String
        Dim ini_for, fin_for_row As String
        Dim directorio_actual As String = System.IO.Directory.GetCurrentDirectory.ToString

        Dim writer As StreamWriter
        Dim final_rtf As String
        Dim reader As StreamReader
        Try
            If ruta_ejecutable = "" Then
                ' The base folder, dir and file name are joined with no separator added after the
                ' base, so dir has to supply its own leading separator.
                reader = New StreamReader(directorio_actual & dir & "\" & rtf, System.Text.Encoding.Default)
            Else
                reader = New StreamReader(ruta_ejecutable & dir & "\" & rtf, System.Text.Encoding.Default)
            End If
        Catch ex As Exception
            ' Failing to open the template shows a message asking the user to close the document,
            ' and no stylesheet is written.
            MsgBox("cierre el documento de word")
            Exit Sub
        End Try
        rtf_doc = reader.ReadToEnd


        '--reemplazar filas con row-----------------------------------------------
        punt_ini_registro = rtf_doc.IndexOf("#", 0)
        ' Only a "#" after index 0 starts a row block. The name lies between "#" and the next "!",
        ' and the block ends at a second "#" with the same name; punt_segundo is the "!" that
        ' closes it.
        If punt_ini_registro > 0 Then
            punt_fin_registro = rtf_doc.IndexOf("!", punt_ini_registro)
            nombre_rel = rtf_doc.Substring(punt_ini_registro + 1, punt_fin_registro - punt_ini_registro - 1)
            punt_ini_rel = rtf_doc.IndexOf("#" + nombre_rel, punt_ini_registro + 1)
            punt_segundo = rtf_doc.IndexOf("!", punt_ini_rel + 1)
            punt_fin_rel = rtf_doc.IndexOf("\row", 0)
            punt_inic_reepl_row = punt_fin_rel
            punt_fin_reepl_row = rtf_doc.IndexOf("\row", punt_fin_rel + 1)
            While (punt_ini_registro > 0 And punt_ini_rel > 0)
                nombre_rel = rtf_doc.Substring(punt_ini_registro + 1, punt_fin_registro - punt_ini_registro - 1)
                While True
                    ' Walks the "\row" positions until one lies past the closing marker. At exit
                    ' punt_fin_rel is the last "\row" before the opening "#", or the first one in
                    ' the text, and punt_fin_reepl_row is the "\row" that ends the marked row.
                    If punt_fin_reepl_row > punt_ini_rel Then
                        punt_fin_rel = punt_inic_reepl_row
                        Exit While
                    Else
                        If ((punt_fin_reepl_row < punt_ini_registro) And (punt_fin_rel < punt_ini_registro)) Then
                            punt_inic_reepl_row = punt_fin_reepl_row
                        End If
                        punt_fin_rel = punt_fin_reepl_row
                        punt_fin_reepl_row = rtf_doc.IndexOf("\row", punt_fin_rel + 1)
                    End If

                End While
                ' Both pieces start 6 characters after the preceding "\row" and run up to 6
                ' characters past the closing "\row". registro joins the same span with both
                ' "#name!" markers cut out, so it is the bare row text.
                reemplaza = rtf_doc.Substring(punt_fin_rel + 6, punt_fin_reepl_row - punt_fin_rel)
                registro = rtf_doc.Substring(punt_fin_rel + 6, punt_ini_registro - punt_fin_rel - 6)
                registro = registro + rtf_doc.Substring(punt_fin_registro + 1, punt_ini_rel - punt_fin_registro - 1)
                registro = registro & rtf_doc.Substring(punt_segundo + 1, punt_fin_reepl_row - punt_segundo + 5)
                ini_for = "]]><xsl:apply-templates select=""" & nombre_rel & """/>"
                ini_for &= "<![CDATA["
                ' Replace changes every identical copy of the row text, not only this one, into
                ' the apply-templates call.
                rtf_doc = Replace(rtf_doc, reemplaza, ini_for)
                fin_for_row = "]]></xsl:template><xsl:template match=""" & nombre_rel & """>"
                fin_for_row &= "<![CDATA["
                ' The row is appended at the end of the document as the body of a new template
                ' matching the name, so markers inside it, such as "@precio!", are later resolved
                ' relative to each repeated node.
                rtf_doc = rtf_doc & fin_for_row & registro
                ' The next block is searched after the row just handled. The inner search pointers
                ' are reset only when another "#" exists; otherwise the outer While ends on
                ' punt_ini_registro.
                punt_ini_registro = rtf_doc.IndexOf("#", punt_fin_rel + 1)
                If punt_ini_registro > 0 Then
                    punt_fin_registro = rtf_doc.IndexOf("!", punt_ini_registro)
                    nombre_rel = Trim(rtf_doc.Substring(punt_ini_registro + 1, punt_fin_registro - punt_ini_registro - 1))
                    punt_ini_rel = rtf_doc.IndexOf("#" + nombre_rel, punt_ini_registro + 1)
                    punt_segundo = rtf_doc.IndexOf("!", punt_ini_rel + 1)
                    punt_fin_rel = rtf_doc.IndexOf("\row", punt_fin_rel)
                    punt_fin_reepl_row = rtf_doc.IndexOf("\row", punt_fin_rel + 1)
                End If


            End While
        End If

        '-end sustituye filas por row-----------------------------------------
        'sustituye registros normales
        punt_ini_rel = rtf_doc.IndexOf("|", 0)
        ' Each "|name!" is handed to reemplazar_coma, which replaces all copies of that marker at
        ' once; scanning resumes one character after the last "|" found.
        If punt_ini_rel <> -1 Then

            punt_fin_rel = rtf_doc.IndexOf("!", punt_ini_rel + 1)
            While punt_ini_rel < rtf_doc.Length
                registro = rtf_doc.Substring(punt_ini_rel + 1, punt_fin_rel - punt_ini_rel - 1)
                rtf_doc = reemplazar_coma(rtf_doc, registro)
                punt_ini_rel = rtf_doc.IndexOf("|", punt_ini_rel + 1)
                punt_fin_rel = rtf_doc.IndexOf("!", punt_ini_rel + 1)
                If punt_ini_rel = -1 Then
                    Exit While
                End If

            End While
        End If
        'sustituir ficheros normales
        puntxslt = rtf_doc.IndexOf("@", 0)
        If puntxslt <> -1 Then
            While puntxslt < rtf_doc.Length
                punt_retorno = rtf_doc.IndexOf("!", puntxslt)
                ' An "@" counts as a value marker only when a "!" follows within 100 characters; a
                ' farther "!" leaves that "@" untouched, and no "!" at all ends the pass.
                If punt_retorno - puntxslt < 100 And punt_retorno <> -1 Then
                    registro = rtf_doc.Substring(puntxslt, punt_retorno - puntxslt)
                    ' Drops the leading "@" so that only the node name is passed to reemplazar.
                    registro = registro.Substring(1)
                    rtf_doc = reemplazar(rtf_doc, registro)

                Else
                    If punt_retorno = -1 Then
                        Exit While
                    End If
                End If
                puntxslt = rtf_doc.IndexOf("@", puntxslt + 1)
                punt_retorno = rtf_doc.IndexOf("!", puntxslt + 1)
                If puntxslt = -1 Then
                    Exit While
                End If
            End While
        End If
        '--------------------reemplaza if_NONE
        punt_ini_rel = rtf_doc.IndexOf("$", 0)
        ' "$name!" markers are replaced the same way as the list markers, but through
        ' reemplazar_if.
        If punt_ini_rel <> -1 Then

            punt_fin_rel = rtf_doc.IndexOf("!", punt_ini_rel + 1)
            While punt_ini_rel < rtf_doc.Length
                registro = rtf_doc.Substring(punt_ini_rel + 1, punt_fin_rel - punt_ini_rel - 1)

                rtf_doc = reemplazar_if(rtf_doc, registro)
                punt_ini_rel = rtf_doc.IndexOf("$", punt_ini_rel + 1)
                punt_fin_rel = rtf_doc.IndexOf("!", punt_ini_rel + 1)
                If punt_ini_rel = -1 Then
                    Exit While
                End If

            End While
        End If
        '-------------------fin reemplaza if _NONE
        rtf_doc = Replace(rtf_doc, "{\rtf1", "")

        ' The converted body is placed between the opening CDATA of cabecera and the closing tags
        ' of final. The reader is closed only after all rewriting is done.
        final_rtf = cabecera() & rtf_doc & final()
        reader.Close()
        If ruta_proyecto = "" Then
            ' The stylesheet is written as UTF-8 with an .xslt extension, next to the template
            ' when ruta_proyecto is empty, and overwrites any existing file.
            writer = New StreamWriter(directorio_actual & dir & "\" & nombre_xslt & ".xslt", False, System.Text.Encoding.UTF8)
        Else
            writer = New StreamWriter(ruta_proyecto & dir & "\" & nombre_xslt & ".xslt", False, System.Text.Encoding.UTF8)
        End If
        writer.WriteLine(final_rtf)
        writer.Close()
    End Sub


    ''' <summary>
    ''' Text output: the root template writes "{\rtf1" and applies the "informe" template, which
    ''' opens the CDATA section holding the RTF body. The XML data must therefore have an "informe"
    ''' root element.
    ''' </summary>
    Public Function cabecera() As String
        Dim ucs As String
        ucs = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ucs &= "<xsl:stylesheet version=""1.0"" xmlns:xsl=""http://www.w3.org/1999/XSL/Transform"">"
        ucs &= "<xsl:output method=""text""/>"
        ucs &= "<xsl:template match=""/"">"
        ucs &= "<xsl:text>{\rtf1</xsl:text>"
        ucs &= "<xsl:apply-templates select=""informe""/>"
        ucs &= "</xsl:template>"
        ucs &= "<xsl:template match=""informe"">"
        ucs &= "<![CDATA["
        Return ucs
    End Function
    Public Function reemplazar(ByVal rtf As String, ByVal valor As String) As String
        Dim ucs As String
        ' Closes the current CDATA, outputs the node named by valor, and reopens CDATA. All copies
        ' of "@valor!" are replaced in one pass.
        ucs = "]]><xsl:value-of select=""" & valor & """/>"
        ucs &= "<![CDATA["
        rtf = Replace(rtf, "@" & valor & "!", ucs)
        Return rtf
    End Function
    Public Function reemplazar_coma(ByVal rtf As String, ByVal valor As String) As String
        Dim ucs As String
        ' Joins node values with ", " and puts " y " before the last one. For three nodes a, b, c:
        ' position 1 gets ", ", position 2 (last-1) gets " y ", position 3 gets nothing, giving
        ' "a, b y c".
        ucs = "]]><xsl:for-each select=""" & valor & """><xsl:value-of select="".""/>"
        ucs &= "<xsl:if test=""position()!=last()-1""><xsl:if test=""position()!=last()""><xsl:text>, </xsl:text></xsl:if></xsl:if><xsl:if test=""position()=last()-1""><xsl:text> y </xsl:text></xsl:if>"
        ucs &= "</xsl:for-each>"
        ucs &= "<![CDATA["
        rtf = Replace(rtf, "|" & valor & "!", ucs)
        Return rtf
    End Function

    Public Function reemplazar_if(ByVal rtf As String, ByVal valor As String) As String
        Dim ucs As String
        ' Outputs "X" only when the node's value attribute equals '1'; otherwise it outputs
        ' nothing.
        ucs = "]]><xsl:if test=""" & valor & "/@value='1'""><xsl:text>X</xsl:text></xsl:if>"
        ucs &= "<![CDATA["
        rtf = Replace(rtf, "$" & valor & "!", ucs)
        Return rtf
    End Function
    Public Function final() As String
        Dim ucs As String
        ' Closes the last open CDATA and template together with the stylesheet; both the "informe"
        ' template and any row template appended by gen_xslt end here.
        ucs = "]]></xsl:template>"
        ucs &= "</xsl:stylesheet>"
        final = ucs
    End Function
    Function segundo_nivel(ByVal codigo As String) As String

        Dim nombre_rel As String
        Dim punt_ini_rel, punt_fin_rel As Integer
        Dim punt_ini_registro, punt_desde_fin_registro, punt_inic_reepl_row, punt_fin_reepl_row, punt_fin_reepl_rel As Integer

        Dim ini_for, fin_for_row, reemplaza, registro As String
        ' Same row scheme as the "#" pass in gen_xslt, but with "+name~" markers; each block name
        ' is shown in a critical message box as it is processed.
        punt_ini_rel = codigo.IndexOf("+", 0)
        punt_fin_rel = codigo.IndexOf("~", 0)

        If punt_ini_rel > 0 And punt_fin_rel > 0 Then
            nombre_rel = codigo.Substring(punt_ini_rel + 1, punt_fin_rel - punt_ini_rel - 1)
            punt_ini_registro = codigo.IndexOf("+" + nombre_rel, punt_ini_rel + 1)
            punt_desde_fin_registro = codigo.IndexOf("~", punt_fin_rel + 1)
            punt_fin_reepl_rel = codigo.IndexOf("\row", 0)
            punt_inic_reepl_row = punt_fin_reepl_rel
            punt_fin_reepl_row = codigo.IndexOf("\row", punt_fin_reepl_rel + 1)
        End If
        While punt_ini_rel > 0 And punt_ini_registro > 0
            nombre_rel = codigo.Substring(punt_ini_rel + 1, punt_fin_rel - punt_ini_rel - 1)
            MsgBox(nombre_rel, MsgBoxStyle.Critical)
            While True
                If punt_fin_reepl_row > punt_ini_registro Then
                    punt_fin_reepl_rel = punt_inic_reepl_row
                    Exit While
                Else
                    If ((punt_fin_reepl_row < punt_ini_rel) And (punt_fin_reepl_rel < punt_ini_rel)) Then
                        punt_inic_reepl_row = punt_fin_reepl_row
                    End If
                    punt_fin_reepl_rel = punt_fin_reepl_row
                    punt_fin_reepl_row = codigo.IndexOf("\row", punt_fin_reepl_rel + 1)
                End If
            End While
            reemplaza = codigo.Substring(punt_fin_reepl_rel + 6, punt_fin_reepl_row - punt_fin_reepl_rel)
            registro = codigo.Substring(punt_fin_reepl_rel + 6, punt_ini_rel - punt_fin_reepl_rel - 6)
            registro = registro + codigo.Substring(punt_fin_rel + 1, punt_ini_registro - punt_fin_rel - 1)
            registro = registro & codigo.Substring(punt_desde_fin_registro + 1, punt_fin_reepl_row - punt_desde_fin_registro + 5)

            ini_for = "]]><xsl:apply-templates select=""" & nombre_rel & """/>"
            ini_for &= "<![CDATA["
            codigo = Replace(codigo, reemplaza, ini_for)
            fin_for_row = "]]></xsl:template><xsl:template match=""" & nombre_rel & """>"
            fin_for_row &= "<![CDATA["
            codigo = codigo & fin_for_row & registro

            ' The next "+" is searched after the closing marker of the block just done, and the
            ' "\row" pointers move forward from their previous positions.
            punt_ini_rel = codigo.IndexOf("+", punt_ini_registro + 1)
            If punt_ini_rel > 0 Then
                punt_fin_rel = codigo.IndexOf("~", punt_ini_rel)
                nombre_rel = codigo.Substring(punt_ini_rel + 1, punt_fin_rel - punt_ini_rel - 1)
                punt_ini_registro = codigo.IndexOf("+" + nombre_rel, punt_ini_rel + 1)
                punt_desde_fin_registro = codigo.IndexOf("~", punt_fin_rel + 1)
                punt_fin_reepl_rel = codigo.IndexOf("\row", punt_fin_reepl_rel + 1)
                punt_fin_reepl_row = codigo.IndexOf("\row", punt_fin_reepl_rel + 1)
            End If
        End While
        Return codigo
    End Function


    Function NumerosEnPalabras(ByVal Number As String, ByVal Moneda As String) As String
        Dim ptr As Integer
        Dim NumDec As String
        Dim NumInt As String

        ' Val reads the number with a dot as the decimal separator. Format then writes two
        ' decimals in the current culture, and the split below uses the comma in DOT. If no comma
        ' is found, the whole formatted text is treated as the integer part and the cents read as
        ' zero.
        Dim aux As String = Format(Val(Number), "0.00")
        ptr = InStr(aux, DOT)
        If (ptr) Then
            NumInt = Left$(aux, ptr - 1)
            NumDec = Left$(Mid$(aux, ptr + 1, 2), 2)
        Else
            NumInt = aux
            NumDec = ""
        End If

        If (NumInt = "0" Or NumInt = "") Then
            aux = "Cero "
        ElseIf (Len(NumInt) > 7) Then
            ' More than seven digits are split into millions and the last six digits: 12000000
            ' gives "Doce " & "Millones " & "" and then gets "de " added below.
            aux = IntNumToSpanish(Val(Left$(NumInt, Len(NumInt) - 6))) & "Millones " & IntNumToSpanish(Val(Right$(NumInt, 6)))
        Else
            aux = IntNumToSpanish(Val(NumInt))
        End If

        ' Spanish puts "de" between millions and the currency: 1000000 gives "Un Millón de Euros".
        If (Right(aux, 9) = "Millones " Or Right(aux, 7) = "Millón ") Then aux = aux & "de "

        Select Case aux
            ' Exactly one unit takes the singular currency: "Un " with "Euros" gives "Un Euro".
            Case "Un ", "Una "
                aux = aux & Singular(Moneda)
            Case Else
                aux = aux & Moneda
        End Select
        aux = aux & " "

        ' Example: "1234.5" with "Euros" gives "Mil Doscientos Treinta y Cuatro Euros con
        ' Cincuenta Centimos"; zero cents give "con Cero Centimos".
        If (Val(NumDec) <> 0) Then NumDec = "con " & IntNumToSpanish(Val(NumDec)) & "Centimos" Else NumDec = "con Cero Centimos"
        NumerosEnPalabras = Trim(aux & NumDec)

    End Function

    ''' <summary>
    ''' Each digit is turned into its place value (digit followed by zeros) and named by EvalPart;
    ''' zero places are dropped. The passes below then merge the words: 1234 starts as "Mil
    ''' Doscientos Treinta Cuatro ".
    ''' </summary>
    Function IntNumToSpanish(ByVal numero As Integer) As String
        Dim x, n As Integer
        Dim Txt, Part, NumTxt As String
        NumTxt = CStr(numero)
        n = Len(NumTxt)
        Part = ""
        For x = n To 1 Step -1
            Part = EvalPart(Val(Mid$(NumTxt, n - x + 1, 1) & CloneChain(x - 1, "0")))
            If (Part <> "Cero") Then Txt = Txt & Part & " "
        Next
        ' For 21000 the loop gives "Veinte Mil Mil "; this turns it into "Veinte Un Mil ", which
        ' the Veinte replacements later make "Veintiun Mil".
        ReplaceAll(Txt, " Mil Mil", " Un Mil")
        ' While a later "Mil " exists, the earlier one is removed, so "Veinte Mil Cinco Mil "
        ' becomes "Veinte Cinco Mil ".
        Do
            x = InStr(Txt, "Mil ")
            If (x) Then
                If (InStr(x + 1, Txt, "Mil ")) Then
                    ReplaceStringFrom(Txt, "Mil ", "", x)
                Else : Exit Do
                End If
            Else : Exit Do
            End If
        Loop
        x = 0
        ' "Cien" becomes "Ciento" when another word follows that does not start with "M": 150
        ' gives "Ciento Cincuenta", while 100000 keeps "Cien Mil".
        Do
            x = InStr(x + 1, Txt, "Cien ")
            If (x) Then
                Part = Left$(Mid$(Txt, x + 5), 1)
                If (Part <> "M" And Part <> "") Then
                    ReplaceStringFrom(Txt, "Cien", "Ciento", x)
                End If
            End If
        Loop While (x)
        ' Merges tens and units into single words; these only match after the place-value pass has
        ' produced "Diez X" or "Veinte X".
        ReplaceAll(Txt, "Diez Un", "Once")
        ReplaceAll(Txt, "Diez Dos", "Doce")
        ReplaceAll(Txt, "Diez Tres", "Trece")
        ReplaceAll(Txt, "Diez Cuatro", "Catorce")
        ReplaceAll(Txt, "Diez Cinco", "Quince")
        ReplaceAll(Txt, "Diez Seis", "Dieciseis")
        ReplaceAll(Txt, "Diez Siete", "Diecisiete")
        ReplaceAll(Txt, "Diez Ocho", "Dieciocho")
        ReplaceAll(Txt, "Diez Nueve", "Diecinueve")
        ReplaceAll(Txt, "Veinte Un", "Veintiun")
        ReplaceAll(Txt, "Veinte Dos", "Veintidos")
        ReplaceAll(Txt, "Veinte Tres", "Veintitres")
        ReplaceAll(Txt, "Veinte Cuatro", "Veinticuatro")
        ReplaceAll(Txt, "Veinte Cinco", "Veinticinco")
        ReplaceAll(Txt, "Veinte Seis", "Veintiséis")
        ReplaceAll(Txt, "Veinte Siete", "Veintisiete")
        ReplaceAll(Txt, "Veinte Ocho", "Veintiocho")
        ReplaceAll(Txt, "Veinte Nueve", "Veintinueve")
        ' Text starting with "Mil" or "Millón" gets "Un " prefixed, and then a leading "Un Mil "
        ' is cut back so that 1234 reads "Mil ...", while "Un Millón" stays.
        If (Left(Txt, 1) = "M") Then Txt = "Un " & Txt
        If (Left(Txt, 7) = "Un Mil ") Then Txt = Mid(Txt, 4)
        ' Inserts " y " after a word ending in "a" when the next word starts with a capital other
        ' than M, giving "Treinta y Cuatro" but "Treinta Mil". The "*" marks the replaced "a"
        ' until the final ReplaceAll restores it.
        For x = Asc("A") To Asc("X")
            If (x <> Asc("M")) Then ReplaceAll(Txt, "a " & Chr(x), "* y " & Chr(x))
        Next
        ReplaceAll(Txt, "*", "a")
        Return Txt
    End Function



    ''' <summary>
    ''' Takes one digit followed by zeros. When no case matches, the value is divided by 1000 and
    ''' Env counts the divisions: 2000000 gives 2000, then 2, which is "Dos" with Env 2, so the
    ''' result is "Dos Millones".
    ''' </summary>
    Private Function EvalPart(ByVal x As Integer) As String
        Dim Txt As String
        Dim Env As Integer

        Do
            Select Case x
                Case 0 : EvalPart = "Cero"
                Case 1 : EvalPart = "Un"
                Case 2 : EvalPart = "Dos"
                Case 3 : EvalPart = "Tres"
                Case 4 : EvalPart = "Cuatro"
                Case 5 : EvalPart = "Cinco"
                Case 6 : EvalPart = "Seis"
                Case 7 : EvalPart = "Siete"
                Case 8 : EvalPart = "Ocho"
                Case 9 : EvalPart = "Nueve"
                Case 10 : EvalPart = "Diez"
                Case 20 : EvalPart = "Veinte"
                Case 30 : EvalPart = "Treinta"
                Case 40 : EvalPart = "Cuarenta"
                Case 50 : EvalPart = "Cincuenta"
                Case 60 : EvalPart = "Sesenta"
                Case 70 : EvalPart = "Setenta"
                Case 80 : EvalPart = "Ochenta"
                Case 90 : EvalPart = "Noventa"
                Case 100 : EvalPart = "Cien"
                Case 200 : EvalPart = "Doscientos"
                Case 300 : EvalPart = "Trescientos"
                Case 400 : EvalPart = "Cuatrocientos"
                Case 500 : EvalPart = "Quinientos"
                Case 600 : EvalPart = "Seiscientos"
                Case 700 : EvalPart = "Setecientos"
                Case 800 : EvalPart = "Ochocientos"
                Case 900 : EvalPart = "Novecientos"
                Case 1000 : EvalPart = "Mil"
                Case 1000000 : EvalPart = "Millón"
            End Select
            If (EvalPart = "") Then
                Env = Env + 1
                x = x / 1000
                ' A value that reaches zero resets Env to 0, which also ends the loop with an
                ' empty name.
                If (x = 0) Then Env = 0
            Else : Exit Do
            End If
        Loop While (Env)
        Txt = EvalPart
        ' Env chooses the scale word added after the base name; 20000 gives "Veinte" with Env 1,
        ' so the result is "Veinte Mil".
        Select Case Env
            Case 0 : EvalPart = ""
            Case 1 : EvalPart = " Mil"
            Case 2 : EvalPart = " Millones"
            Case 3 : EvalPart = " Billones"
        End Select
        Return Txt & EvalPart

    End Function


    Private Sub ReplaceStringFrom(ByRef s As String, ByVal OldWrd As String, ByVal NewWrd As String, ByVal ptr As Integer)
        ' Replaces Len(OldWrd) characters starting at the 1-based position ptr, whatever they are;
        ' callers pass a position where OldWrd was found.
        s = Left$(s, ptr - 1) & NewWrd & Mid$(s, Len(OldWrd) + ptr)
    End Sub


    Private Function Singular(ByVal s As String) As String

        ' A trailing "es" or "s" is removed ("Dolares" gives "Dolar", "Euros" gives "Euro"). Text
        ' shorter than two characters leaves the result Nothing, which joins as empty.
        If (Len(s) >= 2) Then
            If (Right(s, 1) = "s") Then
                If (Right(s, 2) = "es") Then
                    Singular = Left$(s, Len(s) - 2)
                Else : Singular = Left$(s, Len(s) - 1)
                End If
            Else : Singular = s
            End If
        End If
    End Function

    Private Function CloneChain(ByVal n As Integer, ByVal Chr As String) As Object
        Dim ch As String
        Dim x As Integer

        ' Returns n copies of the first character of Chr. For n = 0 it stays Nothing, so the
        ' caller's concatenation yields only the digit.
        If (Len(Chr) <> 0) Then
            ch = Mid$(Chr, 1, 1)
            For x = 1 To n
                CloneChain = CloneChain + ch
            Next
        End If
    End Function

    Private Sub ReplaceAll(ByRef s As String, ByVal OldWrd As String, ByVal NewWrd As String)
        Dim ptr As Integer
        Do
            ' Searches again from the start after each replacement until no match remains, so
            ' NewWrd must not contain OldWrd or the loop never ends.
            ptr = InStr(s, OldWrd)
            If (ptr) Then s = Left$(s, ptr - 1) & NewWrd & Mid$(s, Len(OldWrd) + ptr)
        Loop While (ptr)
    End Sub

End Class
