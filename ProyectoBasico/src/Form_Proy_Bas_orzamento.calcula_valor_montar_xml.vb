' Budget form logic that sums chapter amounts typed into numbered textboxes, derives the PEM total
' and the gg, bi and iva amounts, and writes the results to labels. Edits flow from the
' TextChanged handlers into calcula_valor_edif, calcula_valor_urb or calcula_valor_cc_ss, chosen
' by the textbox's parent container, and then into calcula_PEC, which rebuilds the shared PEM
' field. array_textbox, PEM and the path fields ruta_proyecto, directorio and fichero are shared
' across these methods. montar_xml writes a report XML with RTF markers; genera_rtf then loads
' that same file and transforms it into RTF, so montar_xml must run first. grabar_xml_campos
' writes a separate per-field XML and resets directorio.
Imports Acceso_datos.gDatos
Imports controles.gControles
Imports Tipos_de_datos.Fecha_hora
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports System.Xml.Xsl
Imports funciones.funciones
Imports formulario_resx.ClFormularioResx
Imports forms_comunes
Imports controles
Imports Idiomas.lenguaje
Imports Idiomas_proyecto_basico


Partial Public Class Form_Proy_Bas_orzamento
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Each EngadeTxtArrayPorcentaxe call appends one box, so the order of these calls fixes each
    ''' box's position and Tag. Txt_p_61_bis therefore sits between Txt_p_61 and Txt_p_62. An
    ''' exception ends registration silently and leaves the later boxes unregistered.
    ''' </summary>
    Private Sub asignarArrayTxtPorcentaxe()
        'monta a collection cos textbox de porcentaxes
        Try

            EngadeTxtArrayPorcentaxe(Txt_p_01)
            EngadeTxtArrayPorcentaxe(Txt_p_02)
            EngadeTxtArrayPorcentaxe(Txt_p_03)
            EngadeTxtArrayPorcentaxe(Txt_p_04)
            EngadeTxtArrayPorcentaxe(Txt_p_05)
            EngadeTxtArrayPorcentaxe(Txt_p_06)
            EngadeTxtArrayPorcentaxe(Txt_p_07)
            EngadeTxtArrayPorcentaxe(Txt_p_08)
            EngadeTxtArrayPorcentaxe(Txt_p_09)
            EngadeTxtArrayPorcentaxe(Txt_p_10)
            EngadeTxtArrayPorcentaxe(Txt_p_11)
            EngadeTxtArrayPorcentaxe(Txt_p_12)
            EngadeTxtArrayPorcentaxe(Txt_p_13)
            EngadeTxtArrayPorcentaxe(Txt_p_14)
            EngadeTxtArrayPorcentaxe(Txt_p_15)
            EngadeTxtArrayPorcentaxe(Txt_p_16)
            EngadeTxtArrayPorcentaxe(Txt_p_17)
            EngadeTxtArrayPorcentaxe(Txt_p_18)
            EngadeTxtArrayPorcentaxe(Txt_p_19)
            EngadeTxtArrayPorcentaxe(Txt_p_20)
            EngadeTxtArrayPorcentaxe(Txt_p_21)
            EngadeTxtArrayPorcentaxe(Txt_p_22)
            EngadeTxtArrayPorcentaxe(Txt_p_23)
            EngadeTxtArrayPorcentaxe(Txt_p_24)
            EngadeTxtArrayPorcentaxe(Txt_p_25)
            EngadeTxtArrayPorcentaxe(Txt_p_26)
            EngadeTxtArrayPorcentaxe(Txt_p_27)
            EngadeTxtArrayPorcentaxe(Txt_p_28)
            EngadeTxtArrayPorcentaxe(Txt_p_29)
            EngadeTxtArrayPorcentaxe(Txt_p_30)
            EngadeTxtArrayPorcentaxe(Txt_p_31)
            EngadeTxtArrayPorcentaxe(Txt_p_32)
            EngadeTxtArrayPorcentaxe(Txt_p_33)
            EngadeTxtArrayPorcentaxe(Txt_p_34)
            EngadeTxtArrayPorcentaxe(Txt_p_35)
            EngadeTxtArrayPorcentaxe(Txt_p_36)
            EngadeTxtArrayPorcentaxe(Txt_p_37)
            EngadeTxtArrayPorcentaxe(Txt_p_38)
            EngadeTxtArrayPorcentaxe(Txt_p_39)
            EngadeTxtArrayPorcentaxe(Txt_p_40)
            EngadeTxtArrayPorcentaxe(Txt_p_41)
            EngadeTxtArrayPorcentaxe(Txt_p_42)
            EngadeTxtArrayPorcentaxe(Txt_p_43)
            EngadeTxtArrayPorcentaxe(Txt_p_44)
            EngadeTxtArrayPorcentaxe(Txt_p_45)
            EngadeTxtArrayPorcentaxe(Txt_p_46)
            EngadeTxtArrayPorcentaxe(Txt_p_47)
            EngadeTxtArrayPorcentaxe(Txt_p_48)
            EngadeTxtArrayPorcentaxe(Txt_p_49)
            EngadeTxtArrayPorcentaxe(Txt_p_50)
            EngadeTxtArrayPorcentaxe(Txt_p_51)
            EngadeTxtArrayPorcentaxe(Txt_p_52)
            EngadeTxtArrayPorcentaxe(Txt_p_53)
            EngadeTxtArrayPorcentaxe(Txt_p_54)
            EngadeTxtArrayPorcentaxe(Txt_p_55)
            EngadeTxtArrayPorcentaxe(Txt_p_56)
            EngadeTxtArrayPorcentaxe(Txt_p_57)
            EngadeTxtArrayPorcentaxe(Txt_p_58)
            EngadeTxtArrayPorcentaxe(Txt_p_59)
            EngadeTxtArrayPorcentaxe(Txt_p_60)
            EngadeTxtArrayPorcentaxe(Txt_p_61)
            EngadeTxtArrayPorcentaxe(Txt_p_61_bis)
            EngadeTxtArrayPorcentaxe(Txt_p_62)
            EngadeTxtArrayPorcentaxe(Txt_p_63)


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Both arrays grow by one slot, using the current length as the new upper bound. For example,
    ''' a length of 3 puts the box at index 3 with Tag 3, and both arrays end with length 4. Calling
    ''' this twice for the same box adds a second slot and a second TextChanged handler.
    ''' </summary>
    Private Sub EngadeTxtArrayPorcentaxe(ByVal ctr As TextBox)
        Dim tamaño As Integer
        tamaño = arrayTxtPorcentaxe.Length
        ' arrayValoresPorcentajes is resized to the same upper bound, so a percentage value and
        ' its textbox share an index.
        ReDim Preserve arrayValoresPorcentajes(tamaño)  'non creo que faga falta o primeiro elemento que valerá 0
        ReDim Preserve arrayTxtPorcentaxe(tamaño)
        arrayTxtPorcentaxe(tamaño).textbox = ctr
        ' The Tag records the box's index, so the shared TextChanged handler can tell which slot
        ' raised the event.
        arrayTxtPorcentaxe(tamaño).textbox.Tag = tamaño
        AddHandler arrayTxtPorcentaxe(tamaño).textbox.TextChanged, AddressOf TxtPorcentaxe_TextChanged
    End Sub


    ''' <summary>
    ''' Digits, backspace, comma and period are let through, and every other key is swallowed.
    ''' Pasted text and repeated separators are not filtered here.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        tb16.KeyPress, tb23.KeyPress, tb22.KeyPress, tb20.KeyPress, tb19.KeyPress, tb18.KeyPress, tb17.KeyPress, _
        tb15.KeyPress, tb14.KeyPress, tb13.KeyPress, tb12.KeyPress, tb11.KeyPress, tb10.KeyPress, tb9.KeyPress, _
        tb7.KeyPress, tb8.KeyPress, tb5.KeyPress, tb6.KeyPress, tb3.KeyPress, tb4.KeyPress, tb2.KeyPress, tb1.KeyPress, _
        tb61.KeyPress, tb60.KeyPress, tb59.KeyPress, tb58.KeyPress, tb57.KeyPress, tb56.KeyPress, tb55.KeyPress, _
        tb54.KeyPress, tb53.KeyPress, tb52.KeyPress, tb51.KeyPress, tb50.KeyPress, tb49.KeyPress, tb48.KeyPress, _
        tb47.KeyPress, tb46.KeyPress, tb45.KeyPress, tb44.KeyPress, tb_iva_.KeyPress, tb_iva.KeyPress, tb_gg.KeyPress, _
        tb_bi.KeyPress, tb63.KeyPress, tb62.KeyPress, tb61_bis.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If (e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter)) Then
                e.Handled = True
            Else
                ' Enter is consumed and moves focus forward to the next tab stop, including nested
                ' controls and wrapping around at the end.
                If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                    e.Handled = True
                    Me.SelectNextControl(sender, True, False, True, True)
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Sums array_textbox indexes 0 to 42 through get_valor, which may rewrite each box's text. The
    ''' share uses the PEM left by the last calcula_PEC run. For example, a sum of 125 with PEM 500
    ''' gives "25". A share of 0 formats as an empty string under "#.###", and 0.25 shows as ".25".
    ''' </summary>
    Private Sub calcula_valor_edif()
        Dim suma As Double
        suma = 0
        For i As Integer = 0 To 42
            suma = suma + get_valor(array_textbox(i).textbox)
        Next
        lb_edif.Text = suma.ToString
        If PEM > 0 Then
            Txt_p_tot_edif.Text = Format(suma * 100 / PEM, "#.###")
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as calcula_valor_edif, but over indexes 43 to 60, writing to lb_urb and
    ''' Txt_p_tot_urb.
    ''' </summary>
    Private Sub calcula_valor_urb()
        Dim suma As Double
        suma = 0
        For i As Integer = 43 To 60
            suma = suma + get_valor(array_textbox(i).textbox)
        Next
        lb_urb.Text = suma.ToString
        If PEM > 0 Then
            Txt_p_tot_urb.Text = Format(suma * 100 / PEM, "#.###")
        End If
    End Sub

    ''' <summary>
    ''' Reads the three boxes directly with obten_doble rather than get_valor, so periods in these
    ''' boxes are not rewritten to commas.
    ''' </summary>
    Private Sub calcula_valor_cc_ss()
        Dim suma As Double
        suma = 0
        suma = suma + obten_doble(tb61_bis.Text)
        suma = suma + obten_doble(tb62.Text)
        suma = suma + obten_doble(tb63.Text)
        Label_Total_cc_ss.Text = suma.ToString
        If PEM > 0 Then
            Txt_p_tot_cc_ss.Text = Format(suma * 100 / PEM, "#.###")
        End If
    End Sub


    ''' <summary>
    ''' Returns 0 for empty text or on any exception. Otherwise every period becomes a comma, and a
    ''' leading period gets a "0" prefix, so ".5" becomes "0,5". The rewritten text is written back
    ''' to the box before obten_doble parses it.
    ''' </summary>
    Private Function get_valor(ByVal tb As TextBox) As Double
        Try
            If tb.Text <> "" Then
                If tb.Text.IndexOf(".") > -1 Then
                    If tb.Text.IndexOf(".") = 0 Then
                        ' Assigning tb.Text raises that box's TextChanged again. The second pass
                        ' finds no period and leaves the text as it is.
                        tb.Text = "0" & Replace(tb.Text, ".", ",")
                    Else
                        tb.Text = Replace(tb.Text, ".", ",")
                    End If

                    get_valor = obten_doble(tb.Text)
                Else
                    get_valor = obten_doble(tb.Text)
                End If
                'p.ej: tb.text = 125.48 => returns 125,48
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Shared TextChanged handler for the amount boxes and the four percentage boxes.
    ''' </summary>
    Private Sub cambiaTextbox(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        tb16.TextChanged, tb23.TextChanged, tb22.TextChanged, tb21.TextChanged, tb20.TextChanged, tb19.TextChanged, _
        tb18.TextChanged, tb17.TextChanged, tb15.TextChanged, tb14.TextChanged, tb13.TextChanged, tb12.TextChanged, _
        tb11.TextChanged, tb10.TextChanged, tb9.TextChanged, tb7.TextChanged, tb8.TextChanged, tb5.TextChanged, _
        tb6.TextChanged, tb3.TextChanged, tb4.TextChanged, tb2.TextChanged, tb1.TextChanged, tb61.TextChanged, _
        tb60.TextChanged, tb59.TextChanged, tb58.TextChanged, tb57.TextChanged, tb56.TextChanged, tb55.TextChanged, _
        tb54.TextChanged, tb53.TextChanged, tb52.TextChanged, tb51.TextChanged, tb50.TextChanged, tb49.TextChanged, _
        tb48.TextChanged, tb47.TextChanged, tb46.TextChanged, tb45.TextChanged, tb44.TextChanged, tb_iva_.TextChanged, _
        tb_iva.TextChanged, tb_gg.TextChanged, tb_bi.TextChanged, tb63.TextChanged, tb62.TextChanged, tb61_bis.TextChanged

        ' sender is late-bound here. Moving the caret to the end keeps typing in place after text
        ' is rewritten in code, such as by get_valor.
        With sender
            .SelectionStart = sender.Text.Length
        End With

        'usamos a variable cargado sólo para o caso de montar ou extraer os datos
        If cargado Then

            ' Holds the lower-cased name of the sender's parent container, which decides which
            ' group total to recompute.
            Dim textbox
            textbox = LCase(sender.parent.name)

            Select Case textbox
                Case "pnl_01", "gb_01" 'Capítulo 1
                    calcula_valor_edif()
                Case "pnl_02", "gb_02" 'Capítulo 2
                    calcula_valor_edif()
                Case "pnl_03", "gb_03" 'Capítulo 3
                    calcula_valor_urb()
                Case "pnl_04", "gb_04" 'Capítulo 4 acometidas
                    calcula_valor_cc_ss()
                ' Edits inside groupb1 trigger no group sum, only the calcula_PEC call below.
                Case "groupb1" 'Capítulo 4 con capitulos adicionais.
            End Select
            ' PEC is recomputed from the labels only in values mode. In percentage mode,
            ' ajusta_pem handles the totals instead.
            If Me.Radio_orzamento_valores.Checked = True Then calcula_PEC()

        End If

    End Sub

    ''' <summary>
    ''' tb_iva_, tb_iva, tb_gg and tb_bi are also handled by cambiaTextbox, so both handlers run for
    ''' them. This one calls calcula_PEC regardless of cargado and of the selected mode.
    ''' </summary>
    Private Sub cambiaPorcentaxes_IvaBiGg(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_iva_.TextChanged, tb_iva.TextChanged, tb_gg.TextChanged, tb_bi.TextChanged
        '20-3-2007 debúxase cada vez que se modifique algua porcentaxe, de se non sólo funciona se despois tecleas algo nun textbox

        With sender
            .SelectionStart = sender.Text.Length
        End With

        calcula_PEC()

    End Sub

    Private Sub tb1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        tb16.LostFocus, tb23.LostFocus, tb22.LostFocus, tb21.LostFocus, tb20.LostFocus, tb19.LostFocus, tb18.LostFocus, _
        tb17.LostFocus, tb15.LostFocus, tb14.LostFocus, tb13.LostFocus, tb12.LostFocus, tb11.LostFocus, tb10.LostFocus, _
        tb9.LostFocus, tb7.LostFocus, tb8.LostFocus, tb5.LostFocus, tb6.LostFocus, tb3.LostFocus, tb4.LostFocus, _
        tb2.LostFocus, tb1.LostFocus, tb61.LostFocus, tb60.LostFocus, tb59.LostFocus, tb58.LostFocus, tb57.LostFocus, _
        tb56.LostFocus, tb55.LostFocus, tb54.LostFocus, tb53.LostFocus, tb52.LostFocus, tb51.LostFocus, tb50.LostFocus, _
        tb49.LostFocus, tb48.LostFocus, tb47.LostFocus, tb46.LostFocus, tb45.LostFocus, tb44.LostFocus, tb_iva_.LostFocus

    End Sub

    ''' <summary>
    ''' Rebuilds the shared PEM field from the three group labels, then applies the percentages. gg
    ''' and bi are percentages of PEM, and iva is a percentage of PEM + bi + gg. For example, PEM
    ''' 1000 with gg 13, bi 6 and iva 21 gives gg 130, bi 60, iva 1190*21/100 = 249.9 and PEC
    ''' 1439.9.
    ''' </summary>
    Private Sub calcula_PEC()
        Dim Pec_, Importe_cc_ss, Importe_edif, Importe_urb, BI_, gg_ As Double
        Dim out As Double
        out = 0
        gg_ = 0
        BI_ = 0
        If lb_edif.Text <> "" Then
            ' Double.Parse throws on text it cannot read, unlike obten_doble. It reads back text
            ' that calcula_valor_edif wrote with ToString under the same culture.
            Importe_edif = Double.Parse(lb_edif.Text)
        Else
            Importe_edif = 0
        End If
        If lb_urb.Text <> "" Then
            Importe_urb = Double.Parse(lb_urb.Text)
        Else
            Importe_urb = 0
        End If
        Importe_cc_ss = obten_doble(Label_Total_cc_ss.Text)

        PEM = Importe_edif + Importe_urb + Importe_cc_ss
        ' A PEM of 0 shows as an empty label under "#.###".
        lb_pem.Text = Format(PEM, "#.###")

        If PEM > 0 Then
            Txt_p_tot_edif.Text = Format(Importe_edif * 100 / PEM, "#.###")
            Txt_p_tot_cc_ss.Text = Format(Importe_cc_ss * 100 / PEM, "#.###")
            Txt_p_tot_urb.Text = Format(Importe_urb * 100 / PEM, "#.###")
        End If

        'calculos
        gg_ = PEM * obten_doble(tb_gg.Text) / 100
        BI_ = PEM * obten_doble(tb_bi.Text) / 100
        out = ((PEM + BI_ + gg_) * obten_doble(tb_iva.Text)) / 100

        'Escribimos valores
        lb_iva.Text = Format(out, "0.000")
        ' The three amounts keep three decimals for display, while only the PEC total is rounded,
        ' to two decimals.
        lb_gg.Text = Format(gg_, "0.000")
        lb_bi.Text = Format(BI_, "0.000")
        Pec_ = Math.Round((PEM + out + gg_ + BI_), 2)
        lb_Pec.Text = Pec_.ToString

        'axuste cos obxetos de tipo % _particulares_ que nos pide o cliente

        CalculaPorcentaxesParticulares()

    End Sub


    ''' <summary>
    ''' In values mode, every box from 0 to 63 is multiplied by relacion. For example, 200 with
    ''' relacion 1.1 becomes "220", and zero or empty boxes are cleared. Each text assignment raises
    ''' cambiaTextbox, which recalculates when cargado is set.
    ''' </summary>
    Private Sub ajusta_pem(ByVal relacion As Double)
        Dim valor As Double
        Dim resultado As String
        If Radio_orzamento_valores.Checked Then
            For i As Integer = 0 To 63
                valor = get_valor(array_textbox(i).textbox)
                If valor = 0 Then
                    resultado = ""
                Else
                    resultado = Format(valor * relacion, "#.##")
                End If
                array_textbox(i).textbox.Text = resultado
            Next
        ElseIf Radio_orzamento_porcentaxes.Checked Then
            ' In percentage mode, each box i gets arrayValoresPorcentajes(i) * PEM / 100. For
            ' example, 12.5 with PEM 8000 gives "1000". Boxes whose result is 0 keep their text,
            ' and a PEM of 0 or less changes nothing.
            Dim aux As Double
            'por porcentaxes non se emprega a variable relacion
            For i As Integer = 0 To array_textbox.Length - 1
                If Me.PEM > 0 Then
                    aux = arrayValoresPorcentajes(i) * PEM / 100
                    If aux <> 0 Then
                        array_textbox(i).textbox.Text = Format(aux, "#.##")
                    End If
                End If
            Next
            ' Repeats the gg, bi, iva and PEC formulas of calcula_PEC on the current PEM. Unlike
            ' calcula_PEC, it does not recompute PEM and does not call
            ' CalculaPorcentaxesParticulares.
            Dim BI_, gg_, out, Pec_ As Double
            gg_ = PEM * obten_doble(tb_gg.Text) / 100
            BI_ = PEM * obten_doble(tb_bi.Text) / 100
            out = ((PEM + BI_ + gg_) * obten_doble(tb_iva.Text)) / 100

            'Escribimos valores
            lb_iva.Text = Format(out, "0.000")
            lb_gg.Text = Format(gg_, "0.000")
            lb_bi.Text = Format(BI_, "0.000")
            Pec_ = Math.Round((PEM + out + gg_ + BI_), 2)
            lb_Pec.Text = Pec_.ToString

        End If

    End Sub

    ''' <summary>
    ''' Overwrites fichero.xml under ruta_proyecto plus directorio as UTF-8. The text is built by
    ''' string concatenation, and genera_rtf later loads this file.
    ''' </summary>
    Private Sub montar_xml()
        Dim sw As StreamWriter
        Dim texto As String
        sw = New StreamWriter(ruta_proyecto & directorio & "\" & fichero & ".xml", False, System.Text.Encoding.UTF8)
        texto = "<?xml version=" & """1.0"" encoding=""UTF-8"" ?>"
        texto = texto & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & "<informe>"

        Dim capitulo_str_edif As String
        Dim capitulo_str_urb As String
        Dim capitulo_str_cc_ss As String
        Dim capitulos_op As String
        Dim capitulo_ As String

        capitulo_str_edif = ""
        capitulo_str_urb = ""
        capitulos_op = ""
        capitulo_str_cc_ss = ""
        capitulo_ = ""

        ' Entries that are empty or exactly "0" are skipped. A chapter heading is emitted only
        ' when the chapter differs from the previous kept entry. Each entry becomes "description
        ' \tab value \par", using RTF control words that pass through to the stylesheet output.
        For i As Integer = 0 To 42
            'PRIMEIRO CREAMOS A PARTICIÓN DA CADEA QUE VAI XERANDO CAPITULOS
            If "" = array_textbox(i).textbox.Text Or "0" = array_textbox(i).textbox.Text Then
                GoTo otro_mas
            Else
                If capitulo_ <> array_textbox(i).capitulo Then
                    capitulo_str_edif = capitulo_str_edif & " \par " & array_textbox(i).capitulo_lb.Text & " \par "
                    capitulo_ = array_textbox(i).capitulo
                End If
                capitulo_str_edif = capitulo_str_edif & array_textbox(i).descripcion_lb.Text & " \tab " & array_textbox(i).textbox.Text & " \par "
            End If
otro_mas:
        Next
        ' Resetting the chapter tracker makes the urbanization section open with its own heading,
        ' even when its first chapter matches the last edification one.
        capitulo_ = ""
        For i As Integer = 43 To 60
            'PRIMERO CREAMOS A PARTICIÓN DA CADEA QUE VAI XERANDO CAPITULOS
            If "" = array_textbox(i).textbox.Text Or "0" = array_textbox(i).textbox.Text Then
                GoTo otro_mas1
            Else
                If capitulo_ <> array_textbox(i).capitulo Then
                    capitulo_str_urb = capitulo_str_urb & " \par " & array_textbox(i).capitulo_lb.Text & " \par "
                    capitulo_ = array_textbox(i).capitulo
                End If
                capitulo_str_urb = capitulo_str_urb & array_textbox(i).descripcion_lb.Text & " \tab " & array_textbox(i).textbox.Text & " \par "
            End If
otro_mas1:
        Next
        ' The entries from 61 to 63 are written without any chapter heading. capitulo_ is still
        ' updated here but not used for output.
        For i As Integer = 61 To 63
            'PRIMERO CREAMOS A PARTICIÓN DA CADEA QUE VAI XERANDO CAPITULOS
            If "" = array_textbox(i).textbox.Text Or "0" = array_textbox(i).textbox.Text Then
                GoTo otro_mas2
            Else
                If capitulo_ <> array_textbox(i).capitulo Then
                    capitulo_ = array_textbox(i).capitulo
                End If
                capitulo_str_cc_ss = capitulo_str_cc_ss & array_textbox(i).descripcion_lb.Text & " \tab " & array_textbox(i).textbox.Text & " \par "
            End If
otro_mas2:
        Next

        ' The PORC_ elements carry the computed amounts from the labels, while IVA, GG and BI
        ' carry the raw percentages typed in the boxes.
        texto = texto & "<CAPITULOS_CC_SS>" & capitulo_str_cc_ss & "</CAPITULOS_CC_SS>"
        texto = texto & "<CAPITULOS_EDIFICACION>" & capitulo_str_edif & "</CAPITULOS_EDIFICACION>"
        texto = texto & "<CAPITULOS_URBANIZACION>" & capitulo_str_urb & "</CAPITULOS_URBANIZACION>"
        texto = texto & "<PEM>" & lb_pem.Text & "</PEM>"
        texto = texto & "<PORC_IVA>" & lb_iva.Text & "</PORC_IVA>"
        texto = texto & "<PORC_GG>" & lb_gg.Text & "</PORC_GG>"
        texto = texto & "<PORC_BI>" & lb_bi.Text & "</PORC_BI>"

        texto = texto & "<IVA>" & tb_iva.Text & "</IVA>"
        texto = texto & "<GG>" & tb_gg.Text & "</GG>"
        texto = texto & "<BI>" & tb_bi.Text & "</BI>"

        texto = texto & "<PEC>" & lb_Pec.Text & "</PEC>"

        ' The whole body goes out as one line, followed by the closing root tag.
        sw.WriteLine(texto)
        sw.WriteLine("</informe>")
        sw.Close()
    End Sub


    ''' <summary>
    ''' gen_xslt is passed the rtf name, directorio, fichero, ruta_proyecto and the current working
    ''' directory. The transform then reads fichero.xml and fichero.xslt from the project directory
    ''' and writes fichero_gen.rtf in the system default encoding.
    ''' </summary>
    Private Sub genera_rtf()
        'zona de xeracion do rtf / 30012007

        Dim obj_funciones As funciones.funciones
        Dim directorio_ As String
        directorio_ = System.IO.Directory.GetCurrentDirectory.ToString
        obj_funciones = New funciones.funciones

        obj_funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, directorio_)

        Dim dom As XmlDocument

        Dim xmlw1 As XmlTextWriter
        Dim transformar As XslTransform
        dom = New XmlDocument
        ' With no resolver, no external resources are fetched while loading.
        dom.XmlResolver = Nothing

        Try
            dom.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch e As Exception
            ' A load failure only shows a message, and the transform below still runs on the
            ' unloaded document.
            mostrar_mensaje(e.Message, MsgBoxStyle.Exclamation)
        End Try

        ' Create the XslTransform and load the stylesheet.
        transformar = New XslTransform
        ' Create the XmlTextWriter.
        xmlw1 = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        transformar.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
        transformar.Transform(dom, Nothing, xmlw1, Nothing)
        xmlw1.Close()

    End Sub

    ''' <summary>
    ''' Replaces ñ with "nh" and strips acute accents from vowels in both cases, so "Xuño" becomes
    ''' "Xunho". Other accented letters, including Ñ, are left unchanged. VB treats Replace_Tildes
    ''' as the function's own return variable.
    ''' </summary>
    Private Function replace_tildes(ByVal texto As String) As String
        Replace_Tildes = texto
        Replace_Tildes = Replace_Tildes.Replace("ñ", "nh")
        Replace_Tildes = Replace_Tildes.Replace("á", "a")
        Replace_Tildes = Replace_Tildes.Replace("é", "e")
        Replace_Tildes = Replace_Tildes.Replace("í", "i")
        Replace_Tildes = Replace_Tildes.Replace("ó", "o")
        Replace_Tildes = Replace_Tildes.Replace("ú", "u")
        Replace_Tildes = Replace_Tildes.Replace("Á", "A")
        Replace_Tildes = Replace_Tildes.Replace("É", "E")
        Replace_Tildes = Replace_Tildes.Replace("Í", "I")
        Replace_Tildes = Replace_Tildes.Replace("Ó", "O")
        Replace_Tildes = Replace_Tildes.Replace("Ú", "U")
    End Function


    ''' <summary>
    ''' Always writes to a file named datos.xml. get_directorio_rtf also overwrites the shared
    ''' directorio field, so later montar_xml and genera_rtf calls use that directory.
    ''' </summary>
    Private Sub grabar_xml_campos()
        'el mismo xml, pero con un campo para que sea más sencillo su tratamiento
        Dim sw As StreamWriter
        Dim texto, fichero_xml As String
        fichero_xml = "datos"
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        sw = New StreamWriter(ruta_proyecto & directorio & "\" & fichero_xml & ".xml", False, System.Text.Encoding.UTF8)
        texto = "<?xml version=" & """1.0"" encoding=""utf-8"" standalone=""yes"" ?>"
        texto = texto & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & "<informe>"

        For i As Integer = 0 To 42
            Dim campo As String
            ' Element names join descripcion, capitulo and a group suffix, with spaces turned into
            ' underscores. For example, "Movemento de terras" in chapter "1" becomes
            ' Movemento_de_terras1edif.
            campo = Replace(array_textbox(i).descripcion & array_textbox(i).capitulo & "edif", " ", "_")
            texto = texto & "<" & campo & ">" & array_textbox(i).textbox.Text.ToString & "</" & campo & ">" & vbCr

        Next

        ' Indexes 43 to 61 take the urb suffix, and 62 to 63 take cc_ss.
        For i As Integer = 43 To 61
            Dim campo As String
            campo = Replace(array_textbox(i).descripcion & array_textbox(i).capitulo & "urb", " ", "_")
            texto = texto & "<" & campo & ">" & array_textbox(i).textbox.Text.ToString & "</" & campo & ">" & vbCr

        Next

        For i As Integer = 62 To 63
            Dim campo As String
            campo = Replace(array_textbox(i).descripcion & array_textbox(i).capitulo & "cc_ss", " ", "_")
            texto = texto & "<" & campo & ">" & array_textbox(i).textbox.Text.ToString & "</" & campo & ">" & vbCr
        Next

        ' Values are written raw, so empty boxes produce empty elements. Each element ends with a
        ' bare carriage return.
        texto = texto & "<iva>" & tb_iva.Text.ToString & "</iva>" & vbCr
        texto = texto & "<gg>" & tb_gg.Text.ToString & "</gg>" & vbCr
        texto = texto & "<bi>" & tb_bi.Text.ToString & "</bi>" & vbCr

        sw.WriteLine(texto)
        sw.WriteLine("</informe>")
        sw.Close()


    End Sub


End Class
