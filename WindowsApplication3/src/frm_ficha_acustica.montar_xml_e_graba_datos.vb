' Stores and reports on an acoustic data sheet form. Each group of row data is held in parallel
' list boxes (listas_ficha). carga_valores loads these lists from table CA_valores_ficha, and
' graba_datos writes them back as a delete-then-insert batch. For the report, montar_xml writes
' the lists, or in free-text mode only a title, to an XML file. gen_xslt turns a marked-up RTF
' template into an XSLT stylesheet by replacing its markers with XSLT instructions, and genera_rtf
' applies a stylesheet to the XML to produce the RTF file. The button and closing handlers save
' the data, then record the sheet's state and raise evento_estado.
Imports Acceso_Datos.Acceso_datos
Imports funciones.funciones
Imports forms_comunes.frm_campos_extra
Imports Proyecto_ejecucion.clase_proyecto_ejecucion
Imports formulario_resx.form_resx
Imports controles


Partial Public Class frm_ficha_acustica
    Inherits form_resx

    ''' <summary>
    ''' Signature of the state-change event; the handlers in this file always raise it with
    ''' "memoria" after recording the sheet's state.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
#Region "valores texto de los paneles"
#End Region
#Region "variables para generar el rtf"
#End Region
#Region "Listas de la ficha"
    ''' <summary>
    ''' One group of sheet rows kept as parallel list boxes: item j of every list in the group
    ''' belongs to row j, so every list must get or lose an item together. In this file only group 5
    ''' uses lista4 to lista10 and lista_id_cerr2; the other groups use lista1 to lista3 and
    ''' lista_id_cerr1.
    ''' </summary>
    Friend Structure listas
        Dim lista1 As ListBox
        Dim lista2 As ListBox
        Dim lista3 As ListBox
        Dim lista4 As ListBox
        Dim lista5 As ListBox
        Dim lista6 As ListBox
        Dim lista7 As ListBox
        Dim lista8 As ListBox
        Dim lista9 As ListBox
        Dim lista10 As ListBox
        Dim lista_id_cerr1 As ListBox
        Dim lista_id_cerr2 As ListBox
    End Structure
#End Region
#Region "Dirección de los documentos de ayuda"

#End Region

    ''' <summary>
    ''' Writes the report data file at ruta_proyecto &amp; directorio &amp; separator &amp; fichero
    ''' &amp; ".xml", in UTF-8, replacing any existing file. The whole body is built as one string
    ''' and then passed through the accent conversion before writing, so nothing reaches the file if
    ''' building fails. The root element is closed on a second line.
    ''' </summary>
    Private Sub montar_xml()
        Dim ar As System.IO.StreamWriter
        Dim texto As String
        Dim j As Integer
        Dim nombre_f As String, sup_c As String, masa_f As String, dba_c As String, _
        sup_v As String, espesor As String, dba_v As String, sum As String, dba_resta As String, dba_f As String
        Dim cadena As String
        Dim k As Integer
        Dim nombre As String, masa As String, dba As String
        ' False means overwrite rather than append, so each call starts a fresh file.
        ar = New System.IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        texto = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The processing instruction links the XML to NBE-CA-88.xslt, so opening the file in a
        ' browser can show it styled.
        texto &= "<?xml-stylesheet href=""NBE-CA-88.xslt"" type=""text/xsl""?>"
        texto &= "<informe>"
        ' Assisted mode writes every list row; text mode writes only the title. If neither radio
        ' is checked, the report holds an empty informe element.
        If (Radio_01_asistencia.Checked = True) Then
            For k = 0 To (listas_ficha.Length - 1)
                For j = 0 To listas_ficha(k).lista1.Items().Count - 1
                    ' Group 5 has ten columns per row and its tags carry only the row index, e.g.
                    ' row 2 gives <nombre_f2> ... <dba_f2>. Its columns map in order from lista1
                    ' (nombre_f) to lista10 (dba_f).
                    If k = 5 Then
                        nombre_f = listas_ficha(k).lista1.Items(j)
                        sup_c = listas_ficha(k).lista2.Items(j)
                        masa_f = listas_ficha(k).lista3.Items(j)
                        dba_c = listas_ficha(k).lista4.Items(j)
                        sup_v = listas_ficha(k).lista5.Items(j)
                        espesor = listas_ficha(k).lista6.Items(j)
                        dba_v = listas_ficha(k).lista7.Items(j)
                        sum = listas_ficha(k).lista8.Items(j)
                        dba_resta = listas_ficha(k).lista9.Items(j)
                        dba_f = listas_ficha(k).lista10.Items(j)
                        ' Only the name column is escaped for XML; the numeric columns are
                        ' inserted as they stand in the list.
                        cadena = "<nombre_f" + CStr(j) + ">" + funciones.clase_xml.pasar_texto_a_texto_xml(nombre_f) + "</nombre_f" + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<sup_c" + CStr(j) + ">" + sup_c + "</sup_c" + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<masa_f" + CStr(j) + ">" + masa_f + "</masa_f" + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<dba_c" + CStr(j) + ">" + dba_c + "</dba_c" + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<sup_v" + CStr(j) + ">" + sup_v + "</sup_v" + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<espesor" + CStr(j) + ">" + espesor + "</espesor" + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<dba_v" + CStr(j) + ">" + dba_v + "</dba_v" + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<sum" + CStr(j) + ">" + sum + "</sum" + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<dba_resta" + CStr(j) + ">" + dba_resta + "</dba_resta" + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<dba_f" + CStr(j) + ">" + dba_f + "</dba_f" + CStr(j) + ">"
                        texto = texto + cadena
                    Else
                        ' The other groups have three columns, and their tags join the group index
                        ' and the row index, e.g. group 0, row 3 gives <nombre03>, <masa03>,
                        ' <dba03>.
                        nombre = listas_ficha(k).lista1.Items(j)
                        masa = listas_ficha(k).lista2.Items(j)
                        dba = listas_ficha(k).lista3.Items(j)
                        cadena = "<nombre" + CStr(k) + CStr(j) + ">" + funciones.clase_xml.pasar_texto_a_texto_xml(nombre) + "</nombre" + CStr(k) + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<masa" + CStr(k) + CStr(j) + ">" + masa + "</masa" + CStr(k) + CStr(j) + ">"
                        texto = texto + cadena
                        cadena = "<dba" + CStr(k) + CStr(j) + ">" + dba + "</dba" + CStr(k) + CStr(j) + ">"
                        texto = texto + cadena
                    End If
                Next
            Next
        ElseIf (Radio_01_texto.Checked = True) Then
            ' The title is taken from the message resource with the False flag, so it is used as
            ' text rather than shown, then converted for embedding in RTF.
            texto = texto + "<titulo_rtf>" + pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_norma_acustica_nbe_ca_88", False, MsgBoxStyle.Information, "")) + "</titulo_rtf>"
        End If
        ' Accent conversion runs once over the whole document, tags included, after all the values
        ' have been added.
        texto = pasar_texto_a_texto_xml_rtf_acentos(texto)
        ar.WriteLine(texto)
        ar.WriteLine("</informe>")
        ar.Close()
    End Sub
    ''' <summary>
    ''' Maps a check box state to "1" or "0"; the incoming valor is overwritten, so only chequeado
    ''' decides the result. The "1" matches the value='1' test that reemplazar_if emits.
    ''' </summary>
    Private Function poner_valor(ByVal chequeado As Boolean, ByVal valor As String) As String
        If chequeado Then
            valor = 1
        Else
            valor = 0
        End If
        Return valor
    End Function
    ''' <summary>
    ''' Produces the RTF report in three steps. First func.gen_xslt builds the stylesheet from
    ''' fichero &amp; ".rtf", then the XML written by montar_xml is loaded, and finally the
    ''' stylesheet transforms it into fichero &amp; extension. The XML must already exist: if
    ''' loading fails, a message is shown and no output is written.
    ''' </summary>
    Private Sub genera_rtf()
        func.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, "")
        Dim directorioPrincipal As String = System.IO.Directory.GetCurrentDirectory().ToString()
        Dim doc As New System.Xml.XmlDocument
        ' With no resolver, loading the XML does not fetch external DTDs or entities.
        doc.XmlResolver = Nothing
        Dim xlsTran As System.Xml.Xsl.XslTransform = Nothing
        directorioPrincipal = System.IO.Directory.GetCurrentDirectory().ToString()

        ' Cargamos el documento para procesarlo.
        Try
            ' Loading the data file is the only step here that reports failure to the user.
            doc.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' Cargamos la hoja de estilos.
        xlsTran = New System.Xml.Xsl.XslTransform()
        Try
            ' The output file is created before the stylesheet loads, so it exists even if the
            ' transform below fails.
            Dim objWriter As New System.Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & extension, System.Text.Encoding.Default)
            xlsTran.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            ' The transform writes the RTF text straight to the output file through objWriter,
            ' which must be closed before the file is cleaned up.
            xlsTran.Transform(doc, Nothing, objWriter, Nothing)
            objWriter.Close()
            ' Runs on the finished file, so it only sees complete transform output. Any exception
            ' in this Try block ends the method without a message.
            funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & extension)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub gen_xslt(ByVal rtf As String, ByVal dir As String, ByVal nombre_xslt As String)
        Dim directorioPrincipal As String = System.IO.Directory.GetCurrentDirectory().ToString()
        Dim rtf_leido As System.IO.StreamReader
        Dim pos_arroba, pos_coma As Integer
        Dim pos_fin_arroba, pos_fin_coma As Integer
        Dim palabra As String
        Dim rtf_salida As String
        Dim archivo_salida As String
        Dim ar As System.IO.StreamWriter
        Dim pos_inicio_codigo, pos_fin_codigo, pos_bucle As Integer
        Dim ucode As String, pos_inicio_fila, pos_fin_fila As Integer
        Dim pos_tipo_fila As Integer, pos_fin_tipo_fila As Integer
        Dim fila_a_repetir As String
        Try
            ' A missing template shows message 41 and leaves any previous stylesheet untouched.
            rtf_leido = New System.IO.StreamReader(directorioPrincipal & "\documentacion\" & dir & "\" & rtf, System.Text.Encoding.Default)
        Catch ex As Exception
            mostrar_mensaje(41, True, MsgBoxStyle.Exclamation, "")
            Exit Sub
        End Try

        Dim contenido_completo As String
        contenido_completo = rtf_leido.ReadToEnd()
        pos_inicio_codigo = contenido_completo.IndexOf("#", 0)
        ' A "#" at position 0 counts as no marker, the same as -1 from IndexOf.
        If (pos_inicio_codigo > 0) Then
            ' The marker name is the text between "#" and the first "!" after it. The closing
            ' marker is the next "#" followed by the same name, and pos_fin_tipo_fila is the "!"
            ' that ends it.
            pos_tipo_fila = contenido_completo.IndexOf("!", pos_inicio_codigo)
            palabra = contenido_completo.Substring(pos_inicio_codigo + 1, pos_tipo_fila - pos_inicio_codigo - 1)
            pos_fin_codigo = contenido_completo.IndexOf("#" + palabra, pos_inicio_codigo + 1)
            pos_fin_tipo_fila = contenido_completo.IndexOf("!", pos_fin_codigo + 1)
            pos_inicio_fila = contenido_completo.IndexOf("\row", 0)
            pos_bucle = pos_inicio_fila
            pos_fin_fila = contenido_completo.IndexOf("\row", pos_inicio_fila + 1)
            ' Each pass turns one repeated row block into apply-templates plus an appended
            ' template, then looks for the next "#" marker after that block.
            Do While pos_inicio_codigo > 0 And pos_fin_codigo > 0
                palabra = contenido_completo.Substring(pos_inicio_codigo + 1, pos_tipo_fila - pos_inicio_codigo - 1)
                ' Walks "\row" positions forward until a row end lies past the closing marker.
                ' pos_bucle keeps the last "\row" that ends before the opening marker, and the
                ' block then starts from that position.
                Do While True
                    If (pos_fin_fila > pos_fin_codigo) Then
                        pos_inicio_fila = pos_bucle
                        Exit Do
                    End If
                    If (pos_fin_fila < pos_inicio_codigo And pos_inicio_fila < pos_inicio_codigo) Then
                        pos_bucle = pos_fin_fila
                    End If
                    pos_inicio_fila = pos_fin_fila
                    pos_fin_fila = contenido_completo.IndexOf("\row", pos_inicio_fila + 1)
                Loop
                ' The block starts six characters after the preceding "\row", to skip that row's
                ' ending, and runs through the "\row" after the closing marker. This exact text is
                ' what gets replaced below.
                fila_a_repetir = contenido_completo.Substring(pos_inicio_fila + 6, pos_fin_fila - pos_inicio_fila)
                ' The template body is the row text with the markers cut out. It is made of the
                ' text before "#name!", the content between the two markers, and the rest after
                ' the closing "!" through the closing "\row" and two characters beyond it.
                rtf_salida = contenido_completo.Substring(pos_inicio_fila + 6, pos_inicio_codigo - pos_inicio_fila - 6)
                rtf_salida = rtf_salida + contenido_completo.Substring(pos_tipo_fila + 1, pos_fin_codigo - pos_tipo_fila - 1)
                rtf_salida = rtf_salida + contenido_completo.Substring(pos_fin_tipo_fila + 1, pos_fin_fila - pos_fin_tipo_fila + 5)
                ucode = "]]><xsl:apply-templates select=""" & palabra & """/>"
                ucode = ucode + "<![CDATA["
                ' Replace substitutes every identical copy of the block, not just the first one.
                contenido_completo = Replace(contenido_completo, _
                                                fila_a_repetir, ucode)

                Dim fila2 As String
                fila2 = "]]></xsl:template><xsl:template match=""" + palabra + """>"
                fila2 = fila2 + "<![CDATA["
                ' Templates are appended after the informe template, so each closes the CDATA and
                ' template before it. final later closes the last one.
                contenido_completo = contenido_completo + fila2 + rtf_salida
                ' Searching from just past the block's start skips the markers just removed and
                ' finds the next repeated block.
                pos_inicio_codigo = contenido_completo.IndexOf("#", pos_inicio_fila + 1)
                If pos_inicio_codigo > 0 Then
                    pos_tipo_fila = contenido_completo.IndexOf("!", pos_inicio_codigo)
                    palabra = Trim(contenido_completo.Substring(pos_inicio_codigo + 1, pos_tipo_fila - pos_inicio_codigo - 1))
                    pos_fin_codigo = contenido_completo.IndexOf("#" + palabra, pos_inicio_codigo + 1)
                    pos_fin_tipo_fila = contenido_completo.IndexOf("!", pos_fin_codigo + 1)
                    pos_inicio_fila = contenido_completo.IndexOf("\row", pos_inicio_fila)
                    pos_fin_fila = contenido_completo.IndexOf("\row", pos_inicio_fila + 1)
                End If
            Loop
        End If
        ' Nested blocks are handled after every "#" block has been converted and appended, so
        ' segundo_nivel also sees text inside the appended templates.
        contenido_completo = segundo_nivel(contenido_completo)
        'Las cadenas con ,
        pos_coma = contenido_completo.IndexOf("|", 0)
        If (pos_coma <> -1) Then
            pos_fin_coma = contenido_completo.IndexOf("!", pos_coma + 1)
            ' Replace removes every copy of "|name!" at once, so the next search from pos_coma + 1
            ' finds a different list marker. The loop ends when no "|" remains.
            Do While pos_coma < contenido_completo.Length
                palabra = contenido_completo.Substring(pos_coma + 1, pos_fin_coma - pos_coma - 1)
                contenido_completo = reemplazar_coma(contenido_completo, palabra)

                pos_coma = contenido_completo.IndexOf("|", pos_coma + 1)
                pos_fin_coma = contenido_completo.IndexOf("!", pos_coma + 1)
                If (pos_coma = -1) Then Exit Do
            Loop
        End If

        'Las cadenas con @
        pos_arroba = contenido_completo.IndexOf("@", 0)
        If (pos_arroba <> -1) Then
            Do While pos_arroba < contenido_completo.Length

                pos_fin_arroba = contenido_completo.IndexOf("!", pos_arroba)
                ' The slice includes the "@", and Substring(1) drops it, leaving just the name.
                palabra = contenido_completo.Substring(pos_arroba, pos_fin_arroba - pos_arroba)
                palabra = palabra.Substring(1)
                contenido_completo = reemplazar(contenido_completo, palabra)

                pos_arroba = contenido_completo.IndexOf("@", pos_arroba + 1)
                pos_fin_arroba = contenido_completo.IndexOf("!", pos_arroba + 1)
                If pos_arroba = -1 Then Exit Do
            Loop
        End If

        'Las cadenas con $
        pos_coma = contenido_completo.IndexOf("$", 0)
        If (pos_coma <> -1) Then
            pos_fin_coma = contenido_completo.IndexOf("!", pos_coma + 1)
            Do While pos_coma < contenido_completo.Length

                palabra = contenido_completo.Substring(pos_coma + 1, pos_fin_coma - pos_coma - 1)

                contenido_completo = reemplazar_if(contenido_completo, palabra)
                pos_coma = contenido_completo.IndexOf("$", pos_coma + 1)
                pos_fin_coma = contenido_completo.IndexOf("!", pos_coma + 1)
                If (pos_coma = -1) Then Exit Do
            Loop
        End If
        ' The template's own "{\rtf1" is removed because cabecera emits it through xsl:text;
        ' otherwise the output would start the RTF group twice.
        contenido_completo = Replace(contenido_completo, "{\rtf1", "")

        ' The stylesheet is the header, then the converted template inside the informe template's
        ' CDATA, then final's closing tags.
        rtf_salida = cabecera() & contenido_completo & final()
        rtf_leido.Close()
        archivo_salida = directorioPrincipal & "\documentacion\" & dir & "\" & nombre_xslt & ".xslt"
        ar = New System.IO.StreamWriter(archivo_salida, False, System.Text.Encoding.UTF8)
        ar.WriteLine(rtf_salida)
        ar.Close()

    End Sub
    ''' <summary>
    ''' Starts the stylesheet. The output method is text, and the root template writes "{\rtf1" and
    ''' hands off to the informe template, whose CDATA section is left open for the RTF body.
    ''' </summary>
    Function cabecera() As String
        Dim codigo As String
        codigo = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        codigo += "<xsl:stylesheet version=""1.0"" xmlns:xsl=""http://www.w3.org/1999/XSL/Transform"">"
        codigo += "<xsl:output method=""text""/>"
        codigo += "<xsl:template match=""/"">"
        codigo += "<xsl:text>{\rtf1</xsl:text>"
        codigo += "<xsl:apply-templates select=""informe""/>"
        codigo += "</xsl:template>"
        codigo += "<xsl:template match=""informe"">"
        codigo += " <![CDATA["
        Return codigo
    End Function
    Function reemplazar(ByVal rtf As String, ByVal valor As String) As String
        Dim codigo As String
        codigo = "]]><xsl:value-of select=""" + valor + """/>"
        codigo = codigo + "<![CDATA["
        rtf = Replace(rtf, "@" + valor + "!", codigo)

        Return rtf
    End Function
    ''' <summary>
    ''' Swaps "|valor!" for a loop over every valor node, joined as a Spanish list. With three nodes
    ''' A, B, C, position 1 gets ", ", position 2 (last()-1) gets " y ", and position 3 gets
    ''' nothing, giving "A, B y C"; two nodes give "A y B".
    ''' </summary>
    Function reemplazar_coma(ByVal rtf As String, ByVal valor As String) As String
        Dim codigo As String
        codigo = "]]><xsl:for-each select=""" + valor + """><xsl:value-of select="".""/>"
        codigo = codigo + "<xsl:if test=""position()!=last()-1""><xsl:if test=""position()!=last()""><xsl:text>, </xsl:text></xsl:if></xsl:if>" + _
            "<xsl:if test=""position()=last()-1""><xsl:text> y </xsl:text></xsl:if>"
        codigo = codigo + "</xsl:for-each>"


        codigo = codigo + "<![CDATA["
        rtf = Replace(rtf, "|" + valor + "!", codigo)

        Return rtf
    End Function
    ''' <summary>
    ''' Swaps "$valor!" for an "X" that is written only when valor's value attribute equals '1'.
    ''' </summary>
    Function reemplazar_if(ByVal rtf As String, ByVal valor As String) As String
        Dim codigo As String
        codigo = "]]><xsl:if test=""" + valor + "/@value='1'""><xsl:text>X</xsl:text></xsl:if>"
        codigo = codigo + "<![CDATA["
        rtf = Replace(rtf, "$" + valor + "!", codigo)

        Return rtf
    End Function
    ''' <summary>
    ''' Closes the last open CDATA and template, then the stylesheet. It must follow every appended
    ''' template.
    ''' </summary>
    Function final() As String
        Dim codigo As String
        codigo = "]]></xsl:template>"
        codigo = codigo + "</xsl:stylesheet>"
        Return codigo
    End Function
    ''' <summary>
    ''' Handles nested repeated rows marked "+name~" ... "+name~", in the same way gen_xslt handles
    ''' "#" blocks. Each block is replaced by apply-templates for name, and a template holding the
    ''' row text is appended at the end. A "+" at position 0 or without a "~" leaves the text
    ''' unchanged.
    ''' </summary>
    Function segundo_nivel(ByVal codigo As String) As String
        Dim pos_inicio_codigo, pos_fin_codigo, pos_inicio_fila, pos_fin_fila, pos_arg As Integer
        Dim pos_tabla_abierta, pos_tabla1 As Integer
        Dim ucode As String
        Dim palabra As String
        Dim fila1 As String
        Dim fila2 As String
        pos_inicio_codigo = codigo.IndexOf("+", 0)
        pos_arg = codigo.IndexOf("~", 0)
        If pos_inicio_codigo > 0 And pos_arg > 0 Then
            palabra = codigo.Substring(pos_inicio_codigo + 1, pos_arg - pos_inicio_codigo - 1)
            ' pos_tabla_abierta is the "~" after the closing marker; text after it up to the
            ' closing row becomes the template's tail.
            pos_fin_codigo = codigo.IndexOf("+" + palabra, pos_inicio_codigo + 1)
            pos_tabla_abierta = codigo.IndexOf("~", pos_arg + 1)
            pos_inicio_fila = codigo.IndexOf("\row", 0)
            pos_fin_fila = codigo.IndexOf("\row", pos_inicio_fila + 1)
        End If
        Do While pos_inicio_codigo > 0 And pos_fin_codigo > 0
            palabra = codigo.Substring(pos_inicio_codigo + 1, pos_arg - pos_inicio_codigo - 1)
            mostrar_mensaje(palabra, MsgBoxStyle.Exclamation)
            ' Unlike gen_xslt, this walk advances first and then records pos_tabla1 as the last
            ' "\row" ending before the opening marker. That position becomes the start of the
            ' block once a row end passes the closing marker.
            Do While True
                If (pos_fin_fila > pos_fin_codigo) Then
                    pos_inicio_fila = pos_tabla1
                    Exit Do
                End If
                pos_inicio_fila = pos_fin_fila
                pos_fin_fila = codigo.IndexOf("\row", pos_inicio_fila + 1)
                If (pos_fin_fila < pos_inicio_codigo And pos_inicio_fila < pos_inicio_codigo) Then
                    pos_tabla1 = pos_fin_fila
                End If
            Loop
            ' The block and the template body use the same six-character offset and five-character
            ' tail as in gen_xslt, so both methods expect templates with the same row layout.
            fila1 = codigo.Substring(pos_inicio_fila + 6, pos_fin_fila - pos_inicio_fila)
            fila2 = codigo.Substring(pos_inicio_fila + 6, pos_inicio_codigo - pos_inicio_fila - 6)
            fila2 = fila2 + codigo.Substring(pos_arg + 1, pos_fin_codigo - pos_arg - 1)
            fila2 = fila2 + codigo.Substring(pos_tabla_abierta + 1, pos_fin_fila - pos_tabla_abierta + 5)
            ucode = "]]><xsl:apply-templates select=""" & palabra & """/>"
            ucode = ucode + "<![CDATA["
            codigo = Replace(codigo, _
                                        fila1, ucode)
            Dim fila4 As String

            fila4 = "]]></xsl:template><xsl:template match=""" + palabra + """>"
            fila4 = fila4 + "<![CDATA["
            codigo = codigo + fila4 + fila2
            ' The next search starts after the closing marker of the block just handled.
            pos_inicio_codigo = codigo.IndexOf("+", pos_fin_codigo + 1)
            If pos_inicio_codigo > 0 Then
                pos_arg = codigo.IndexOf("~", pos_inicio_codigo)
                palabra = codigo.Substring(pos_inicio_codigo + 1, pos_arg - pos_inicio_codigo - 1)
                pos_fin_codigo = codigo.IndexOf("+" + palabra, pos_inicio_codigo + 1)

                pos_tabla_abierta = codigo.IndexOf("~", pos_arg + 1)

                pos_inicio_fila = codigo.IndexOf("\row", pos_inicio_fila + 1)
                pos_fin_fila = codigo.IndexOf("\row", pos_inicio_fila + 1)
            End If


        Loop
        Return codigo
    End Function
    ''' <summary>
    ''' Fills listas_ficha from CA_valores_ficha. id_lista picks the group, and each database row
    ''' adds one item to each list of that group, in the order the query returns the rows. Items are
    ''' appended, so the lists must be empty beforehand or calling again will duplicate them.
    ''' </summary>
    Private Sub carga_valores()
        Dim i As Integer
        Dim valores As DataSet

        acceso_bd.conexion = oConn_P
        valores = acceso_bd.ejecuta_consulta("select * from CA_valores_ficha", error_txt)
        For i = 0 To valores.Tables(0).Rows.Count - 1
            Dim lista As Integer
            ' id_lista is used directly as an array index, so it must be within listas_ficha's
            ' bounds.
            lista = valores.Tables(0).Rows(i).Item("id_lista")
            listas_ficha(lista).lista1.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista1")))
            listas_ficha(lista).lista2.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista2")))
            listas_ficha(lista).lista3.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista3")))
            listas_ficha(lista).lista_id_cerr1.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista_id1")))
            ' Only group 5 reads the extra columns lista4 to lista10 and lista_id2, matching what
            ' graba_datos writes for it.
            If lista = 5 Then
                listas_ficha(lista).lista4.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista4")))
                listas_ficha(lista).lista5.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista5")))
                listas_ficha(lista).lista6.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista6")))
                listas_ficha(lista).lista7.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista7")))
                listas_ficha(lista).lista8.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista8")))
                listas_ficha(lista).lista9.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista9")))
                listas_ficha(lista).lista10.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista10")))
                listas_ficha(lista).lista_id_cerr2.Items.Add(FixNull(valores.Tables(0).Rows(i).Item("lista_id2")))
            End If

        Next
    End Sub
    ''' <summary>
    ''' Doubles each double quote because the inserts in graba_datos wrap values in double quotes;
    ''' e.g. 12"x becomes 12""x.
    ''' </summary>
    Private Function texto_sql(ByVal valor As String) As String
        Return Replace(valor, """", """""")
    End Function
    ''' <summary>
    ''' Saves the whole form. The text control goes to a file, the other controls go to the
    ''' "&lt;form name&gt;_controis" table, and all list rows go to CA_valores_ficha. It then
    ''' regenerates the report and clears Modificado.
    ''' </summary>
    Private Sub graba_datos()
        Dim i, j As Integer
        Dim nombre_f As String, sup_c As String, masa_f As String, dba_c As String, _
          sup_v As String, espesor As String, dba_v As String
        Dim consultas() As String

        Dim codigo As String

        Dim nombre As String, masa As String, dba As String
        Dim id_cerr1 As String, id_cerr2 As String

        'Grabo los TextControl
        Dim controles(0) As TextControl_01
        controles(0) = TextControl_011
        ' The text control is saved under ruta_proyecto\07 BD\Textos, in a file named after the
        ' form.
        funciones.funciones.Gardar_TextControis(controles, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        'graba el resto de controles del formulario
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        acceso_bd.conexion = oConn_P

        ' The batch always starts with a full delete, so the table ends up holding exactly the
        ' rows now in the lists.
        ReDim Preserve consultas(0)
        consultas(0) = "delete from CA_valores_ficha"
        For i = 0 To listas_ficha.Length - 1
            For j = 0 To listas_ficha(i).lista1.Items().Count - 1
                ' Grows the array by one slot for each row. For example, groups with 3 and 2 rows
                ' give the delete plus 5 inserts, 6 statements in all.
                ReDim Preserve consultas(consultas.Length)
                nombre = listas_ficha(i).lista1.Items(j).ToString
                masa = listas_ficha(i).lista2.Items(j).ToString
                dba = listas_ficha(i).lista3.Items(j).ToString
                id_cerr1 = listas_ficha(i).lista_id_cerr1.Items(j).ToString()
                ' Group 5 stores lista4 to lista10 and lista_id_cerr2 in the columns with the same
                ' names. Other groups write empty strings there, so every insert has all thirteen
                ' values.
                If i = 5 Then
                    nombre_f = listas_ficha(i).lista4.Items(j).ToString
                    sup_c = listas_ficha(i).lista5.Items(j).ToString
                    masa_f = listas_ficha(i).lista6.Items(j).ToString
                    dba_c = listas_ficha(i).lista7.Items(j).ToString
                    sup_v = listas_ficha(i).lista8.Items(j).ToString
                    espesor = listas_ficha(i).lista9.Items(j).ToString
                    dba_v = listas_ficha(i).lista10.Items(j).ToString
                    id_cerr2 = listas_ficha(i).lista_id_cerr2.Items(j).ToString()
                Else
                    nombre_f = ""
                    sup_c = ""
                    masa_f = ""
                    dba_c = ""
                    sup_v = ""
                    espesor = ""
                    dba_v = ""
                    id_cerr2 = ""

                End If
                ' The list group index is written unquoted as id_lista, and every text value goes
                ' through texto_sql before being quoted.
                codigo = "Insert into CA_valores_ficha (id_lista,lista1,lista2,lista3,lista4,lista5,lista6,lista7,lista8,lista9,lista10,lista_id1,lista_id2) values (" + i.ToString() _
                        + ",""" + texto_sql(nombre) + """,""" + texto_sql(masa) + """,""" + texto_sql(dba) + """,""" + texto_sql(nombre_f) + """,""" + texto_sql(sup_c) + """,""" + texto_sql(masa_f) + """,""" + texto_sql(dba_c) + """,""" + texto_sql(sup_v) _
                        + """,""" + texto_sql(espesor) + """,""" + texto_sql(dba_v) + """,""" + texto_sql(id_cerr1) + """,""" + texto_sql(id_cerr2) + """)"
                consultas(consultas.Length - 1) = codigo
            Next
        Next
        acceso_bd.ejecuta_multiples_actualizaciones(consultas)
        ' The report is rebuilt only after the batch has been sent.
        generar_rtf()
        ' Clearing the flag stops the closing handler from saving again.
        Modificado = False
    End Sub
    ''' <summary>
    ''' Save button: saves the data and records state 1.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_grabar_datos.Click
        graba_datos()
        grabar_estado()
    End Sub
    ''' <summary>
    ''' Regenerates the report and opens it in the viewer as a child of the same MDI parent, placed
    ''' at this form's position. The viewer is kept in form_visualizador.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        generar_rtf()
        Dim vis_form As New VisualizadorRTF.visualizadorRTF

        vis_form.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & extension
        vis_form.MdiParent = Me.ParentForm

        vis_form.Left = Me.Left
        vis_form.Top = Me.Top
        form_visualizador = vis_form

        vis_form.Show()
    End Sub


    ''' <summary>
    ''' Records state 1 for this form's Id_Form in the current language, then raises evento_estado
    ''' so listeners can refresh.
    ''' </summary>
    Private Sub grabar_estado()
        Dim id_elemento As String

        id_elemento = Id_Form
        funciones.funciones.grabar_estado(id_elemento, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Same as grabar_estado but records state 2, used by the finish button.
    ''' </summary>
    Private Sub grabar_estado_finalizar()

        Dim id_elemento As String

        id_elemento = Id_Form
        funciones.funciones.grabar_estado(id_elemento, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Finish button: saves the data, then records state 2 instead of 1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        graba_datos()
        grabar_estado_finalizar()
    End Sub
    ''' <summary>
    ''' Closing with unsaved changes saves them and marks the sheet in progress.
    ''' </summary>
    Private Sub frm_ficha_acustica_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' When nothing has changed, closing skips both saving and the state update.
        If modificado Then
            graba_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Recargar_formularios
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        ' panel_actual is 1-based against valores_texto, so panel 1 shows entry 0; at 0 the label
        ' is left as it is.
        valores_progressbar()
        If panel_actual > 0 Then
            Label7.Text = valores_texto(panel_actual - 1)
        End If
    End Sub
    ''' <summary>
    ''' Assisted mode: hides the free-text panel, brings Panel1 to Panel3 back through Poner_Panel
    ''' (each paired with the panel before it) and shows the progress bar. Only the checking event
    ''' marks the sheet modified.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Radio_01_asistencia.Checked = True Then
            TPanel.ocultar_des()
            TPanel.Visible = False
            Poner_Panel(Panel1, Panel0)
            Poner_Panel(Panel2, Panel1)
            Poner_Panel(Panel3, Panel2)
            progressCaracteristicas.Visible = True
            Modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Text mode: removes Panel3, Panel2 and Panel1 in that order, clears the panel label, hides
    ''' the progress bar and shows the free-text panel.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked = True Then
            Quitar_Panel(Panel3)
            Quitar_Panel(Panel2)
            Quitar_Panel(Panel1)
            Label7.Text = ""
            progressCaracteristicas.Visible = False

            TPanel.mostrar_des()
            TPanel.Visible = True
        End If
        ' Runs whether the radio was checked or unchecked, so switching modes in either direction
        ' marks the sheet modified.
        Modificado = True
    End Sub
    ''' <summary>
    ''' Any edit in the text control marks the sheet for saving on close.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        Modificado = True
    End Sub
End Class
