' Turns the form's radio buttons and checkboxes into a small XML report, renders it to RTF through
' an XSLT stylesheet, and opens the result in a viewer. A click runs generar_rtf, which looks up
' the base file name and folder, then calls montar_xml to write the XML, then genera_rtf to
' transform it. The file paths all come from the shared fields ruta_proyecto, directorio and
' fichero, so those must be set first. gen_xslt and its helpers build a stylesheet from an RTF
' template by replacing marker sequences in the text with XSLT instructions.
Imports OleDb


Partial Public Class frm_contaminacion_acus_regulacion
    Inherits formulario_resx.form_resx
    Friend fichero As String
    Friend directorio As String
    ''' <summary>
    ''' Connection passed to the shared lookups that return the template's file name and folder for
    ''' this form and language.
    ''' </summary>
    Public oConn_CAT As OleDbConnection
    Private paneles(4) As Panel
    Private panel_actual As Integer
    ''' <summary>
    ''' Prefix joined directly to directorio in every path, so it must already end with a separator.
    ''' </summary>
    Public ruta_proyecto As String
    Private funciones As New funciones.funciones

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        generar_rtf()
    End Sub
    Private Sub generar_rtf()
        ' These two lookups must run before montar_xml and genera_rtf, because both build their
        ' paths from fichero and directorio.
        fichero = Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_CAT, "documentos")
        directorio = Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_CAT, "documentos")
        montar_xml()
        genera_rtf()
        Dim ver As New VisualizadorRTF.visualizadorRTF
        ' This is the same path genera_rtf writes, so the viewer opens the freshly generated file.
        ver.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"

        ver.MdiParent = Me.ParentForm
        ver.Left = Me.Left
        ver.Top = Me.Top
        ver.Show()
    End Sub

    Private Sub montar_xml()
        Dim resultado1 As String, resultado2 As String, resultado3 As String, resultado4 As String, _
               resultado5 As String, resultado6 As String, resultado7 As String, resultado8 As String
        ' Overwrites any earlier XML (append is False) and writes it as UTF-8. On Windows the "\"
        ' separator names the same file that genera_rtf later loads.
        Dim sw As New System.IO.StreamWriter(ruta_proyecto & directorio & "\" & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim texto As String
        texto = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        texto &= "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        Dim resultado_A1 As String, resultado_A2 As String, resultado_A3 As String, resultado_A4 As String
        ' A Nothing third argument makes poner_valor return "1" or "0". The second argument's
        ' prior value is discarded, so passing the unassigned variable is harmless.
        resultado_A1 = poner_valor(Me.rbtn_1.Checked, resultado_A1, Nothing)
        resultado_A2 = poner_valor(Me.rbtn_2.Checked, resultado_A2, Nothing)
        resultado_A3 = poner_valor(Me.rbtn_3.Checked, resultado_A3, Nothing)
        resultado_A4 = poner_valor(Me.rbtn_4.Checked, resultado_A4, Nothing)

        ' Any non-Nothing third argument selects "CUMPLE"/"NO CUMPLE" (in Galician "CUMPRE"/"NON CUMPRE"); its own text is never used.
        resultado1 = poner_valor(Me.CheckBox1.Checked, resultado1, "CUMPLE")
        resultado2 = poner_valor(Me.CheckBox2.Checked, resultado2, "CUMPLE")
        resultado3 = poner_valor(Me.CheckBox3.Checked, resultado3, "CUMPLE")
        ' CheckBox6 feeds opcion_d and CheckBox4 feeds opcion_f; the remaining checkboxes map in
        ' numeric order.
        resultado4 = poner_valor(Me.CheckBox6.Checked, resultado4, "CUMPLE")
        resultado5 = poner_valor(Me.CheckBox5.Checked, resultado5, "CUMPLE")
        resultado6 = poner_valor(Me.CheckBox4.Checked, resultado6, "CUMPLE")
        resultado7 = poner_valor(Me.CheckBox7.Checked, resultado7, "CUMPLE")
        resultado8 = poner_valor(Me.CheckBox8.Checked, resultado8, "CUMPLE")

        ' The zone state goes in a value attribute, because the template's $ markers become tests
        ' of the form name/@value='1'.
        texto &= "<zona1 value='" & resultado_A1 & "'>" & "</zona1>"
        texto &= "<zona2 value='" & resultado_A2 & "'>" & "</zona2>"
        texto &= "<zona3 value='" & resultado_A3 & "'>" & "</zona3>"
        texto &= "<zona4 value='" & resultado_A4 & "'>" & "</zona4>"

        texto &= "<opcion_a >" & resultado1 & "</opcion_a>"
        texto &= "<opcion_b >" & resultado2 & "</opcion_b>"
        texto &= "<opcion_c >" & resultado3 & "</opcion_c>"
        texto &= "<opcion_d >" & resultado4 & "</opcion_d>"
        texto &= "<opcion_e >" & resultado5 & "</opcion_e>"
        texto &= "<opcion_f >" & resultado6 & "</opcion_f>"
        texto &= "<opcion_g >" & resultado7 & "</opcion_g>"
        texto &= "<opcion_h >" & resultado8 & "</opcion_h>"

        ' The whole accumulated text, XML declaration included, goes through the shared accent
        ' conversion. The closing tag is written afterwards.
        texto = Global.funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto)

        sw.WriteLine(texto)
        sw.WriteLine("</informe>")
        sw.Close()
    End Sub
    ''' <summary>
    ''' Returns a fresh string and ignores the incoming valor. Example: chequeado True with
    ''' resultado Nothing gives "1"; chequeado False with any non-Nothing resultado gives the
    ''' language's fail text.
    ''' </summary>
    Private Function poner_valor(ByVal chequeado As Boolean, ByVal valor As String, ByVal resultado As String) As String
        If resultado Is Nothing Then
            If chequeado Then
                valor = CStr(1)
            Else
                valor = CStr(0)
            End If
        Else
            If chequeado Then
                valor = If(idiomaToInt() = Idiomas.IdiomasUtilidades.Idiomas.galego, "CUMPRE", "CUMPLE")
            Else
                valor = If(idiomaToInt() = Idiomas.IdiomasUtilidades.Idiomas.galego, "NON CUMPRE", "NO CUMPLE")
            End If
        End If
        Return valor
    End Function

    Private Sub genera_rtf()
        ' Hands the template name, folder and base name to the shared helper. The .xslt loaded
        ' below is read from ruta_proyecto & directorio.
        funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, "")

        Dim directorio_actual As String = System.IO.Directory.GetCurrentDirectory().ToString
        Dim escritor As System.Xml.XmlTextWriter
        Dim xml As New System.Xml.XmlDocument
        directorio_actual = System.IO.Directory.GetCurrentDirectory().ToString
        Dim xslt As System.Xml.Xsl.XslTransform
        Try
            ' With no resolver, loading fetches no external resources. The xml-stylesheet line
            ' stays only a processing instruction.
            xml.XmlResolver = Nothing
            xml.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            ' A load failure shows the message and returns before any _gen.rtf is written.
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        xslt = New System.Xml.Xsl.XslTransform

        ' The writer is created before the Try so the Finally closes it even when Load or
        ' Transform throws. Encoding.Default writes the output in the system ANSI code page.
        escritor = New System.Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        Try
            xslt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xslt.Transform(xml, Nothing, escritor, Nothing)
        Finally
            escritor.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads an RTF template from the current directory's documentacion subfolder. Markers are
    ''' handled in a fixed order: # blocks, then + blocks via segundo_nivel, then |, @ and $. The
    ''' text is wrapped between cabecera and final and saved beside the template as
    ''' nombre_xslt.xslt.
    ''' </summary>
    Private Sub gen_xslt(ByVal rtf As String, ByVal dir As String, ByVal nombre_xslt As String)
        Dim directorio_actual As String = System.IO.Directory.GetCurrentDirectory().ToString
        Dim sw As System.IO.StreamWriter
        Dim sr As System.IO.StreamReader
        Dim cadena As String
        Dim primer_margen As Integer


        Try
            sr = New System.IO.StreamReader(directorio_actual & "\documentacion\" & dir & "\" & rtf, System.Text.Encoding.Default)
        Catch ex As Exception
            ' If the template cannot be opened, message 41 is shown and no stylesheet is written.
            mostrar_mensaje(41, True, MsgBoxStyle.Exclamation, "")
            Exit Sub
        End Try

        cadena = sr.ReadToEnd

        'evaluar simbolo #
        Dim pos_coma As Integer, pos_exclamacion As Integer
        ' A block opens with "#tag!" and closes with a later "#tag" followed by "!". The > 0 test
        ' ignores a marker at index 0.
        pos_coma = cadena.IndexOf("#", 0)
        If pos_coma > 0 Then
            pos_exclamacion = cadena.IndexOf("!", pos_coma)
            Dim comienzo_tag As String = cadena.Substring(pos_coma + 1, pos_exclamacion - pos_coma - 1)
            Dim cuerpo_tag, cuerpo_tabla As String
            Dim pos_coma_cierre As Integer
            Dim pos_exclamacion_cierre As Integer
            pos_coma_cierre = cadena.IndexOf("#" & comienzo_tag, pos_coma + 1)
            pos_exclamacion_cierre = cadena.IndexOf("!", pos_coma_cierre + 1)
            Dim primer_salto_tabla, segundo_salto_tabla As Integer
            ' "\row" ends an RTF table row; primer_margen keeps the last row end found before the
            ' opening marker.
            primer_salto_tabla = cadena.IndexOf("\row", 0)
            primer_margen = primer_salto_tabla
            segundo_salto_tabla = cadena.IndexOf("\row", primer_salto_tabla + 1)

            While pos_coma > 0 And pos_coma_cierre > 0
                comienzo_tag = cadena.Substring(pos_coma + 1, pos_exclamacion - pos_coma - 1)
                ' Walks row ends forward until the second one passes the closing marker, then
                ' restarts the cut at primer_margen. The cut therefore covers every row from the
                ' one holding the opening marker to the one holding the closing marker.
                While True
                    If segundo_salto_tabla > pos_coma_cierre Then
                        primer_salto_tabla = primer_margen
                        Exit While
                    Else
                        If segundo_salto_tabla < pos_coma And primer_salto_tabla < pos_coma Then
                            primer_margen = segundo_salto_tabla
                        End If
                        primer_salto_tabla = segundo_salto_tabla
                        segundo_salto_tabla = cadena.IndexOf("\row", primer_salto_tabla + 1)
                    End If
                End While

                ' The start of +6 skips "\row" and the two characters after it; the length ends
                ' the slice six characters past segundo_salto_tabla. Example: primer 100 and
                ' segundo 180 cover characters 106 to 185.
                cuerpo_tabla = cadena.Substring(primer_salto_tabla + 6, segundo_salto_tabla - primer_salto_tabla)
                cuerpo_tag = cadena.Substring(primer_salto_tabla + 6, pos_coma - primer_salto_tabla - 6)
                ' The template body is the row text around the markers with both markers removed:
                ' text before "#tag!", text between the markers, and text after the closing "!".
                cuerpo_tag = cuerpo_tag + cadena.Substring(pos_exclamacion + 1, pos_coma_cierre - pos_exclamacion - 1)
                cuerpo_tag = cuerpo_tag + cadena.Substring(pos_exclamacion_cierre + 1, segundo_salto_tabla - pos_exclamacion_cierre + 5)
                Dim abertura_for As String = "]]><xsl:apply-templates select=""" & comienzo_tag & """/>"
                abertura_for &= "<![CDATA["
                ' Replace swaps every occurrence of the cut rows for an apply-templates call,
                ' closing and reopening CDATA around it.
                cadena = Replace(cadena, cuerpo_tabla, abertura_for)
                'cerrar el apply templates
                Dim cierre_for As String = "]]></xsl:template><xsl:template match=""" & comienzo_tag & """>"
                cierre_for &= "<![CDATA["
                ' Appends a new template matching the tag at the end of the text. The template
                ' still open before it is closed by the "]]></xsl:template>" prefix.
                cadena += cierre_for & cuerpo_tag

                ' The next search starts after the previous row start, past the text just
                ' replaced.
                pos_coma = cadena.IndexOf("#", primer_salto_tabla + 1)
                If pos_coma > 0 Then
                    pos_exclamacion = cadena.IndexOf("!", pos_coma)
                    comienzo_tag = Trim(cadena.Substring(pos_coma + 1, pos_exclamacion - pos_coma - 1))
                    pos_coma_cierre = cadena.IndexOf("#" & comienzo_tag, pos_coma + 1)
                    pos_exclamacion_cierre = cadena.IndexOf("!", pos_coma_cierre + 1)
                    primer_salto_tabla = cadena.IndexOf("\row", primer_salto_tabla)
                    segundo_salto_tabla = cadena.IndexOf("\row", primer_salto_tabla + 1)
                End If
            End While
        End If

        cadena = segundo_nivel(cadena)

        'compruebo el uso de comas
        Dim inicio As Integer = cadena.IndexOf("|", 0)
        If inicio <> -1 Then
            Dim fin As Integer = cadena.IndexOf("!", inicio + 1)
            While inicio < cadena.Length
                Dim valor As String = cadena.Substring(inicio + 1, fin - inicio - 1)
                cadena = reemplazar_coma(cadena, valor)
                ' Replace removed the marker just handled, so searching from inicio + 1 finds the
                ' next one.
                inicio = cadena.IndexOf("|", inicio + 1)
                fin = cadena.IndexOf("!", inicio + 1)
                If inicio = -1 Then
                    Exit While
                End If
            End While
        End If

        'compruebo el uso de arrobas
        Dim arroba As Integer = cadena.IndexOf("@", 0)
        Dim fin_arroba As Integer
        If arroba <> -1 Then
            While arroba < cadena.Length
                fin_arroba = cadena.IndexOf("!", arroba)
                Dim valor As String = cadena.Substring(arroba, fin_arroba - arroba)
                ' Drops the leading "@" so that only the select expression is left.
                valor = valor.Substring(1)
                cadena = reemplazar(cadena, valor)
                arroba = cadena.IndexOf("@", arroba + 1)
                fin_arroba = cadena.IndexOf("!", arroba + 1)
                If arroba = -1 Then
                    Exit While
                End If
            End While

        End If

        'compruebo el uso de dollar
        Dim dollar As Integer = cadena.IndexOf("$", 0)
        If dollar <> -1 Then
            Dim fin_coma As Integer = cadena.IndexOf("!", dollar + 1)
            While dollar < cadena.Length
                Dim valor As String = cadena.Substring(dollar + 1, fin_coma - dollar - 1)
                cadena = reemplazar_if(cadena, valor)
                dollar = cadena.IndexOf("$", dollar + 1)
                fin_coma = cadena.IndexOf("!", dollar + 1)
                If dollar = -1 Then
                    Exit While
                End If
            End While

        End If

        ' Every "{\rtf1" is removed because cabecera emits it as literal xsl:text.
        cadena = Replace(cadena, "{\rtf1", "")
        Dim rtf_buena As String

        rtf_buena = cabecera() & cadena & final()
        sr.Close()
        ' Written as UTF-8 under the current directory, not under ruta_proyecto.
        sw = New System.IO.StreamWriter(directorio_actual & "\documentacion\" & dir & "\" & nombre_xslt & ".xslt", False, System.Text.Encoding.UTF8)
        sw.WriteLine(rtf_buena)
        sw.Close()
    End Sub
    ''' <summary>
    ''' The root template outputs "{\rtf1" and applies templates to informe. That template's body
    ''' starts an open CDATA section, and the RTF text plus later replacements continue it.
    ''' </summary>
    Public Function cabecera() As String
        Dim cadena As String = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        cadena &= "<xsl:stylesheet version=""1.0"" xmlns:xsl=""http://www.w3.org/1999/XSL/Transform"">"
        cadena &= "<xsl:output method=""text""/>"
        cadena &= "<xsl:template match=""/"">"

        cadena &= "<xsl:text>{\rtf1</xsl:text>"
        cadena &= "<xsl:apply-templates select=""informe""/>"

        cadena &= "</xsl:template>"
        cadena &= "<xsl:template match=""informe"">"
        cadena &= " <![CDATA["

        Return cadena
    End Function

    Public Function reemplazar(ByVal rtf As String, ByVal valor As String) As String
        Dim abertura As String = "]]><xsl:value-of select=""" & valor & """/>"
        abertura &= "<![CDATA["
        ' Only the exact "@valor!" form is replaced, and every occurrence of it at once.
        rtf = Replace(rtf, "@" & valor & "!", abertura)
        Return rtf
    End Function
    Public Function reemplazar_coma(ByVal rtf As String, ByVal valor As String) As String
        Dim abertura As String = "]]><xsl:for-each select=""" & valor & """><xsl:value-of select="".""/>"
        abertura &= "<xsl:if test=""position()!=last()-1""><xsl:if test=""position()!=last()""><xsl:text>, </xsl:text></xsl:if></xsl:if><xsl:if test=""position()=last()-1""><xsl:text> y </xsl:text></xsl:if>"

        abertura &= "</xsl:for-each>"
        abertura &= "<![CDATA["
        rtf = Replace(rtf, "|" & valor & "!", abertura)
        Return rtf
    End Function
    Public Function reemplazar_if(ByVal rtf As String, ByVal valor As String) As String
        ' Pastes valor straight into the XPath test, so the marker text must be a valid element
        ' path.
        Dim abertura As String = "]]><xsl:if test=""" & valor & "/@value='1'""><xsl:text>X</xsl:text></xsl:if>"
        abertura &= "<![CDATA["
        rtf = Replace(rtf, "$" & valor & "!", abertura)
        Return rtf
    End Function

    ''' <summary>
    ''' Closes the CDATA and the last template still open, whether that is informe or the last one
    ''' appended for a block, then ends the stylesheet.
    ''' </summary>
    Public Function final() As String
        Dim cadena As String = "]]></xsl:template>"
        cadena &= "</xsl:stylesheet>"
        Return cadena
    End Function
    ''' <summary>
    ''' Works like the # pass in gen_xslt, but a block opens with "+tag~" and closes with "+tag"
    ''' followed by "~". Each block's rows become an apply-templates call, and a matching template
    ''' is appended at the end.
    ''' </summary>
    Public Function segundo_nivel(ByVal codigo As String) As String

        Dim inicio_tabla As Integer = codigo.IndexOf("+", 0)
        Dim fin_tabla As Integer

        Dim no_repetir As Integer = codigo.IndexOf("~", 0)
        Dim inicio_no_repetir, comienzo_tabla As Integer
        Dim fin_tabla_margen As Integer
        ' Both markers must sit past index 0; otherwise the variables keep their zero defaults and
        ' the loop below never runs.
        If inicio_tabla > 0 And no_repetir > 0 Then
            Dim valor_tag As String = codigo.Substring(inicio_tabla + 1, no_repetir - inicio_tabla - 1)
            fin_tabla = codigo.IndexOf("+" & valor_tag, inicio_tabla + 1)
            inicio_no_repetir = codigo.IndexOf("~", no_repetir + 1)
            comienzo_tabla = codigo.IndexOf("\row", 0)
            fin_tabla_margen = codigo.IndexOf("\row", comienzo_tabla + 1)
        End If

        While inicio_tabla > 0 And fin_tabla > 0
            Dim valor_tag As String = codigo.Substring(inicio_tabla + 1, no_repetir - inicio_tabla - 1)
            Dim margen As Integer = comienzo_tabla
            ' Shows each tag name in a message box while it is processed.
            mostrar_mensaje(valor_tag, MsgBoxStyle.Exclamation)
            While True
                If fin_tabla_margen > fin_tabla Then
                    comienzo_tabla = margen
                    Exit While
                Else
                    comienzo_tabla = fin_tabla_margen
                    fin_tabla_margen = codigo.IndexOf("\row", comienzo_tabla + 1)
                    If fin_tabla_margen < inicio_tabla And comienzo_tabla < inicio_tabla Then
                        margen = fin_tabla_margen
                    End If
                End If
            End While
            Dim cuerpo_tabla As String = codigo.Substring(comienzo_tabla + 6, fin_tabla_margen - comienzo_tabla)

            Dim cuerpo_tag As String = codigo.Substring(comienzo_tabla + 6, inicio_tabla - comienzo_tabla - 6)
            cuerpo_tag += codigo.Substring(no_repetir + 1, fin_tabla - no_repetir - 1)
            cuerpo_tag += codigo.Substring(inicio_no_repetir + 1, fin_tabla_margen - inicio_no_repetir + 5)

            Dim abertura_for As String = "]]><xsl:apply-templates select=""" & valor_tag & """/>"
            abertura_for &= "<![CDATA["
            codigo = Replace(codigo, cuerpo_tabla, abertura_for)
            'cerrar el apply templates
            Dim cierre_for As String = "]]></xsl:template><xsl:template match=""" & valor_tag & """>"
            cierre_for &= "<![CDATA["
            codigo += cierre_for & cuerpo_tag

            inicio_tabla = codigo.IndexOf("+", fin_tabla + 1)
            If inicio_tabla > 0 Then
                no_repetir = codigo.IndexOf("~", inicio_tabla)
                valor_tag = codigo.Substring(inicio_tabla + 1, no_repetir - inicio_tabla - 1)
                fin_tabla = codigo.IndexOf("+" & valor_tag, inicio_tabla + 1)
                inicio_no_repetir = codigo.IndexOf("~", no_repetir + 1)
                ' The next row search resumes from the previous cut's start, since the rows before
                ' it have been replaced.
                comienzo_tabla = codigo.IndexOf("\row", comienzo_tabla + 1)
                fin_tabla_margen = codigo.IndexOf("\row", comienzo_tabla + 1)
            End If
        End While
        Return codigo
    End Function

End Class
