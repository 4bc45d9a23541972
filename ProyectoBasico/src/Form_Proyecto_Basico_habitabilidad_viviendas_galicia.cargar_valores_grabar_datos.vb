' Loads, saves and reports a housing habitability checklist made of yes/no radio pairs and text
' boxes whose values are kept in the habitabilidad_textbox, habitabilidad_radio and habitabilidad
' tables of the project database. cargar_rb must run before cargar_valores, because it fills
' array_radio and tags each radio with the index that the stored radio rows refer to. Saving
' deletes and rewrites those three tables, then builds an XML report from the current controls and
' turns it into an RTF document through an XSLT stylesheet; previewing runs only the XML and RTF
' steps. The report's file and directory names live in the shared fichero and directorio fields,
' which must be set before montar_xml and genera_rtf run.
#Region "Imports"
Imports System.Xml
Imports System.Xml.Xsl
Imports funciones
Imports funciones.funciones
Imports formulario_resx
#End Region

Partial Public Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx


#Region "Declaraciones"
    ''' <summary>
    ''' One yes/no question: the two radio buttons that answer it and the expected answer, which
    ''' cargar_rb sets to "SI" or "NO".
    ''' </summary>
    Structure rd_habitabilidad
        Dim rd_si As controles.control_radio_flat
        Dim rd_no As controles.control_radio_flat
        Dim opcion As String
        Dim bool_cumple As Boolean
    End Structure
    ''' <summary>
    ''' One numeric field: its text box and the limit it is compared against, which the
    ''' bedroom-count handlers change for entries 2 and 3.
    ''' </summary>
    Structure tb_habitabilidad
        Dim textbox As TextBox
        Dim valor_normativa As Double
        Dim operacion As String
        Dim bool_cumple As Boolean
    End Structure
#End Region

#Region "Variables formularios"

#End Region
#Region "Propiedades formularios"

#End Region
#Region "Públicas"

#End Region

#Region "Constructores y destructores"

