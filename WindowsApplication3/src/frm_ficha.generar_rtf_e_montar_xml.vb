' Checks a building's heat-loss figure against a limit and produces the report for it as an XML
' file and then an RTF document. cambia_coef fills the shared array_valoresKc by a zone letter,
' and the radio handlers set the field a. Both the field a and sTemperatura_ext pick the rows that
' calcula_a and calcular_exigencia read. generar_rtf drives the output: montar_xml must write
' fichero.xml before genera_rtf reloads it and transforms it with fichero.xslt into
' fichero_gen.rtf. In custom-text mode fichero is swapped for Plantilla during generation and
' restored at the end.
Imports TXTextControl

Partial Public Class frm_ficha
    Inherits formulario_resx.form_resx


    '----------CALCULO RESISTENCIA TÉRMICA------------------------

    '----------CALCULO RESISTENCIA TÉRMICA------------------------

#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Loads one coefficient set per zone letter into array_valoresKc, then reruns the alert check
    ''' for ten of the twelve slots. Letters other than w, v, x, y or z leave the array as it was
    ''' but still run the checks. Every listed zone sets slots 5 and 6 to 0, and those two slots get
    ''' no alert check. Slot 4 is 0 for w and v, 1.4 for x and 1.2 for y and z.
    ''' </summary>
    Private Sub cambia_coef(ByVal zona As String)

        ' LCase makes the match case-insensitive, so "X" and "x" load the same values.
        Select Case LCase(zona)
            Case "w"
                array_valoresKc(0) = 1.2
                array_valoresKc(4) = 0.0
                array_valoresKc(5) = 0.0
                array_valoresKc(6) = 0.0

                array_valoresKc(1) = 1.2
                array_valoresKc(11) = 1.2
                array_valoresKc(2) = 1.0
                array_valoresKc(7) = 1.0
                array_valoresKc(8) = 1.0
                array_valoresKc(9) = 1.0
                array_valoresKc(10) = 1.0
                array_valoresKc(3) = 2.0

            Case "v"
                array_valoresKc(0) = 1.2
                array_valoresKc(4) = 0.0
                array_valoresKc(5) = 0.0
                array_valoresKc(6) = 0.0

                array_valoresKc(1) = 1.2
                array_valoresKc(11) = 1.2
                array_valoresKc(2) = 1.0
                array_valoresKc(7) = 1.0
                array_valoresKc(8) = 1.0
                array_valoresKc(9) = 1.0
                array_valoresKc(10) = 1.0
                array_valoresKc(3) = 2.0

            Case "x"
                array_valoresKc(0) = 1.2
                array_valoresKc(5) = 0.0
                array_valoresKc(6) = 0.0

                array_valoresKc(1) = 1.2
                array_valoresKc(11) = 1.2
                array_valoresKc(2) = 0.9
                array_valoresKc(7) = 0.9
                array_valoresKc(8) = 0.9
                array_valoresKc(9) = 0.9
                array_valoresKc(10) = 0.9
                array_valoresKc(3) = 1.5

                array_valoresKc(4) = 1.4

            Case "y"
                array_valoresKc(0) = 1.2
                array_valoresKc(5) = 0.0
                array_valoresKc(6) = 0.0

                array_valoresKc(1) = 1.2
                array_valoresKc(4) = 1.2
                array_valoresKc(11) = 1.2
                array_valoresKc(2) = 0.8
                array_valoresKc(7) = 0.8
                array_valoresKc(8) = 0.8
                array_valoresKc(9) = 0.8
                array_valoresKc(10) = 0.8
                array_valoresKc(3) = 1.6
            Case "z"

                array_valoresKc(0) = 1.2
                array_valoresKc(5) = 0.0
                array_valoresKc(6) = 0.0

                array_valoresKc(1) = 1.2
                array_valoresKc(4) = 1.2
                array_valoresKc(11) = 1.2
                array_valoresKc(2) = 0.7
                array_valoresKc(7) = 0.7
                array_valoresKc(8) = 0.7
                array_valoresKc(9) = 0.7
                array_valoresKc(10) = 0.7
                array_valoresKc(3) = 1.6

        End Select
        ' Each call pairs two list boxes with the coefficient at one slot and its picture. That
        ' pairing must stay in step with the slot numbers set above.
        comprueba_alerta(WinListBox1, WinListBox4, array_valoresKc(0), Pict_1)
        comprueba_alerta(WinListBox2, WinListBox5, array_valoresKc(1), Pict_2)
        comprueba_alerta(WinListBox3, WinListBox6, array_valoresKc(2), Pict_3)
        comprueba_alerta(WinListBox12, WinListBox9, array_valoresKc(3), Pict_4)
        comprueba_alerta(WinListBox11, WinListBox8, array_valoresKc(4), Pict_5)

        comprueba_alerta(WinListBox17, WinListBox14, array_valoresKc(7), Pict_8)
        comprueba_alerta(WinListBox16, WinListBox13, array_valoresKc(8), Pict_9)
        comprueba_alerta(WinListBox24, WinListBox21, array_valoresKc(9), Pict_10)
        comprueba_alerta(WinListBox23, WinListBox20, array_valoresKc(10), Pict_11)
        comprueba_alerta(WinListBox22, WinListBox19, array_valoresKc(11), Pict_12)

    End Sub

    ''' <summary>
    ''' Sets the field a, which chooses the table used by calcula_a and calcular_exigencia and the
    ''' value of the energia tag. The form is also flagged as modified.
    ''' </summary>
    Private Sub WinRadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        a = 1
        modificado = True
    End Sub

    Private Sub WinRadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        a = 2
        modificado = True
    End Sub


    ''' <summary>
    ''' Returns the per-letter factor for the current a and sTemperatura_ext, for example 0.17 for a
    ''' = 2 and "C". The letter match is case-sensitive. Any other a or letter leaves the function
    ''' without a Return, so it yields 0.
    ''' </summary>
    Private Function calcula_a() As Double
        Select Case a
            Case 1
                Select Case sTemperatura_ext

                    Case "A"
                        Return 0.35
                    Case "B"
                        Return 0.27
                    Case "C"
                        Return 0.23
                    Case "D"
                        Return 0.21
                    Case "E"
                        Return 0.2
                End Select

            Case 2
                Select Case sTemperatura_ext

                    Case "A"
                        Return 0.35
                    Case "B"
                        Return 0.23
                    Case "C"
                        Return 0.17
                    Case "D"
                        Return 0.15
                    Case "E"
                        Return 0.13
                End Select
        End Select
    End Function


    ''' <summary>
    ''' Filters keys in WinTextBox38: digits, backspace (8), comma, period and Enter (13) pass, and
    ''' every other key is discarded. The number or order of separators is not limited.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WinTextBox38.KeyPress

        If Not Char.IsDigit(e.KeyChar) Then
            If Not e.KeyChar = Convert.ToChar(8) And Not e.KeyChar = "," And Not e.KeyChar = "." And Not e.KeyChar = Convert.ToChar(13) Then
                e.Handled = True
            Else
                ' Enter is consumed so it is not typed. Focus then moves forward to the next tab
                ' stop, wrapping after the last control.
                If e.KeyChar = Convert.ToChar(13) Then

                    e.Handled = True

                    Me.SelectNextControl(CType(sender, Control), True, False, True, True)

                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Looks up the output file name and folder for this form and language from the database, then
    ''' writes the XML and the RTF. When Radio_01_texto is checked, the report is built under the
    ''' Plantilla name. The text of TextControl_011 is then inserted, and the result is renamed to
    ''' the looked-up name.
    ''' </summary>
    Private Sub generar_rtf()

        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, Me.oConn_cat, "documentos")

        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, Me.oConn_cat, "documentos")

        '/////////////////////////////////////////////////////////////////////////////////////////////
        ''/////////////////////CUSTOM TEXTS//////////////////////////////////////////////////////
        Dim fich_cust As String

        ' fich_cust is set only in this branch, and the later branch reads it under the same test.
        ' The radio state must not change between the two checks.
        If Radio_01_texto.Checked Then
            fich_cust = fichero
            fichero = Plantilla
        End If

        'guardamos antes los datas do formulario actual
        'asi como os datos dos bloques, posto que este documento ten varios bloques en diferentes plantillas
        montar_xml()
        genera_rtf()

        If Radio_01_texto.Checked Then
            ' fich_rtf_def is the final name the RTF should have; fich_rtf_hijo is the file
            ' genera_rtf just wrote under the template name.
            Dim fich_rtf_def As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fich_cust & "_gen.rtf"
            Dim fich_rtf_hijo As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"

            Dim Str_Path_Document As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero

            Dim Textos_bloques(0) As String
            Dim tabla_bloques(0) As controles.TextControl_01

            Textos_bloques(0) = "mem_texto_rtf_mem"
            tabla_bloques(0) = Me.TextControl_011

            ' The tag-name array and the control array are matched by index, so both must keep the
            ' same length and order.
            funciones.funciones.Insertar_textos_TXTextControl(Textos_bloques, tabla_bloques, Str_Path_Document, Me.TextControl_invisible.TextControl, "_gen.rtf")

            ' An existing target is removed first because File.Move throws if the destination
            ' exists. Errors from the delete and the move are ignored.
            If System.IO.File.Exists(fich_rtf_def) Then
                Try
                    System.IO.File.Delete(fich_rtf_def)
                Catch exc As Exception
                End Try
            End If

            Try
                System.IO.File.Move(fich_rtf_hijo, fich_rtf_def)
            Catch exc As Exception
            End Try


            ' Restoring fichero makes later uses of the field refer to the looked-up name again,
            ' not the template.
            Me.fichero = fich_cust


        End If

        '/////////////////////////////////////////////////////////////////////////////////////////////
        ''/////////////////////CUSTOM TEXTS//////////////////////////////////////////////////////

    End Sub


    ''' <summary>
    ''' Builds the whole report as one string and writes it to fichero.xml, overwriting the old
    ''' file, in UTF-8. In assistance mode it emits per-cell area, coefficient and product tags,
    ''' per-row weighted sums, totals, the limit, the verdict, the project data and the agents. In
    ''' text mode it emits only the title. With neither radio checked the root element stays empty.
    ''' </summary>
    Private Sub montar_xml()
        'variaveis globais
        Dim cadea_XML As String

        Dim cadea2 As String
        Dim numero As Double
        Dim numero_cadea As String

        Dim array_textboxes(5) As TextBox
        Dim kg_aux As Double
        Dim kg_x As Double
        Dim kg_sum_temp As Double
        Dim kg_sum_total As Double = 0

        Dim factor_e As Double


        Dim Escribir As IO.StreamWriter



        Escribir = New IO.StreamWriter(ruta_proyecto & directorio & "\" & Me.fichero & ".xml", False, System.Text.Encoding.UTF8)
        cadea_XML = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        cadea_XML = cadea_XML + "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>" & "<informe>"


        If Radio_01_asistencia.Checked Then

            ' Requires Array_listas to hold at least twelve rows; each row gives five text boxes
            ' and a coefficient list.
            For q As Integer = 0 To 11
                array_textboxes(0) = Array_listas(q).box1
                array_textboxes(1) = Array_listas(q).box2
                array_textboxes(2) = Array_listas(q).box3
                array_textboxes(3) = Array_listas(q).box4
                array_textboxes(4) = Array_listas(q).box5

                kg_x = 0

                ' Row weights: rows 0 to 2 count fully, 3 to 5 and 9 to 11 count half, and 6 to 8
                ' count 0.8.
                Select Case q
                    Case 0, 1, 2
                        kg_aux = 1
                    Case 3, 4, 5
                        kg_aux = 0.5
                    Case 6, 7, 8
                        kg_aux = 0.8
                    Case 9, 10, 11
                        kg_aux = 0.5
                End Select

                For i As Integer = 0 To 4
                    Try
                        kg_sum_temp = 0

                        ' A list with fewer than i + 1 items throws here. The outer Catch then
                        ' skips the column with kg_sum_temp still 0, and no tags are written for
                        ' it.
                        If Array_listas(q).lista_kc.Items.Item(i) Is Nothing Then Continue For

                        cadea_XML = cadea_XML + "<sup" & q.ToString & i.ToString & ">" & array_textboxes(i).Text & "</sup" & q.ToString & i.ToString & ">"

                        Try
                            numero_cadea = ""
                            ' Dots become commas before parsing with the current culture, so an
                            ' item "1.2" is read as 1,2. Format then shows two to four decimals
                            ' ("1,20"). A parse failure leaves the kc tag empty.
                            numero_cadea = CStr(Array_listas(q).lista_kc.Items(i)).Replace(".", ",")
                            numero = Double.Parse(numero_cadea)
                            numero_cadea = Format(numero, "##0.00##")

                        Catch exc As Exception
                            numero_cadea = ""
                        End Try

                        cadea_XML = cadea_XML + "<kc" & q.ToString & i.ToString & ">" & numero_cadea & "</kc" & q.ToString & i.ToString & ">"


                        ' Late-bound multiply of the box text by the list item, for example area
                        ' 10 × coefficient 1.2 = 12. If either is not numeric, the Catch skips the
                        ' Skc tag, and kg_sum_temp stays 0 for the row sum.
                        kg_sum_temp = kg_sum_temp + array_textboxes(i).Text * Array_listas(q).lista_kc.Items(i)

                        cadea_XML = cadea_XML + "<Skc" & q.ToString & i.ToString & ">" & Format(kg_sum_temp, "#0.00##") & "</Skc" & q.ToString & i.ToString & ">"

                    Catch exc As Exception
                    End Try

                    kg_x = kg_x + kg_sum_temp
                Next

                ' Worked case: row 4 with column products 12 and 8 gives 20 × 0.5 = 10, which is
                ' then added to the building total.
                kg_x = kg_x * kg_aux
                cadea_XML = cadea_XML + "<Sum" & q.ToString & ">" & Format(kg_x, "#0.00##") & "</Sum" & q.ToString & ">"
                kg_sum_total = kg_sum_total + kg_x

            Next

            ' Any a other than 1 or 2 writes no energia tag.
            Select Case a
                Case 1
                    cadea_XML = cadea_XML + "<energia> I </energia>"
                Case 2
                    cadea_XML = cadea_XML + "<energia> II </energia>"
            End Select

            ' Double division does not throw. A zero volume gives Infinity, which sends
            ' calcular_exigencia to its factor ≥ 1 branch.
            factor_forma = superficie_total / dVolumen

            factor_e = calcular_exigencia(factor_forma)


            Dim kg_total_sup_tot As Double
            kg_total_sup_tot = kg_sum_total / superficie_total

            cadea_XML = cadea_XML + "<Sum_total>" & Format(kg_sum_total, "#0.00##") & "</Sum_total>"
            cadea_XML = cadea_XML + "<sup_total>" & Format(superficie_total, "#0.00##") & "</sup_total>"
            cadea_XML = cadea_XML + "<vol_total>" & Format(dVolumen, "#0.00##") & "</vol_total>"
            ' fact_form holds the limit factor_e, while div_fact holds the surface-to-volume ratio
            ' itself.
            cadea_XML = cadea_XML + "<fact_form>" & Format(factor_e, "#0.00##") & "</fact_form>"
            cadea_XML = cadea_XML + "<kg>" & Format(kg_total_sup_tot, "#0.00##") & "</kg>"
            cadea_XML = cadea_XML + "<div_fact>" & Format(factor_forma, "#0.00##") & "</div_fact>"

            ' The building passes when total divided by surface is at most the limit. A NaN ratio,
            ' as from a zero surface and zero total, fails. The verdict is upper-cased, in
            ' Galician when that is the interface language and in Spanish otherwise.
            If kg_total_sup_tot <= factor_e Then
                cadea2 = UCase(If(idiomaToInt() = Idiomas.IdiomasUtilidades.Idiomas.galego, "Cumpre", "Cumple"))
                cadea_XML = cadea_XML + "<cumpleKG>" & cadea2 & "</cumpleKG>"
            Else
                cadea2 = UCase(If(idiomaToInt() = Idiomas.IdiomasUtilidades.Idiomas.galego, "Non cumpre", "No cumple"))
                cadea_XML = cadea_XML + "<NOcumpleKG>" & cadea2 & "</NOcumpleKG>"
            End If

            ' Only these free-text fields go through the XML escaping helper; provincia,
            ' zona_climatica and the raw numbers below are inserted as they are.
            cadea_XML = cadea_XML + "<nome_obra>" & funciones.clase_xml.pasar_texto_a_texto_xml(nombre_proy) & "</nome_obra>"
            cadea_XML = cadea_XML + "<tipo_obra>" & funciones.clase_xml.pasar_texto_a_texto_xml(desc_obra) & "</tipo_obra>"


            cadea_XML = cadea_XML + "<enderezo>" & funciones.clase_xml.pasar_texto_a_texto_xml(enderezo) & "</enderezo>"
            cadea_XML = cadea_XML + "<localidade>" & funciones.clase_xml.pasar_texto_a_texto_xml(localidade) & "</localidade>"
            cadea_XML = cadea_XML + "<provincia>" & provincia & "</provincia>"


            ' These repeat the totals using default ToString, so they are unrounded, unlike the
            ' formatted tags above.
            cadea_XML = cadea_XML + "<superficie_total>" & superficie_total & "</superficie_total>"
            cadea_XML = cadea_XML + "<volume_total>" & dVolumen & "</volume_total>"
            cadea_XML = cadea_XML + "<factor_de_forma>" & factor_forma & "</factor_de_forma>"
            cadea_XML = cadea_XML + "<kg_edificio>" & kg_total_sup_tot & "</kg_edificio>"

            cadea_XML = cadea_XML + "<zona_climatica>" & zona_climatica & "</zona_climatica>"

            cadea_XML = cadea_XML + valores_axentesXML()

        ElseIf Radio_01_texto.Checked Then

            cadea_XML = cadea_XML + "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_justificacion_norma_termica_nbe_ct_79", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        End If

        ' The accent conversion runs over the whole string, markup included, before it is written.
        cadea_XML = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cadea_XML)

        Escribir.WriteLine(cadea_XML)

        ' The closing root tag is written separately because the opening one was built into
        ' cadea_XML.
        Escribir.WriteLine("</informe>")
        Escribir.Close()

    End Sub


    ''' <summary>
    ''' Returns promotor and arquitectos tags, each listing agents of one id_tipo from Datos_Agentes
    ''' as "Nombre  Apellido" with two spaces. Middle names are joined by ", " and the last one by
    ''' message 171. Three rows give "A  X, B  Y &lt;171&gt; C  Z"; two give "A  X &lt;171&gt; B
    ''' Y". The text is not XML-escaped here.
    ''' </summary>
    Private Function valores_axentesXML() As String
        Dim objDatos As Acceso_datos.Acceso_datos
        Dim dsArquitectos As DataSet
        Dim dsPromotor As DataSet
        Dim cadeaSql As String
        Dim strTempArq, strTempPro, cadeaXML As String

        Dim curso As Integer
        cadeaXML = ""

        objDatos = New Acceso_datos.Acceso_datos
        cadeaSql = ""
        strTempArq = ""
        strTempPro = ""
        objDatos.conexion = oConn_P
        Try
            'Obtener os arquitectos deste proxecto
            objDatos.conexion = oConn_P
            ' If this query throws, the promotor query is not run. Both datasets stay Nothing, the
            ' second Try fails at once, and both tags come out empty, with the message kept in
            ' error_txt.
            dsArquitectos = objDatos.ejecuta_consulta("SELECT * FROM Datos_Agentes where id_tipo=1", error_txt)
            'Obtener os promotores deste proxecto
            objDatos.conexion = oConn_P
            dsPromotor = objDatos.ejecuta_consulta("SELECT * FROM Datos_Agentes where id_tipo=4", error_txt)

        Catch exc As Exception
            error_txt = exc.Message
        End Try

        Try
            'Obtener Arquitectos
            If dsArquitectos.Tables("tabla").Rows.Count = 0 Then

                'No hay ningun arquitecto
            Else
                strTempArq = ""
                For curso = 0 To dsArquitectos.Tables("tabla").Rows.Count - 1

                    If curso = 0 Then
                        strTempArq = strTempArq & funciones.funciones.FixNull(dsArquitectos.Tables("tabla").Rows(curso).Item("Nombre")) & "  " & funciones.funciones.FixNull(dsArquitectos.Tables("tabla").Rows(curso).Item("Apellido"))

                    End If
                    ' With one row only the first branch applies. The last row gets the
                    ' message-171 join and never the comma branch.
                    If curso > 0 And curso <> dsArquitectos.Tables("tabla").Rows.Count - 1 Then
                        strTempArq = strTempArq & ", " & funciones.funciones.FixNull(dsArquitectos.Tables("tabla").Rows(curso).Item("Nombre")) & "  " & funciones.funciones.FixNull(dsArquitectos.Tables("tabla").Rows(curso).Item("Apellido"))
                    End If

                    If curso > 0 And curso = dsArquitectos.Tables("tabla").Rows.Count - 1 Then
                        strTempArq = strTempArq & " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " " & funciones.funciones.FixNull(dsArquitectos.Tables("tabla").Rows(curso).Item("Nombre")) & "  " & funciones.funciones.FixNull(dsArquitectos.Tables("tabla").Rows(curso).Item("Apellido"))
                    End If


                Next
            End If
            'Obtener promotor
            If dsPromotor.Tables("tabla").Rows.Count = 0 Then
                'No hay ningun promotor
            Else
                strTempPro = ""
                For curso = 0 To dsPromotor.Tables("tabla").Rows.Count - 1
                    If curso = 0 Then
                        strTempPro = strTempPro & funciones.funciones.FixNull(dsPromotor.Tables("tabla").Rows(curso).Item("Nombre")) & "  " & funciones.funciones.FixNull(dsPromotor.Tables("tabla").Rows(curso).Item("Apellido"))
                    End If
                    If curso > 0 And curso <> dsPromotor.Tables("tabla").Rows.Count - 1 Then
                        strTempPro = strTempPro & ", " & funciones.funciones.FixNull(dsPromotor.Tables("tabla").Rows(curso).Item("Nombre")) & "  " & funciones.funciones.FixNull(dsPromotor.Tables("tabla").Rows(curso).Item("Apellido"))
                    End If
                    If curso > 0 And curso = dsPromotor.Tables("tabla").Rows.Count - 1 Then
                        strTempPro = strTempPro & " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " " & funciones.funciones.FixNull(dsPromotor.Tables("tabla").Rows(curso).Item("Nombre")) & "  " & funciones.funciones.FixNull(dsPromotor.Tables("tabla").Rows(curso).Item("Apellido"))
                    End If
                Next
            End If

        Catch exc As Exception
        End Try
        cadeaXML = cadeaXML & "<promotor>" & strTempPro & "</promotor>"
        cadeaXML = cadeaXML & "<arquitectos>" & strTempArq & "</arquitectos>"
        Return cadeaXML
    End Function


    ''' <summary>
    ''' Returns the limit for a shape factor. For a = 1 it uses the first table, and for any other a
    ''' it uses the second. At or below 0.25 and at or above 1 it returns fixed per-letter values;
    ''' between them it returns valor_a × (3 + 1 / factor).
    ''' </summary>
    Private Function calcular_exigencia(ByVal factor As Double) As Double

        ' valor_a is stored in a field before the range test; only the middle range uses it. If
        ' calcula_a finds no match, valor_a is 0 and the middle-range limit is 0.
        valor_a = calcula_a()

        Select Case a
            Case 1
                If factor <= 0.25 Then
                    Select Case sTemperatura_ext
                        Case "A"
                            Return 2.45
                        Case "B"
                            Return 1.89
                        Case "C"
                            Return 1.61
                        Case "D"
                            Return 1.47
                        Case "E"
                            Return 1.4
                    End Select
                ElseIf factor >= 1 Then
                    Select Case sTemperatura_ext
                        Case "A"
                            Return 1.4
                        Case "B"
                            Return 1.08
                        Case "C"
                            Return 0.92
                        Case "D"
                            Return 0.84
                        Case "E"
                            Return 0.8
                    End Select
                Else

                    ' For a = 1 and "B", factor 0.5 gives 0.27 × (3 + 2) = 1.35. At 0.25 the
                    ' formula gives 0.27 × 7 = 1.89, and at 1 it gives 0.27 × 4 = 1.08, matching
                    ' the fixed values at each end.
                    Return valor_a * (3 + (1 / factor))
                End If

            Case Else
                If factor <= 0.25 Then
                    Select Case sTemperatura_ext
                        Case "A"
                            Return 2.45
                        Case "B"
                            Return 1.61
                        Case "C"
                            Return 1.19
                        Case "D"
                            Return 1.05
                        Case "E"
                            Return 0.91
                    End Select
                ElseIf factor >= 1 Then
                    Select Case sTemperatura_ext
                        Case "A"
                            Return 1.4
                        Case "B"
                            Return 0.92
                        Case "C"
                            Return 0.68
                        Case "D"
                            Return 0.6
                        Case "E"
                            Return 0.52
                    End Select
                Else

                    Return valor_a * (3 + (1 / factor))
                End If


        End Select
    End Function

    ''' <summary>
    ''' Calls func.gen_xslt, then loads the fichero.xml written by montar_xml. The file is
    ''' transformed with fichero.xslt from the same folder into fichero_gen.rtf, and
    ''' Quitar_marcas_en_RTF post-processes the RTF. montar_xml must have run first.
    ''' </summary>
    Private Sub genera_rtf()
        func.gen_xslt(Me.fichero & ".rtf", Me.directorio, Me.fichero, Me.ruta_proyecto, "")

        Dim cadena_ruta As String


        cadena_ruta = System.IO.Directory.GetParent(System.IO.Directory.GetParent(System.IO.Directory.GetCurrentDirectory).ToString).ToString

        Dim xmlDocument As New Xml.XmlDocument
        ' With no resolver, external references in the XML are not fetched while loading.
        xmlDocument.XmlResolver = Nothing
        Try
            xmlDocument.Load(Me.ruta_proyecto & Me.directorio & "\" & Me.fichero & ".xml")
        Catch exc As Exception
            ' A load error is only shown; the transform below still runs on whatever the document
            ' holds.
            mostrar_mensaje(exc.Message, MsgBoxStyle.Exclamation)
        End Try

        Dim xmlTransform As New Xml.Xsl.XslTransform

        ' The RTF is written in the system's default ANSI code page, not in UTF-8 like the XML.
        Dim xmlWriter As New Xml.XmlTextWriter(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf", System.Text.Encoding.Default)

        Dim xmlTransform2 As New Xml.Xsl.XslTransform

        xmlTransform2.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xslt")

        xmlTransform2.Transform(xmlDocument, Nothing, xmlWriter, Nothing)

        xmlWriter.Close()
        funciones.funciones.Quitar_marcas_en_RTF(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf")

    End Sub


End Class
