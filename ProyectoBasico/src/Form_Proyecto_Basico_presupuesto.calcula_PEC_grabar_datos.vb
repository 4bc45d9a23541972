' Keeps a building budget in step with its per-item text boxes in array_textbox, saves it and
' produces a generated RTF report. The array index ranges run through every loop: 0–42 are
' edification items, 43–60 urbanization and 61–62 the last group. grabar_datos writes the boxes to
' datos.xml and replaces the Presupuesto_basico row. It then builds the report XML (montar_xml)
' and transforms it with an XSLT into fichero_gen.rtf (genera_rtf). leer_xml_datos refills the
' boxes from datos.xml by column position, and the rescale buttons multiply every box by a ratio
' and set modificado so that closing the form saves.
Imports funciones.funciones
Imports Agentes
Imports idioma
Imports Idiomas
Imports System.IO
Imports System.Xml
Imports System.Xml.Xsl
Imports VisualizadorRTF
Imports VisualizadorRTF.RTF_funciones
Partial Public Class Form_Proyecto_Basico_presupuesto
    Inherits formulario_resx.form_resx
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    ''' <summary>
    ''' One budget item: the box holding its amount, the labels shown for its description and
    ''' chapter, and the raw descripcion/capitulo strings. grabar_xml_campos builds element names
    ''' from those strings, and montar_xml groups rows with them.
    ''' </summary>
    Structure ctrls
        Dim textbox As TextBox
        Dim descripcion As String
        Dim capitulo As String
        Dim descripcion_lb As Label
        Dim capitulo_lb As Label
    End Structure

    ''' <summary>
    ''' PEM is lb_edif + lb_urb + Label_Total_cc_ss. tb_gg and tb_bi are percentages of PEM, and
    ''' tb_iva is a percentage of PEM plus both of those amounts. Example: PEM 1000 with 13, 6 and
    ''' 21 gives 130, 60 and (1190 × 21 / 100) = 249.9, so PEC is 1439.9.
    ''' </summary>
    Private Sub calcula_PEC()
        Dim funciones As New funciones.funciones
        Dim dblPEM, iva, bi, pec, edif, urb, gg, ccss As Double
        iva = 0
        gg = 0
        bi = 0
        'Leer texto lbl_edif luego hay que darle un valor.
        If Me.lb_edif.Text <> "" Then
            ' Double.Parse throws on text that is not a number; only an empty label falls back to
            ' zero.
            edif = Double.Parse(Me.lb_edif.Text)
        Else
            edif = 0
        End If
        'leer texto lbl_urb
        If Me.lb_urb.Text <> "" Then
            urb = Double.Parse(Me.lb_urb.Text)
        Else
            urb = 0
        End If
        'leer lbl_total_cc_ss
        ccss = obten_doble(Me.Label_Total_cc_ss.Text)

        dblPEM = edif + urb + ccss
        Me.lb_pem.Text = dblPEM.ToString
        gg = (dblPEM * obten_doble(Me.tb_gg.Text)) / 100
        bi = (dblPEM * obten_doble(Me.tb_bi.Text)) / 100
        iva = ((dblPEM + bi + gg) * obten_doble(Me.tb_iva.Text)) / 100

        ' The three amounts are shown with three decimals, PEC is rounded to two and lb_pem uses
        ' the default ToString.
        Me.lb_iva.Text = Format(iva, "0.000")
        Me.lb_gg.Text = Format(gg, "0.000")
        Me.lb_bi.Text = Format(bi, "0.000")
        pec = Math.Round(dblPEM + iva + gg + bi, 2)
        Me.lb_Pec.Text = pec.ToString
    End Sub

    ''' <summary>
    ''' Multiplies all 63 boxes by relacion. Zero results are blanked rather than written as
    ''' "0.000", so montar_xml leaves them out. Example: 250 with relacion 1.2 becomes "300.000".
    ''' </summary>
    Private Sub ajusta_pem(ByVal relacion As Double)
        Dim numPEM As Double
        Dim pem As String
        Dim i As Integer
        For i = 0 To 62
            numPEM = CType(get_valor(array_textbox(i).textbox), Double)
            If numPEM = 0 Then
                pem = ""
            Else
                pem = Format(numPEM * relacion, "0.000")
            End If
            array_textbox(i).textbox.Text = pem
        Next

    End Sub

    ''' <summary>
    ''' Builds the report XML from the current box texts. Boxes whose text is empty or exactly "0"
    ''' are skipped. Each row is the label text, an RTF \tab, the value and a \par, all embedded as
    ''' plain text. A chapter heading is added only when capitulo differs from the previous written
    ''' item, so one heading per chapter needs that chapter's items next to each other in the array.
    ''' </summary>
    Private Sub montar_xml()
        Dim objWrite As StreamWriter
        Dim datos, cap_edif, cap_cc_ss, cap_urb, cap_mobil, capitulo, capitulo_anterior As String
        Dim i, x, y As Integer
        ' Overwrites fichero.xml. fichero and directorio must already be set, which grabar_datos
        ' and generar_rtf do just before the call.
        objWrite = New StreamWriter(ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)

        datos = "<?xml version=" + Chr(34) + "1.0" + Chr(34) + " encoding=" + Chr(34) + "UTF-8" + Chr(34) + " ?>"
        datos = datos + "<?xml-stylesheet href=" + Chr(34) + "24-NBE_CT-79KG.xslt" + Chr(34) + " type=" + Chr(34) + "text/xsl" + Chr(34) + "?><informe>"
        cap_edif = ""
        cap_urb = ""
        cap_mobil = ""
        cap_cc_ss = ""

        capitulo_anterior = ""
        For i = 0 To 42
            If "" = array_textbox(i).textbox.Text Or "0" = array_textbox(i).textbox.Text Then

            Else
                If capitulo_anterior <> array_textbox(i).capitulo Then
                    cap_edif = cap_edif + " \par " + CType(array_textbox(i).capitulo_lb, Label).Text + " \par "
                    capitulo_anterior = array_textbox(i).capitulo
                End If

                cap_edif = cap_edif + CType(array_textbox(i).descripcion_lb, Label).Text + " \tab " + array_textbox(i).textbox.Text + " \par "
            End If
        Next

        ' Reset so that the first urbanization row gets its heading even if its capitulo equals
        ' the last edification one.
        capitulo_anterior = ""
        'ahora urbanizacion desde 44 a trasladables
        For x = 43 To 60
            If "" = array_textbox(x).textbox.Text Or "0" = array_textbox(x).textbox.Text Then

            Else
                If capitulo_anterior <> array_textbox(x).capitulo Then
                    cap_urb = cap_urb + " \par " + CType(array_textbox(x).capitulo_lb, Label).Text + " \par "
                    capitulo_anterior = array_textbox(x).capitulo
                End If

                cap_urb = cap_urb + CType(array_textbox(x).descripcion_lb, Label).Text + " \tab " + array_textbox(x).textbox.Text + " \par "
            End If
        Next

        'por último, de trasladables a cc_ss
        For y = 61 To 62
            ' This group writes no chapter heading, only its rows.
            If "" = array_textbox(y).textbox.Text Or "0" = array_textbox(y).textbox.Text Then

            Else
                If capitulo_anterior <> array_textbox(y).capitulo Then
                    capitulo_anterior = array_textbox(y).capitulo
                End If

                cap_cc_ss = cap_cc_ss + CType(array_textbox(y).descripcion_lb, Label).Text + " \tab " + array_textbox(y).textbox.Text + " \par "
            End If
        Next

        ' PORC_* elements take the computed amounts from the labels, while IVA, GG and BI take the
        ' percentages typed in the boxes.
        datos = datos + "<CAPITULOS_CC_SS>" + cap_cc_ss + "</CAPITULOS_CC_SS>"
        datos = datos + "<CAPITULOS_EDIFICACION>" + cap_edif + "</CAPITULOS_EDIFICACION>"
        datos = datos + "<CAPITULOS_URBANIZACION>" + cap_urb + "</CAPITULOS_URBANIZACION>"
        datos = datos + "<PEM>" + Me.lb_pem.Text + "</PEM>"
        datos = datos + "<PORC_IVA>" + Me.lb_iva.Text + "</PORC_IVA>"
        datos = datos + "<PORC_GG>" + Me.lb_gg.Text + "</PORC_GG>"
        datos = datos + "<PORC_BI>" + Me.lb_bi.Text + "</PORC_BI>"
        datos = datos + "<IVA>" + Me.tb_iva.Text + "</IVA>"
        datos = datos + "<GG>" + Me.tb_gg.Text + "</GG>"
        datos = datos + "<BI>" + Me.tb_bi.Text + "</BI>"

        datos = datos + "<PEC>" + Me.lb_Pec.Text + "</PEC>"
        objWrite.WriteLine(datos)
        objWrite.WriteLine("</informe>")
        objWrite.Close()
    End Sub
    ''' <summary>
    ''' Passes the report name and paths to funciones.gen_xslt. It then loads fichero.xml, applies
    ''' fichero.xslt from the same directory and writes fichero_gen.rtf in the system default
    ''' encoding, which generar_rtf then opens.
    ''' </summary>
    Private Sub genera_rtf()
        Dim rutaEXE As String
        rutaEXE = IO.Directory.GetCurrentDirectory().ToString
        funciones.gen_xslt(fichero + ".rtf", directorio, fichero, Me.ruta_proyecto, rutaEXE)
        Dim datos_escribir As XmlTextWriter
        Dim documento As New XmlDocument
        Dim xslt_object As System.Xml.Xsl.XslTransform

        rutaEXE = IO.Directory.GetCurrentDirectory().ToString
        ' With no resolver, loading does not fetch external DTDs or entities.
        documento.XmlResolver = Nothing
        Try
            documento.Load(ruta_proyecto + Me.directorio + Path.DirectorySeparatorChar + fichero + ".xml")
        Catch ex As Exception
            ' If the XML cannot be loaded, the method stops before creating the RTF writer, so any
            ' previous _gen.rtf stays as it was.
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        xslt_object = New System.Xml.Xsl.XslTransform()
        datos_escribir = New XmlTextWriter(ruta_proyecto + Me.directorio + Path.DirectorySeparatorChar + fichero + "_gen.rtf", System.Text.Encoding.Default)
        xslt_object.Load(ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + ".xslt")
        xslt_object.Transform(documento, Nothing, datos_escribir, Nothing)
        datos_escribir.Close()
    End Sub
    ' Comprueba si hay tildes en un campo y las reemplaza
    Private Function replace_tildes(ByVal texto As String) As String
        ' Only lowercase ñ and the ten acute vowels are replaced; ñ becomes two letters, so the
        ' result can be longer than the input.
        Dim cadena As String
        cadena = texto
        cadena = cadena.Replace("ñ", "nh")
        cadena = cadena.Replace("á", "a")
        cadena = cadena.Replace("é", "e")
        cadena = cadena.Replace("í", "i")
        cadena = cadena.Replace("ó", "o")
        cadena = cadena.Replace("ú", "u")
        cadena = cadena.Replace("Á", "A")
        cadena = cadena.Replace("É", "E")
        cadena = cadena.Replace("Í", "I")
        cadena = cadena.Replace("Ó", "O")
        cadena = cadena.Replace("Ú", "U")
        Return cadena
    End Function

    ''' <summary>
    ''' The local fichero hides the form field, so the report name stays unchanged while directorio
    ''' is overwritten. Elements follow array order, with residuos inserted between boxes 60 and 61,
    ''' and iva, gg and bi come last.
    ''' </summary>
    Private Sub grabar_xml_campos()
        Dim fichero As String = "datos"
        directorio = funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        Dim objWrite As StreamWriter
        Dim datos As String
        Dim i As Integer
        Dim campo_actual As String
        objWrite = New StreamWriter(ruta_proyecto + Me.directorio + Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        datos = "<?xml version=" + Chr(34) + "1.0" + Chr(34) + " encoding=" + Chr(34) + "UTF-8" + Chr(34) + " ?>"
        datos = datos + "<?xml-stylesheet href=" + Chr(34) + "24-NBE_CT-79KG.xslt" + Chr(34) + " type=" + Chr(34) + "text/xsl" + Chr(34) + "?><informe>"
        'EDIFICACIÓN de 0 a 42
        For i = 0 To 42
            ' The element name is descripcion + capitulo + a group suffix with spaces turned into
            ' underscores. For example "Red agua" + "03" gives "Red_agua03edif".
            campo_actual = Microsoft.VisualBasic.Strings.Replace(array_textbox(i).descripcion + array_textbox(i).capitulo + "edif", " ", "_")

            datos = datos + "<" + campo_actual + ">" + array_textbox(i).textbox.Text.ToString + "</" + campo_actual + ">" + vbCr

        Next

        'URBANIZACION desde 43 a 60
        For i = 43 To 60
            campo_actual = Microsoft.VisualBasic.Strings.Replace(array_textbox(i).descripcion + array_textbox(i).capitulo + "urb", " ", "_")
            datos = datos + "<" + campo_actual + ">" + array_textbox(i).textbox.Text.ToString + "</" + campo_actual + ">" + vbCr
        Next
        'GESTIÓN DE RESIDUOS del proyecto básico, si el fichero leído la tenía
        datos = datos + residuos

        'trasladables de 61 a 62
        For i = 61 To 62
            ' residuos was appended just before this loop, so its element sits at column 61, the
            ' column leer_xml_datos skips when it sees 67 columns.
            campo_actual = Microsoft.VisualBasic.Strings.Replace(array_textbox(i).descripcion + array_textbox(i).capitulo + "cc_ss", " ", "_")

            datos = datos + "<" + campo_actual + ">" + array_textbox(i).textbox.Text.ToString + "</" + campo_actual + ">" + vbCr
        Next

        datos = datos + "<iva>" + Me.tb_iva.Text.ToString + "</iva>" + vbCr
        datos = datos + "<gg>" + Me.tb_gg.Text.ToString + "</gg>" + vbCr
        datos = datos + "<bi>" + Me.tb_bi.Text.ToString + "</bi>" + vbCr

        objWrite.WriteLine(datos)
        objWrite.WriteLine("</informe>")
        objWrite.Close()
    End Sub
    Private Sub leer_xml_datos()
        Dim fichero As String = "datos"
        directorio = funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        Dim myDataSet As DataSet = New DataSet()
        Dim i As Integer
        If System.IO.File.Exists(ruta_proyecto + Me.directorio + Path.DirectorySeparatorChar + fichero + ".xml") Then
            myDataSet.ReadXml(ruta_proyecto + Me.directorio + Path.DirectorySeparatorChar + fichero + ".xml")
        End If

        ' Values are read back by column position, so element order in grabar_xml_campos must
        ' follow array order. If the file is missing, Tables(0) throws and every box is cleared.
        ' The basic project's window saves one more box (residues, column 61) before the last two;
        ' it is kept for grabar_xml_campos to write back.
        For i = 0 To 62
            Try
                ' 67 columns means 63 boxes + the residue element + iva, gg and bi. In that case
                ' boxes 61 and 62 read columns 62 and 63; otherwise every box reads its own index.
                ' residuos keeps its previous value when the file has no residue column.
                If i = 61 And myDataSet.Tables(0).Columns.Count = 67 Then residuos = "<" + myDataSet.Tables(0).Columns(61).ColumnName + ">" + myDataSet.Tables(0).Rows(0)(61).ToString + "</" + myDataSet.Tables(0).Columns(61).ColumnName + ">" + vbCr
                Me.array_textbox(i).textbox.Text = myDataSet.Tables(0).Rows(0)(If(i > 60 And myDataSet.Tables(0).Columns.Count = 67, i + 1, i)).ToString
            Catch ex As Exception
                array_textbox(i).textbox.Text = ""
            End Try
        Next
        'LEER IVA GG y bi POR FIN:
        Try
            ' These are read by name, so their position does not matter; if a column is missing,
            ' the remaining boxes keep their current text.
            Me.tb_iva.Text = myDataSet.Tables(0).Rows(0)("iva").ToString
            Me.tb_gg.Text = myDataSet.Tables(0).Rows(0)("gg").ToString
            Me.tb_bi.Text = myDataSet.Tables(0).Rows(0)("bi").ToString
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves, then records state 1 and raises evento_estado.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        grabar_estado()
    End Sub
    ''' <summary>
    ''' grabaValoresBD stores lb_pem and lb_Pec as currently displayed; calcula_PEC is not run here.
    ''' fichero and directorio are looked up again because grabar_xml_campos used a local file name.
    ''' </summary>
    Private Sub grabar_datos()
        grabar_xml_campos()
        grabaValoresBD()
        fichero = funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        directorio = funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()

    End Sub
    ' Grabamos los valores en la tabla Presupuesto_basico
    Private Sub grabaValoresBD()

        ' Presupuesto_basico is kept to one row: every row is deleted, then the new one is
        ' inserted. pem and pec come from the label text with single quotes doubled; iva, gg and
        ' bi are the box percentages written with Double.ToString.
        Dim iva As Double = 0
        Dim bi, gg As Double
        bi = 0
        gg = 0

        oAcceso_datos.conexion = Me.conexion_p

        iva = obten_doble(Me.tb_iva.Text)
        bi = obten_doble(Me.tb_bi.Text)
        gg = obten_doble(Me.tb_gg.Text)

        oAcceso_datos.ejecuta_actualizacion("delete from Presupuesto_basico")

        oAcceso_datos.ejecuta_actualizacion("insert into Presupuesto_basico (pem,pec,iva,gastos_gen,beneficio_ind) values ('" + Me.lb_pem.Text.Replace("'", "''") + "','" + Me.lb_Pec.Text.Replace("'", "''") + "','" + iva.ToString + "','" + gg.ToString + "','" + bi.ToString + "')")

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        generar_rtf()
    End Sub

    ''' <summary>
    ''' Writes state 1 for this form and language and clears modificado, so Form_Closing will not
    ''' save again.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.grabar_estado(Me.Id_Form, idiomaToInt(), 1, conexion_p)
        Me.modificado = False
        RaiseEvent evento_estado("presupuesto")
    End Sub
    ''' <summary>
    ''' Same as grabar_estado but writes state 2; Button3 uses it after saving.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.grabar_estado(Me.Id_Form, idiomaToInt(), 2, conexion_p)
        Me.modificado = False
        RaiseEvent evento_estado("presupuesto")
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    Private Sub Label56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label56.Click
        Me.Close()
    End Sub



    ''' <summary>
    ''' Rebuilds and shows the report from the current form without writing datos.xml or the
    ''' database. Any earlier viewer is closed first, so only one stays open, and the new one opens
    ''' under this form's MDI parent at the same position.
    ''' </summary>
    Private Sub generar_rtf()
        fichero = get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Unsaved changes are saved automatically with state 1; this handler never cancels the close.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' The user types a target PEM, and the ratio target / current scales every box. Example: a
    ''' current value of 1000 and an entry of 1200 give relacion 1.2. Both values must be positive,
    ''' which also avoids dividing by zero.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim actual As Double = obten_doble(lb_pem.Text)
        Dim valor As Double = obten_doble(InputBox(Button1.Text, Me.Text, lb_pem.Text))
        If actual > 0 And valor > 0 Then ajustar(valor / actual)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same as Button1, but the ratio is taken from lb_Pec and the entered value.
        Dim actual As Double = obten_doble(lb_Pec.Text)
        Dim valor As Double = obten_doble(InputBox(Button2.Text, Me.Text, lb_Pec.Text))
        If actual > 0 And valor > 0 Then ajustar(valor / actual)
    End Sub

    ''' <summary>
    ''' Order matters: the boxes are scaled first, then the totals are recomputed. modificado is
    ''' then set so that closing the form saves the change.
    ''' </summary>
    Private Sub ajustar(ByVal relacion As Double)
        ajusta_pem(relacion)
        calcula_PEC()
        modificado = True
    End Sub
End Class