#End Region
#Region "Eventos"
#End Region
#Region "Delegados"
    ''' <summary>
    ''' Signature matching the evento_estado raise below, which passes the menu name "memoria" after
    ''' the form's status is saved.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
#End Region
#Region "Funciones privadas"

    ''' <summary>
    ''' Fills the first 47 entries of array_radio with the yes/no radio pairs, so array_radio must
    ''' already hold at least 47 elements.
    ''' </summary>
    Private Sub cargar_rb()
        array_radio(0).rd_si = rd_si_1
        array_radio(1).rd_si = rd_si_2
        array_radio(2).rd_si = rd_si_3
        array_radio(3).rd_si = rd_si_4
        array_radio(4).rd_si = rd_si_5
        array_radio(5).rd_si = rd_si_6
        array_radio(6).rd_si = rd_si_7
        array_radio(7).rd_si = rd_si_8
        array_radio(8).rd_si = rd_si_9
        array_radio(9).rd_si = rd_si_10
        array_radio(10).rd_si = rd_si_11
        array_radio(11).rd_si = rd_si_12
        array_radio(12).rd_si = rd_si_13
        array_radio(13).rd_si = rd_si_14
        array_radio(14).rd_si = rd_si_15
        array_radio(15).rd_si = rd_si_16
        array_radio(16).rd_si = rd_si_17
        array_radio(17).rd_si = rd_si_18
        array_radio(18).rd_si = rd_si_19
        array_radio(19).rd_si = rd_si_20
        array_radio(20).rd_si = rd_si_21
        array_radio(21).rd_si = rd_si_22
        array_radio(22).rd_si = rd_si_23
        array_radio(23).rd_si = rd_si_24
        array_radio(24).rd_si = rd_si_25
        array_radio(25).rd_si = rd_si_26
        array_radio(26).rd_si = rd_si_27
        array_radio(27).rd_si = rd_si_28
        array_radio(28).rd_si = rd_si_29
        array_radio(29).rd_si = rd_si_30
        array_radio(30).rd_si = rd_si_31
        array_radio(31).rd_si = rd_si_32
        array_radio(32).rd_si = rd_si_33
        array_radio(33).rd_si = rd_si_34
        array_radio(34).rd_si = rd_si_35
        array_radio(35).rd_si = rd_si_36
        array_radio(36).rd_si = rd_si_37
        array_radio(37).rd_si = rd_si_38
        array_radio(38).rd_si = rd_si_39
        array_radio(39).rd_si = rd_si_40
        array_radio(40).rd_si = rd_si_41
        array_radio(41).rd_si = rd_si_42
        array_radio(42).rd_si = rd_si_43
        array_radio(43).rd_si = rd_si_44
        array_radio(44).rd_si = rd_si_45
        array_radio(45).rd_si = rd_si_46
        array_radio(46).rd_si = rd_si_47

        array_radio(0).rd_no = rd_no_1
        array_radio(1).rd_no = rd_no_2
        array_radio(2).rd_no = rd_no_3
        array_radio(3).rd_no = rd_no_4
        array_radio(4).rd_no = rd_no_5
        array_radio(5).rd_no = rd_no_6
        array_radio(6).rd_no = rd_no_7
        array_radio(7).rd_no = rd_no_8
        array_radio(8).rd_no = rd_no_9
        array_radio(9).rd_no = rd_no_10
        array_radio(10).rd_no = rd_no_11
        array_radio(11).rd_no = rd_no_12
        array_radio(12).rd_no = rd_no_13
        array_radio(13).rd_no = rd_no_14
        array_radio(14).rd_no = rd_no_15
        array_radio(15).rd_no = rd_no_16
        array_radio(16).rd_no = rd_no_17
        array_radio(17).rd_no = rd_no_18
        array_radio(18).rd_no = rd_no_19
        array_radio(19).rd_no = rd_no_20
        array_radio(20).rd_no = rd_no_21
        array_radio(21).rd_no = rd_no_22
        array_radio(22).rd_no = rd_no_23
        array_radio(23).rd_no = rd_no_24
        array_radio(24).rd_no = rd_no_25
        array_radio(25).rd_no = rd_no_26
        array_radio(26).rd_no = rd_no_27
        array_radio(27).rd_no = rd_no_28
        array_radio(28).rd_no = rd_no_29
        array_radio(29).rd_no = rd_no_30
        array_radio(30).rd_no = rd_no_31
        array_radio(31).rd_no = rd_no_32
        array_radio(32).rd_no = rd_no_33
        array_radio(33).rd_no = rd_no_34
        array_radio(34).rd_no = rd_no_35
        array_radio(35).rd_no = rd_no_36
        array_radio(36).rd_no = rd_no_37
        array_radio(37).rd_no = rd_no_38
        array_radio(38).rd_no = rd_no_39
        array_radio(39).rd_no = rd_no_40
        array_radio(40).rd_no = rd_no_41
        array_radio(41).rd_no = rd_no_42
        array_radio(42).rd_no = rd_no_43
        array_radio(43).rd_no = rd_no_44
        array_radio(44).rd_no = rd_no_45
        array_radio(45).rd_no = rd_no_46
        array_radio(46).rd_no = rd_no_47

        ' Every question expects "SI" except entries 26 and 39, which expect "NO".
        array_radio(0).opcion = "SI"
        array_radio(1).opcion = "SI"
        array_radio(2).opcion = "SI"
        array_radio(3).opcion = "SI"
        array_radio(4).opcion = "SI"
        array_radio(5).opcion = "SI"
        array_radio(6).opcion = "SI"
        array_radio(7).opcion = "SI"
        array_radio(8).opcion = "SI"
        array_radio(9).opcion = "SI"
        array_radio(10).opcion = "SI"
        array_radio(11).opcion = "SI"
        array_radio(12).opcion = "SI"
        array_radio(13).opcion = "SI"
        array_radio(14).opcion = "SI"
        array_radio(15).opcion = "SI"
        array_radio(16).opcion = "SI"
        array_radio(17).opcion = "SI"
        array_radio(18).opcion = "SI"
        array_radio(19).opcion = "SI"
        array_radio(20).opcion = "SI"
        array_radio(21).opcion = "SI"
        array_radio(22).opcion = "SI"
        array_radio(23).opcion = "SI"
        array_radio(24).opcion = "SI"
        array_radio(25).opcion = "SI"
        array_radio(26).opcion = "NO"
        array_radio(27).opcion = "SI"
        array_radio(28).opcion = "SI"
        array_radio(29).opcion = "SI"
        array_radio(30).opcion = "SI"
        array_radio(31).opcion = "SI"
        array_radio(32).opcion = "SI"
        array_radio(33).opcion = "SI"
        array_radio(34).opcion = "SI"
        array_radio(35).opcion = "SI"
        array_radio(36).opcion = "SI"
        array_radio(37).opcion = "SI"
        array_radio(38).opcion = "SI"
        array_radio(39).opcion = "NO"
        array_radio(40).opcion = "SI"
        array_radio(41).opcion = "SI"
        array_radio(42).opcion = "SI"
        array_radio(43).opcion = "SI"
        array_radio(44).opcion = "SI"
        array_radio(45).opcion = "SI"
        array_radio(46).opcion = "SI"

        ' The zero-based index stored in each Tag is the key written to and read from
        ' habitabilidad_radio. For example, rd_si_1 and rd_no_1 both get tag "0".
        For i As Integer = 0 To array_radio.Length() - 1
            array_radio(i).rd_si.Tag = i.ToString
            array_radio(i).rd_no.Tag = i.ToString

        Next

    End Sub
    ''' <summary>
    ''' Restores the form from the project database and also loads the Datos_Proyecto row that
    ''' montar_xml later reads for the municipality. It relies on array_textbox and array_radio
    ''' already being filled.
    ''' </summary>
    Private Sub cargar_valores()
        Dim a As String
        Dim contador, tag As Integer
        oAcceso_datos.conexion = oConn_P
        ' Text box rows store a one-based tag, so tag 1 fills array_textbox(0). Rows whose tag is
        ' null or empty are skipped.
        oDataset_textbox = oAcceso_datos.ejecuta_consulta("SELECT * FROM habitabilidad_textbox", error_txt)
        For contador = 0 To oDataset_textbox.Tables(0).Rows.Count - 1
            a = FixNull(oDataset_textbox.Tables(0).Rows(contador)("tag"))
            If a <> "" Then
                tag = CType(oDataset_textbox.Tables(0).Rows(contador)("tag"), Integer)
                array_textbox(tag - 1).textbox.Text = FixNull(oDataset_textbox.Tables(0).Rows(contador)("valor"))
            End If
        Next
        ' Radio rows store the zero-based index set by cargar_rb, so they index array_radio
        ' directly without subtracting one.
        oDataset_radio = oAcceso_datos.ejecuta_consulta("SELECT * FROM habitabilidad_radio", error_txt)
        For contador = 0 To oDataset_radio.Tables(0).Rows.Count - 1
            a = FixNull(oDataset_radio.Tables(0).Rows(contador)("tag"))
            If a <> "" Then
                tag = CType(oDataset_radio.Tables(0).Rows(contador)("tag"), Integer)
                ' A true valor checks the "SI" button and any other value checks "NO". Questions
                ' with no row keep whatever state the designer gave them.
                If oDataset_radio.Tables(0).Rows(contador)("valor") Then
                    array_radio(tag).rd_si.Checked = True
                Else
                    array_radio(tag).rd_no.Checked = True
                End If
            End If

        Next

        ' Only the first row of habitabilidad is read. It holds the bedroom count and the signing
        ' date.
        odataset_otros = oAcceso_datos.ejecuta_consulta("SELECT * FROM habitabilidad", error_txt)
        If odataset_otros.Tables("tabla").Rows.Count > 0 Then
            ComboBox1.Text = FixNull(odataset_otros.Tables("tabla").Rows(0)("numero_dorm"))
            DateTimePicker2.Value = FixNull(odataset_otros.Tables("tabla").Rows(0)("fecha"))
        End If
        ' Embedded double quotes in the project path are doubled so the value stays inside the
        ' quoted SQL literal.
        odataset_general = oAcceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto where ruta_proyecto = """ & ruta_proyecto.Replace("""", """""") & """", error_txt)


    End Sub
    ''' <summary>
    ''' Maps the selected bedroom count to the two limits used by entries 2 and 3 and shows the
    ''' first limit in Label18. For example, "3" gives 18 and 20. Any other selection leaves the
    ''' limits and the label unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim a As String
        a = ComboBox1.SelectedItem.ToString
        Dim valor As String
        Dim valor2 As String
        Select Case a
            Case "1"
                Label18.Text = "14,00 m²"
                array_textbox(2).valor_normativa = 14
                array_textbox(3).valor_normativa = 16
            Case "2"
                Label18.Text = "16,00 m²"
                array_textbox(2).valor_normativa = 16
                array_textbox(3).valor_normativa = 18
            Case "3"
                Label18.Text = "18,00 m²"
                array_textbox(2).valor_normativa = 18
                array_textbox(3).valor_normativa = 20
            Case "4"
                Label18.Text = "20,00 m²"
                array_textbox(2).valor_normativa = 20
                array_textbox(3).valor_normativa = 22
        End Select


        ' Blanking and then restoring tb_hab_8 and tb_hab_9 makes each text change twice, so their
        ' TextChanged handlers run again against the new limits. A box that is already empty sees
        ' no change.
        valor = tb_hab_8.Text
        valor2 = tb_hab_9.Text
        tb_hab_8.Text = ""
        tb_hab_9.Text = ""
        tb_hab_8.Text = valor
        tb_hab_9.Text = valor2

        ComboBox1.Focus()
    End Sub
    ''' <summary>
    ''' Saving marks the form with status 1. WinButton3 saves and marks it with status 2 instead.
    ''' </summary>
    Private Sub boton_grabar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles boton_grabar.Click

        grabar_datos()
        grabar_estado()
    End Sub
    ''' <summary>
    ''' Rewrites the three habitabilidad tables from the controls, then regenerates the XML and RTF
    ''' report. Each table is cleared first, so the database ends up holding only what the form
    ''' shows now.
    ''' </summary>
    Private Sub grabar_datos()
        oAcceso_datos.conexion = oConn_P
        Dim a As String
        Dim comando_sql() As String
        Dim c, t As Integer
        ' ReDim with upper bound Length gives Length + 1 slots: slot 0 holds the delete and slot c
        ' + 1 holds the insert for text box c. Slots for empty text boxes are left unset.
        ReDim comando_sql(array_textbox.Length)
        Dim sql As String
        comando_sql(0) = "delete from habitabilidad_textbox"
        ' The stored tag is the text box's own Tag, which cargar_valores treats as one-based.
        For c = 0 To array_textbox.Length() - 1

            If array_textbox(c).textbox.Text <> "" Then
                comando_sql(c + 1) = "INSERT INTO habitabilidad_textbox (tag,valor) VALUES (""" & CType(array_textbox(c).textbox, TextBox).Tag & """,""" & array_textbox(c).textbox.Text.Replace("""", """""") & """)"
            End If
        Next
        a = oAcceso_datos.ejecuta_multiples_actualizaciones(comando_sql)
        '' datos radios
        ReDim comando_sql(array_radio.Length)
        comando_sql(0) = "DELETE FROM habitabilidad_radio"
        For t = 0 To array_radio.Length - 1
            ' A question is stored only when one of its buttons is checked, so unanswered
            ' questions stay unanswered after a reload.
            If CType(array_radio(t).rd_si, RadioButton).Checked Or CType(array_radio(t).rd_no, RadioButton).Checked Then

                ' Only the "SI" button's tag and checked state are written. A row with False means
                ' "NO" was chosen.
                comando_sql(t + 1) = "INSERT INTO habitabilidad_radio (tag,valor) values(""" & CType(array_radio(t).rd_si, RadioButton).Tag & """," & CType(array_radio(t).rd_si, RadioButton).Checked.ToString & ")"

            End If
        Next
        a = oAcceso_datos.ejecuta_multiples_actualizaciones(comando_sql)

        ' The modified flag is cleared before the habitabilidad row is rewritten and before the
        ' report is rebuilt.
        modificado = False

        sql = "DELETE FROM habitabilidad"
        a = oAcceso_datos.ejecuta_actualizacion(sql)
        ' The date is written with ToShortDateString, so its text follows the current culture's
        ' short date format.
        sql = "INSERT INTO habitabilidad (numero_dorm,fecha) values (""" & ComboBox1.Text.ToString.Replace("""", """""") & """,""" & DateTimePicker2.Value.ToShortDateString & """)"
        a = oAcceso_datos.ejecuta_actualizacion(sql)

        ' The report's file and directory names come from the catalog connection for this form and
        ' the current language. montar_xml and genera_rtf read them from these fields.
        fichero = get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()

    End Sub

    ''' <summary>
    ''' Rebuilds the report from the controls as they are now, without saving to the database, so
    ''' the preview includes unsaved edits.
    ''' </summary>
    Private Sub boton_visualizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles boton_visualizar.Click

        fichero = get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)

    End Sub
    ''' <summary>
    ''' Writes fichero.xml under the project path and report directory, replacing any existing file.
    ''' Its content is an informe root built from the text boxes, the radio answers, the renovation
    ''' flag and the signing line.
    ''' </summary>
    Private Sub montar_xml()
        Dim odataset As DataSet
        Dim sw As System.IO.StreamWriter
        ' The writer is opened before the Try, and the Finally closes it even when building the
        ' content throws.
        sw = New System.IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Try
        Dim tabla As DataTable
        Dim c As Integer
        Dim dato As String
        Dim codigo As String
        codigo = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The stylesheet reference is a processing instruction only. The RTF itself is produced
        ' later in genera_rtf from fichero.xslt.
        codigo = codigo & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        For c = 0 To array_textbox.Length() - 1
            ' The third text box's element name carries the bedroom count, for example valor_3_2
            ' for two bedrooms. If the combo shows anything other than 1 to 4, no element is
            ' written for it.
            If c = 2 Then
                dato = ComboBox1.Text
                Select Case dato
                    Case "1"
                        codigo = codigo & "<valor_3_1>" & array_textbox(c).textbox.Text & "</valor_3_1>"
                    Case "2"
                        codigo = codigo & "<valor_3_2>" & array_textbox(c).textbox.Text & "</valor_3_2>"
                    Case "3"
                        codigo = codigo & "<valor_3_3>" & array_textbox(c).textbox.Text & "</valor_3_3>"
                    Case "4"
                        codigo = codigo & "<valor_3_4>" & array_textbox(c).textbox.Text & "</valor_3_4>"
                End Select
            Else
                ' Element names are one-based, so array_textbox(0) becomes valor_1.
                codigo = codigo & "<valor_" & (c + 1).ToString & ">" & array_textbox(c).textbox.Text & "</valor_" & (c + 1).ToString & ">"

            End If
        Next
        ' Each question becomes si_no1, si_no2 and so on, holding SI, NO or nothing when neither
        ' button is checked.
        For c = 0 To array_radio.Length() - 1

            If CType(array_radio(c).rd_si, RadioButton).Checked Then
                codigo = codigo & "<si_no" & (c + 1).ToString & ">SI</si_no" & (c + 1).ToString & ">"
            Else
                If CType(array_radio(c).rd_no, RadioButton).Checked Then
                    codigo = codigo & "<si_no" & (c + 1).ToString & ">NO</si_no" & (c + 1).ToString & ">"
                Else
                    codigo = codigo & "<si_no" & (c + 1).ToString & "></si_no" & (c + 1).ToString & ">"
                End If
            End If

        Next
        oAcceso_datos.conexion = oConn_P
        ' The renovation marker is written only when the query reports no error and returns at
        ' least one row. A true Reforma writes "X", and otherwise blanks are written.
        odataset = oAcceso_datos.ejecuta_consulta("Select Reforma from Pro_Nec_Dat_Fin", error_txt)
        If error_txt = "" Then
            tabla = odataset.Tables(0)
            If tabla.Rows.Count > 0 Then
                If CBool(tabla.Rows(0)("Reforma")) Then
                    codigo = codigo & "<reforma> X </reforma>"
                Else
                    codigo = codigo & "<reforma>  </reforma>"
                End If
            End If
            tabla = Nothing
        End If
        ' For language 1, Galician month names replace the meses array. Otherwise meses keeps the
        ' value it already had.
        If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
        ' Builds "municipality, a day de month de year" from the first Datos_Proyecto row, so
        ' cargar_valores must have loaded odataset_general first. Month 3 picks meses(2).
        codigo = codigo & "<fecha_firma_lugar>" & odataset_general.Tables(0).Rows(0)("municipio").ToString & ", a " & DateTimePicker2.Value.Day.ToString & " de " & meses(DateTimePicker2.Value.Month - 1) & " de " & DateTimePicker2.Value.Year.ToString & "</fecha_firma_lugar>"

        ' The whole assembled string goes through pasar_texto_a_texto_xml_rtf_acentos before it is
        ' written.
        codigo = pasar_texto_a_texto_xml_rtf_acentos(codigo)

        sw.WriteLine(codigo)
        ' The closing root tag is written separately, after the converted body.
        sw.WriteLine("</informe>")
        Finally
            sw.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Produces fichero_gen.rtf by applying fichero.xslt to fichero.xml. Any load or transform
    ''' failure shows a message and stops before the symbol replacement.
    ''' </summary>
    Private Sub genera_rtf()
        Dim ruta_aplicacion As String
        ruta_aplicacion = System.IO.Directory.GetCurrentDirectory.ToString
        ' Prepares the stylesheet through gen_xslt from the fichero.rtf template, the report
        ' directory, the project path and the current working directory.
        Me.funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, ruta_aplicacion)

        Dim doc As XmlDocument
        doc = New XmlDocument
        ' With no resolver set, loading the XML does not fetch any external resources it refers
        ' to.
        doc.XmlResolver = Nothing
        Try
            doc.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' The default encoding of the system is used for the RTF output. The writer is closed in
        ' the inner Finally so the file is released even when the transform fails.
        Dim xsl As XslTransform
        xsl = New XslTransform
        Try

            Dim escritor As XmlTextWriter = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            Try
                xsl.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
                xsl.Transform(doc, Nothing, escritor, Nothing)
            Finally
                escritor.Close()
            End Try
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' The output keeps ">" escaped as "&gt;", so it is put back once the file exists.
        If System.IO.File.Exists(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf") Then
            Dim funciones As New funciones.funciones
            Me.funciones.reemplaza_simbolo_en_rtf(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", "&gt;", ">")
        End If

    End Sub
    ''' <summary>
    ''' Records status 1 for this form and language, then raises evento_estado with "memoria" so
    ''' listeners can refresh that menu.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub
    ''' <summary>
    ''' Same as grabar_estado but records status 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)
        RaiseEvent evento_estado("memoria")

    End Sub
    ''' <summary>
    ''' Saves everything and then marks the form with status 2.
    ''' </summary>
    Private Sub WinButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WinButton3.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click

        Me.Close()
    End Sub
    ''' <summary>
    ''' This handler is the one wired to ComboBox1, and its body matches
    ''' ComboBox1_SelectedIndexChanged. Any change to the bedroom limits has to be made in both
    ''' places to keep them alike.
    ''' </summary>
    Private Sub Control_combo_flat1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        Dim a As String
        a = ComboBox1.SelectedItem.ToString
        Dim valor As String
        Dim valor2 As String
        Select Case a
            Case "1"
                Label18.Text = "14,00 m²"
                array_textbox(2).valor_normativa = 14
                array_textbox(3).valor_normativa = 16
            Case "2"
                Label18.Text = "16,00 m²"
                array_textbox(2).valor_normativa = 16
                array_textbox(3).valor_normativa = 18
            Case "3"
                Label18.Text = "18,00 m²"
                array_textbox(2).valor_normativa = 18
                array_textbox(3).valor_normativa = 20
            Case "4"
                Label18.Text = "20,00 m²"
                array_textbox(2).valor_normativa = 20
                array_textbox(3).valor_normativa = 22
        End Select


        ' Reassigning the texts makes the limit checks on tb_hab_8 and tb_hab_9 run again with the
        ' new values.
        valor = tb_hab_8.Text
        valor2 = tb_hab_9.Text
        tb_hab_8.Text = ""
        tb_hab_9.Text = ""
        tb_hab_8.Text = valor
        tb_hab_9.Text = valor2

        ComboBox1.Focus()



    End Sub

    Private Sub rd_si_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rd_si_2.CheckedChanged

    End Sub
    Private Sub rd_no_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rd_no_2.CheckedChanged

    End Sub

    Private Sub rd_si_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rd_si_1.CheckedChanged


    End Sub
    Private Sub rd_no_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rd_no_1.CheckedChanged

    End Sub

#End Region
#Region "Funciones Friends"

#End Region


    ''' <summary>
    ''' Sets the shared name fields first, because montar_xml and genera_rtf build every path from
    ''' them.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
    End Sub
End Class
