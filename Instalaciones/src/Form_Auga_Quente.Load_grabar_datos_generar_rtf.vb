' Runs the hot-water installation form: on load it builds the dynamic and static panels, fills
' them with stored values, and builds an editable list of appliances (name, location, flow) whose
' location choices come from the project's rooms. Saving writes the panels, the one hand-made
' textbox and the appliance list back to the project database, then builds a report. The report is
' an XML file, linked to a same-named .xslt, that oXML.gen_rtf turns into the document. The
' members share acceso_bd and error_txt and switch its connection between oConn_Cat and oConn_P.
' Because of that, each query sets the connection it needs first. Load must run carga_locales
' before carga_lista, because the location combos are filled from ArrayLocales.
Partial Public Class Form_Auga_Quente
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Rebuilds panel_din and re-applies the language texts to every panel without reloading
    ''' values. Generated panels get True and static panels get False, the same flag Load passes for
    ''' static panels.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        Dim i As Integer
        For i = 0 To paneles_control.Length - 1
            If Not (paneles_control(i).panel Is Nothing) Then
                panel_din.cargar_idioma_en_paneles(paneles_control(i).panel, paneles_control(i).tabla, True)
            End If
        Next

        Dim j As Integer
        For j = 0 To paneles_estaticos.Length - 1
            panel_din.cargar_idioma_en_paneles(paneles_estaticos(j).panel, paneles_estaticos(j).tabla, False)
        Next
    End Sub
    ''' <summary>
    ''' Order matters here: paneles_control and tex_box_no_generados must be filled before panel_din
    ''' is created and values are read, and the rooms must be loaded before the appliance list.
    ''' </summary>
    Private Sub frm_instal_aguacalsan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargar_paneis_Vaillant()
        crea_tablas_Vaillant()
        cargar_paneles_estaticos()
        cargar_controles_estaticos()
        ' Created after the Vaillant panels and tables are prepared, and given pnl_tipo_xerador.
        oVaillant = New Vaillant(oConn_Cat, oConn_G, oConn_P, pnl_tipo_xerador, id_proyecto)
        inicializaSistemaSolar()


        ' A zero size keeps this panel out of view without touching its Visible property.
        pnl_des_datos_vaillant.Size = New System.Drawing.Size(0, 0)

        paneles(0) = Panel1
        paneles(1) = pnl_xeracion_calor
        paneles(2) = Panel2
        paneles(3) = Panel3
        paneles(4) = Panel4
        ' hide pnl_caldeiras_vaillant

        pnl_caldeiras_vaillant.Visible = False
        ' hide all pannels
        Dim i As Integer
        ' All five navigation panels share one position at (20, 28), so only the visible one
        ' shows; panel_actual records which one that is.
        For i = 0 To paneles.Length - 1
            ' hide every panel
            paneles(i).Visible = False
            paneles(i).Top = 28
            paneles(i).Left = 20

        Next
        paneles(0).Visible = True


        panel_actual = 0
        cargar_controles_paneles()
        cargar_controles_no_almacenados()
        ' Created here, after cargar_controles_paneles, so it receives the filled paneles_control
        ' array.
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)

        For i = 0 To paneles_control.Length - 1
            If Not (paneles_control(i).panel Is Nothing) Then
                ' carga_panel_form builds the controls for the panel's table first, and
                ' carga_valores then fills them, so the two calls must stay in this order.
                panel_din.carga_panel_form(paneles_control(i).panel, paneles_control(i).tabla)
                panel_din.carga_valores(paneles_control(i).panel, paneles_control(i).tabla)
            End If
        Next

        'restore the values of the non generated textboxes
        For i = 0 To tex_box_no_generados.Length - 1
            Dim sNombre As String
            Dim sContenido As String
            sNombre = tex_box_no_generados(i).nombre
            sContenido = obtener_valor(sNombre, tex_box_no_generados(i).tabla)
            tex_box_no_generados(i).textbox.Text = sContenido
        Next


        Dim j As Integer
        ' Static panels already have their controls, so they only get language texts and stored
        ' values.
        For j = 0 To paneles_estaticos.Length - 1
            panel_din.cargar_idioma_en_paneles(paneles_estaticos(j).panel, paneles_estaticos(j).tabla, False)
            panel_din.carga_valores(paneles_estaticos(j).panel, paneles_estaticos(j).tabla)
        Next

        carga_locales()
        carga_lista("Ins_Agu_Cal_Apa_Tab")

        eventos_paneles(Panel1)
        eventos_paneles(Panel2)
        eventos_paneles(Panel3)
        eventos_paneles(Panel4)


    End Sub
    ''' <summary>
    ''' Loads the project's rooms, ordered by level, into ArrayLocales. The position of a room in
    ''' this array is also its index in every location combo that numero_aparatos builds.
    ''' </summary>
    Private Sub carga_locales()

        acceso_bd.conexion = oConn_P
        ds_locales = acceso_bd.ejecuta_consulta("select * from Pro_Nec_Niv_Loc_Tab order by id_nivel", error_txt)

        If error_txt = "" Then
            ' With no rows or a query error, ArrayLocales keeps whatever size it had before.
            If ds_locales.Tables(0).Rows.Count > 0 Then
                With ds_locales.Tables(0)
                    ReDim ArrayLocales(.Rows.Count - 1)
                    Dim i As Integer
                    For i = 0 To .Rows.Count - 1
                        ArrayLocales(i).id = .Rows(i).Item("id")
                        ArrayLocales(i).id_planta = .Rows(i).Item("id_nivel")
                        ArrayLocales(i).sNombre = funciones.FixNull(.Rows(i).Item("nombre_local"))
                    Next

                End With
            End If
        End If


    End Sub

    ''' <summary>
    ''' Two-step lookup. For tabla "Ins_Agu_Cal_" and nombre "caudal_aparato_nodef" it finds the id
    ''' in catalog table Ins_Agu_Cal_idioma for the current language, then reads Valor from project
    ''' table Ins_Agu_Cal_Val where Id_Relacionado equals that id.
    ''' </summary>
    Private Function obtener_valor(ByVal nombre As String, ByVal tabla As String) As String

        acceso_bd.conexion = oConn_Cat
        Dim consulta As String
        consulta = " Select id from " & tabla & "idioma where Texto_xml=" & Chr(34) & nombre & Chr(34) & " and idioma = " & idiomaToInt.ToString
        Dim ds As DataSet

        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim id As Integer
        ' When no catalog row matches, id stays 0 and the second query looks for Id_Relacionado=0.
        If ds.Tables(0).Rows.Count > 0 Then
            id = ds.Tables(0).Rows(0).Item("id")

        End If

        acceso_bd.conexion = oConn_P

        consulta = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim valor As String
        If ds.Tables(0).Rows.Count > 0 Then
            Try
                valor = ds.Tables(0).Rows(0).Item("Valor")
            Catch error_plus As Exception
                valor = ""
            End Try
        End If

        Return valor
    End Function


    ''' <summary>
    ''' Uses the same id lookup as obtener_valor, then updates the Val row if one exists and inserts
    ''' it otherwise, so each id keeps a single stored value.
    ''' </summary>
    Private Sub grabar_valor(ByVal nombre As String, ByVal valor As String, ByVal tabla As String)

        acceso_bd.conexion = oConn_Cat
        Dim consulta As String
        consulta = " Select id from " & tabla & "idioma where Texto_xml=" & Chr(34) & nombre & Chr(34) & " and idioma = " & idiomaToInt.ToString
        Dim ds As DataSet

        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim id As Integer
        If ds.Tables(0).Rows.Count > 0 Then
            id = ds.Tables(0).Rows(0).Item("id")

        End If

        acceso_bd.conexion = oConn_P

        consulta = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)

        If ds.Tables(0).Rows.Count > 0 Then
            ' Embedded double quotes are doubled, because the value is written inside a
            ' double-quoted SQL literal.
            consulta = "update  " & tabla & "Val  SET  Valor=" & Chr(34) & Replace(valor, Chr(34), Chr(34) & Chr(34)) & Chr(34) & " where Id_Relacionado=" & id.ToString
            error_txt = acceso_bd.ejecuta_actualizacion(consulta)
            Try

            Catch error_plus As Exception
                error_txt = error_plus.Message
            End Try
        Else
            consulta = "insert into " & tabla & "Val (Id_Relacionado,Valor) values (" & id.ToString & "," & Chr(34) & Replace(valor, Chr(34), Chr(34) & Chr(34)) & Chr(34) & ")"

            error_txt = acceso_bd.ejecuta_actualizacion(consulta)
            Try

            Catch error_plus As Exception
                error_txt = error_plus.Message
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Each entry pairs a panel with the table prefix its controls are stored under; the code
    ''' appends "idioma" and "Val" to that prefix to reach the catalog and value tables.
    ''' </summary>
    Private Sub cargar_controles_paneles()

        ' los nombres de las tablas sobre las que funciona la generacion automatica de controles
        ' en los paneles tienen que ser los mismos que las de las tablas, añadiendo Val para la
        ' tabla de valores
        ' 
        ' se debe almacenar el panel y el subpanel para cada elemento del array paneles_control
        ' en panel se grarda el propio panel como control y en tabla el nombre de la tabla para
        ' guardar los campos , en subpanel es necesario el almacenar el control panel donde va la tabla
        ' y que sobre esta se actuara en accion como por ejemplo show


        paneles_control(0).panel = Panel_Normativa
        paneles_control(0).subpanel = Nothing
        paneles_control(0).tabla = "Ins_Agu_Cal_Nor_"

        ' Index 1 is treated specially: grabar_datos skips it when radio_Vaillant is checked, and
        ' generar_rtf adds it only when radio_outro is checked.
        paneles_control(1).panel = panel_descripcion
        paneles_control(1).subpanel = Nothing
        paneles_control(1).tabla = "Ins_Agu_Cal_Par_"

        paneles_control(2).panel = Panel_partes_tuberia
        paneles_control(2).subpanel = Nothing
        paneles_control(2).tabla = "Ins_Agu_Cal_Par_Tub_"

        paneles_control(3).panel = Panel_partes_tuberia_retorno
        paneles_control(3).subpanel = Nothing
        paneles_control(3).tabla = "Ins_Agu_Cal_Par_Tub_Ret_"


        paneles_control(4).panel = Panel_partes_distribucion_interior
        paneles_control(4).subpanel = Nothing
        paneles_control(4).tabla = "Ins_Agu_Cal_Par_Dis_Inf_"


        paneles_control(5).panel = Panel_partes_tuberia_soporte
        paneles_control(5).subpanel = Nothing
        paneles_control(5).tabla = "Ins_Agu_Cal_Dis_Sop_"

        paneles_control(6).panel = Panel_Equipo_productor_calor
        paneles_control(6).subpanel = Nothing
        paneles_control(6).tabla = "Ins_Agu_Cal_Equ_Pro_"


        paneles_control(7).panel = Panel_tuberia_retorno
        paneles_control(7).subpanel = Nothing
        paneles_control(7).tabla = "Ins_Agu_Cal_Jus_Tub_Ret_"



    End Sub

    ''' <summary>
    ''' Registers the textbox that the panel generator does not create, so Load, grabar_datos and
    ''' generar_rtf read, save and report it by name through the Ins_Agu_Cal_ tables.
    ''' </summary>
    Private Sub cargar_controles_no_almacenados()


        tex_box_no_generados(0).textbox = TextBoxCaudal_aparato
        tex_box_no_generados(0).nombre = "caudal_aparato_nodef"
        tex_box_no_generados(0).tabla = "Ins_Agu_Cal_"
    End Sub

    ''' <summary>
    ''' Builds one appliance row per stored record and fills it. If the query reports an error, it
    ''' returns without building any rows.
    ''' </summary>
    Private Sub carga_lista(ByVal tabla As String)

        Dim consulta As String
        acceso_bd.conexion = oConn_P
        consulta = "Select * from " & tabla
        Dim ds As DataSet

        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)

        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then


                numero_aparatos(ds.Tables(0).Rows.Count)


            End If
        Else
            Exit Sub
        End If

        With ds.Tables(0)
            Dim i As Integer
            Dim iPosLocal As Integer
            Dim caudal As String
            Dim aparato As String
            Dim id_local As Integer
            Dim sLocal As String
            Dim n As Integer

            For i = 0 To .Rows.Count - 1
                iPosLocal = -1
                ' de cada fila leemos cada campo
                aparato = funciones.FixNull(.Rows(i).Item("Aparato"))
                ' The room id is stored in the Id_Proyecto column, matching what grabar_tabla
                ' writes.
                id_local = .Rows(i).Item("id_proyecto")
                caudal = funciones.FixNull(.Rows(i).Item("caudal"))
                sLocal = ""
                ' A linear search by room id. The matching index n is used directly as the combo's
                ' SelectedIndex, which only holds while ArrayLocales and the combo items share the
                ' same order.
                For n = 0 To ArrayLocales.Length - 1
                    If ArrayLocales(n).id = id_local Then
                        sLocal = ArrayLocales(n).sNombre
                        iPosLocal = n
                        Exit For
                    End If
                Next

                ArrayAparatos(i).id_local = id_local
                ArrayAparatos(i).aparato.Text = aparato
                ArrayAparatos(i).caudal.Text = caudal
                If iPosLocal >= 0 Then
                    ArrayAparatos(i).ubicacion.SelectedIndex = iPosLocal
                End If

            Next

        End With

        ' With no stored appliances, two blank rows are offered.
        If ArrayAparatos.Length = 0 Then
            numero_aparatos(2)
        End If


    End Sub

    ''' <summary>
    ''' Creates numero rows of three controls in Panel_aparatos: an appliance textbox at x=8, a
    ''' location combo at x=352 and a numeric flow box at x=656, each row 24 px tall. With engadir,
    ''' rows are appended; otherwise they are written from index 0 onward.
    ''' </summary>
    Private Sub numero_aparatos(ByVal numero As Integer, Optional ByVal engadir As Boolean = False)
        ' hay que ver cual es el punto de partida de la generación 

        Dim faparato As Integer

        ' Example: with three rows and engadir set to True, faparato is 3, the array grows to
        ' indices 0..3, and the new row sits at Top = 3*24 = 72.
        If engadir = True Then
            faparato = ArrayAparatos.Length
            ReDim Preserve ArrayAparatos(ArrayAparatos.Length + numero - 1)

        Else
            faparato = 0
            ReDim Preserve ArrayAparatos(numero - 1)

        End If

        Dim i As Integer
        For i = 0 To numero - 1


            Dim oTextBox As TextBox

            oTextBox = New System.Windows.Forms.TextBox
            oTextBox.Size = New System.Drawing.Size(336, 24)
            oTextBox.Left = 8
            oTextBox.Top = (i + faparato) * 24
            oTextBox.BorderStyle = BorderStyle.FixedSingle


            Me.Panel_aparatos.Controls.Add(oTextBox)
            ArrayAparatos(i + faparato).aparato = oTextBox
            ' Each control's Tag holds its row index, so the shared Enter and SelectedIndexChanged
            ' handlers can tell which row raised the event.
            oTextBox.Tag = i + faparato

            AddHandler oTextBox.Enter, AddressOf ActualizaAparatoActual

            Dim oCombo As controles.control_combo_flat
            oCombo = New controles.control_combo_flat
            oCombo.BorderColor = Color.FromArgb(226, 236, 242)
            oCombo.Size = New System.Drawing.Size(296, 24)
            oCombo.Left = 352
            oCombo.Top = (i + faparato) * 24
            oCombo.Tag = i + faparato
            AddHandler oCombo.SelectedIndexChanged, AddressOf cambio_local
            AddHandler oCombo.Enter, AddressOf ActualizaAparatoActual

            Me.Panel_aparatos.Controls.Add(oCombo)
            ArrayAparatos(i + faparato).ubicacion = oCombo

            ' Items are added in ArrayLocales order. id_planta 2 gives "(P 2)", 0 gives "(PB)",
            ' and -1 gives "(S 1)", followed by the room name.
            If Not (ds_locales Is Nothing) Then
                Dim n As Integer
                Dim iPlanta As Integer
                Dim sNomePlanta As String
                Dim sNomeLocal As String
                For n = 0 To ArrayLocales.Length - 1
                    With ArrayLocales(n)
                        iPlanta = .id_planta
                        If iPlanta > 0 Then
                            sNomePlanta = "(P " & CStr(iPlanta) & ")"
                        Else
                            If iPlanta = 0 Then
                                sNomePlanta = "(PB)"
                            Else
                                sNomePlanta = "(S " & CStr(iPlanta * -1) & ")"
                            End If
                        End If
                        sNomeLocal = .sNombre
                        oCombo.Items.Add(sNomePlanta & " " & sNomeLocal)

                    End With
                Next

            End If

            Dim oTextNum As controles.Textbox_num
            oTextNum = New controles.Textbox_num

            With oTextNum
                .Size = New System.Drawing.Size(112, 24)
                .Left = 656
                .Top = (i + faparato) * 24
                .BorderStyle = BorderStyle.FixedSingle
            End With

            Me.Panel_aparatos.Controls.Add(oTextNum)
            ArrayAparatos(i + faparato).caudal = oTextNum
            oTextNum.Tag = i + faparato
            AddHandler oTextNum.Enter, AddressOf ActualizaAparatoActual
        Next

    End Sub

    ''' <summary>
    ''' Replaces the whole table: every stored row is deleted, then one insert per current row is
    ''' run, so rows removed from the form disappear from the database.
    ''' </summary>
    Private Sub grabar_tabla(ByVal tabla As String)

        Dim aparato As String
        Dim ubicacion As String
        Dim caudal As String
        Dim id_local As Integer

        borra_lista_bd(tabla)
        Dim i As Integer
        For i = 0 To ArrayAparatos.Length - 1

            ' Double quotes are doubled because each value is written inside a double-quoted SQL
            ' literal; the location is saved as the combo's visible text.
            aparato = Replace(ArrayAparatos(i).aparato.Text, Chr(34), Chr(34) & Chr(34))
            ubicacion = Replace(ArrayAparatos(i).ubicacion.Text, Chr(34), Chr(34) & Chr(34))
            caudal = Replace(ArrayAparatos(i).caudal.Text, Chr(34), Chr(34) & Chr(34))
            id_local = ArrayAparatos(i).id_local

            Dim consulta As String
            consulta = "insert into " & tabla & " (Id_Proyecto,Aparato,Ubicacion,Caudal) " & _
                        "values (" & CStr(id_local) & "," & Chr(34) & aparato & Chr(34) & _
                                  "," & Chr(34) & ubicacion & Chr(34) & _
                                  "," & Chr(34) & caudal & Chr(34) & ")"
            almacena_lista_bd(consulta)

        Next
    End Sub

    ''' <summary>
    ''' Sets the project connection each time, because acceso_bd may have been left on the catalog
    ''' connection.
    ''' </summary>
    Private Sub almacena_lista_bd(ByVal consulta As String)
        acceso_bd.conexion = oConn_P
        error_txt = acceso_bd.ejecuta_actualizacion(consulta)
    End Sub

    Private Sub borra_lista_bd(ByVal tabla As String)
        acceso_bd.conexion = oConn_P
        Dim consulta As String
        consulta = "delete from " & tabla

        error_txt = acceso_bd.ejecuta_actualizacion(consulta)

    End Sub

    ''' <summary>
    ''' Saves in this order: the generated panels, the static panels, the hand-made textboxes and
    ''' the appliance list. It then clears modificado and rebuilds the report from the data just
    ''' stored.
    ''' </summary>
    Private Sub grabar_datos()

        Dim i As Integer
        Dim ii As Integer

        For i = 0 To paneles_control.Length - 1
            ' With radio_Vaillant checked, panel 1 is not saved, so its stored values stay as they
            ' were.
            If (i = 1 And Me.radio_Vaillant.Checked) Then
            Else
                panel_din.salva_paneles(paneles_control(i).panel, paneles_control(i).tabla)
            End If

        Next

        For ii = 0 To paneles_estaticos.Length - 1
            panel_din.salva_paneles(paneles_estaticos(ii).panel, paneles_estaticos(ii).tabla)
        Next

        Dim iii As Integer
        For iii = 0 To tex_box_no_generados.Length - 1
            Dim sNombre As String
            Dim sContenido As String
            sNombre = tex_box_no_generados(iii).nombre
            sContenido = tex_box_no_generados(iii).textbox.Text
            ' This must happen before generar_rtf, because xml_valores reads the value back from
            ' the database rather than from the textbox.
            grabar_valor(sNombre, sContenido, tex_box_no_generados(iii).tabla)
        Next

        ' grabar lista
        grabar_tabla("Ins_Agu_Cal_Apa_Tab")

        modificado = False

        generar_rtf()


    End Sub
    ''' <summary>
    ''' After saving, the state is stored too, and for mixed boilers the heating data is also saved.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        grabar_datos()
        grabar_estado()
        'generamos el rtf
        If Caldeira_mixta Then
            ' Only mixed boilers also save the heating data through oVaillant. The report is
            ' generated again after this.
            oVaillant.GrabaDatosCalefaccion(tipo_caldera_vaillant, ControlesValoresVaillant)
        End If

        generar_rtf()
    End Sub

    ''' <summary>
    ''' Builds the report body as one string of XML fragments: generated panels except index 1,
    ''' static panels except index 0, the conditional panels, the hand-made values, the appliance
    ''' rows, and the location and promoters. It writes this body as an XML file and then runs
    ''' gen_rtf on it.
    ''' </summary>
    Private Sub generar_rtf()

        Dim sNombreRTF As String
        Dim sDirRTF As String
        sNombreRTF = funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        sDirRTF = funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")



        Dim oXML As funciones.clase_xml
        oXML = New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proyecto, idioma, Nothing)


        Dim i As Integer
        Dim ii As Integer
        Dim texto_xml As String

        For i = 0 To paneles_control.Length - 1
            ' Panel 1 (panel_descripcion) is left out here and appended only when radio_outro is
            ' checked.
            If Not (i = 1) Then
                texto_xml = texto_xml & oXML.xml_panel(paneles_control(i).panel, paneles_control(i).tabla)
            End If

        Next

        ' Starts at 1 because static panel 0 is added to the report only when radio_Vaillant is
        ' checked, further down.
        For ii = 1 To paneles_estaticos.Length - 1
            texto_xml = texto_xml & oXML.xml_panel(paneles_estaticos(ii).panel, paneles_estaticos(ii).tabla)
        Next

        If radio_outro.Checked = True Then
            texto_xml = texto_xml & oXML.xml_panel(paneles_control(1).panel, paneles_control(1).tabla)
        End If

        ' The model name comes from whichever generator option NomeXeradorSolteria resolves. Its
        ' description is added only when that name is not empty.
        If Me.radio_Vaillant.Checked Then
            ' buscar el modelo seleccionado en el combo del panel tal q pnl_des_datos_vaillant

            Dim Modelo As String
            Modelo = ""
            texto_xml = texto_xml & oXML.xml_panel(paneles_estaticos(0).panel, paneles_estaticos(0).tabla)
            Modelo = NomeXeradorSolteria()
            If Modelo <> "" Then
                'la descripcion se genera solo ya que se hace en el programa de calefaccion estanco
                texto_xml = texto_xml & "<descripcion_modelo_solteria>" & oVaillant.obtener_caracteristicas_modelo(Modelo, idiomaToInt) & "</descripcion_modelo_solteria>"

            End If

        End If


        Dim j As Integer
        For j = 0 To tex_box_no_generados.Length - 1
            Dim sNombre As String
            Dim sContenido As String
            sNombre = tex_box_no_generados(j).nombre
            sContenido = tex_box_no_generados(j).textbox.Text
            texto_xml = texto_xml & xml_valores(sNombre, sContenido, tex_box_no_generados(j).tabla)
        Next
        texto_xml = texto_xml & xml_aparatos()

        'otros datos incluidos desde NORMAL
        texto_xml = texto_xml & "<ubicacion_proyecto>" & ubicacion & "</ubicacion_proyecto>"
        ' The promoter names arrive as one joined string from cargar_promotores.
        texto_xml = texto_xml & "<promotor_proyecto>" & cargar_promotores() & "</promotor_proyecto>"


        ' The False argument overwrites any previous XML of the same name; the path is the project
        ' folder plus the configured document folder and name.
        Dim objWriter As New System.IO.StreamWriter(ruta_proyecto & sDirRTF & "\" & sNombreRTF & ".xml", False, System.Text.Encoding.UTF8)

        objWriter.WriteLine("<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>")
        ' The stylesheet reference uses the same base name, so the .xslt must sit beside the
        ' generated .xml.
        objWriter.WriteLine("      <?xml-stylesheet href=" & Chr(34) & sNombreRTF & ".xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>")
        objWriter.WriteLine(" <informe> ")

        ' The accent conversion runs on the whole body at once, after every fragment has been
        ' appended.
        texto_xml = funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_xml)
        objWriter.WriteLine(texto_xml)


        objWriter.WriteLine(" </informe> ")
        objWriter.Close()

        oXML.gen_rtf(sNombreRTF, sDirRTF, True, True, False, False, False, False, "", True)
    End Sub

    ''' <summary>
    ''' The checks run in order and each match overwrites the previous one, so with several boxes
    ''' checked the last one (radio_sistema_solar) wins. The name is lower-cased with leading spaces
    ''' removed, and the result is "" when nothing is checked.
    ''' </summary>
    Private Function NomeXeradorSolteria() As String
        Dim Modelo As String
        Modelo = ""
        If radio_calentadores_agua_a_gas.Checked Then
            Modelo = LCase(LTrim(ccf_modelo_1.Text))
        End If
        If radio_Acumulador_de_ACS_indirecto.Checked Then
            Modelo = LCase(LTrim(ccf_modelo_2.Text))
        End If


        If radio_caldeira_gas_elec_condensacion.Checked Then
            Modelo = LCase(LTrim(ccb_modelo_3.Text))
        End If

        If radio_caldeira_gas_elec_mixta_acumulacion.Checked Then
            Modelo = LCase(LTrim(ccb_modelo_4.Text))
        End If

        If radio_caldeira_gas_elec_mixta.Checked Then
            Modelo = LCase(LTrim(ccb_modelo_5.Text))
        End If


        If radio_caldeira_pe_quemador_atmosferico.Checked Then
            Modelo = LCase(LTrim(ccb_modelo_6.Text))
        End If


        If radio_acumulador_agua_gas.Checked Then
            Modelo = LCase(LTrim(ccb_modelo_7.Text))
        End If

        If radio_sistema_solar.Checked Then
            Modelo = LCase(LTrim(ccb_modelo_8_ACS.Text))
        End If
        Return Modelo
    End Function

#Region "guardar_datos"
    ''' <summary>
    ''' Joins the names of the agents with id_tipo 4. With three rows, the first gets ", ", the
    ''' second gets the text of message 171 between spaces, and the last gets nothing. With one row,
    ''' no separator is added.
    ''' </summary>
    Private Function cargar_promotores() As String


        Dim oDatos As Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim consulta As String
        ' A local error_txt is declared here, so a failure in this query does not change the
        ' form's shared error_txt.
        Dim error_txt As String
        Dim texto As String
        consulta = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        texto = ""
        oDatos = New Acceso_datos.Acceso_datos
        oDatos.conexion = oConn_P
        ds = oDatos.ejecuta_consulta(consulta, error_txt)
        If error_txt = "" Then
            Dim num_registros As Integer
            num_registros = ds.Tables(0).Rows.Count

            If num_registros > 0 Then
                Dim i As Integer

                Dim txt_separador As String
                txt_separador = " "
                For i = 0 To num_registros - 1

                    'agrupa el nombre y el apellido en un solo campo
                    If i < num_registros - 2 Then
                        txt_separador = ", "
                    ElseIf i < num_registros - 1 Then
                        txt_separador = " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " "
                    Else
                        txt_separador = ""
                    End If

                    texto = texto & ds.Tables(0).Rows(i).Item("nombre") & " " & ds.Tables(0).Rows(i).Item("apellido") & txt_separador

                Next


            End If


        End If

        Return texto


    End Function

    ''' <summary>
    ''' The text is taken from the row controls, so unsaved edits also reach the report.
    ''' </summary>
    Private Function xml_aparatos() As String
        Dim texto_xml As String
        texto_xml = ""
        Dim iii As Integer
        ' One <Aparatos> element per row, blank rows included, with the control text escaped for
        ' XML.
        For iii = 0 To ArrayAparatos.Length - 1

            texto_xml = texto_xml & "<Aparatos>"

            texto_xml = texto_xml & "<Aparato>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ArrayAparatos(iii).aparato.Text) & "</Aparato>"
            texto_xml = texto_xml & "<Caudal>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ArrayAparatos(iii).caudal.Text) & "</Caudal>"
            texto_xml = texto_xml & "<Ubicacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ArrayAparatos(iii).ubicacion.Text) & "</Ubicacion>"

            texto_xml = texto_xml & "</Aparatos>"
        Next
        Return texto_xml
    End Function


    ''' <summary>
    ''' Runs the query on whatever connection acceso_bd currently holds. It renames the
    ''' &lt;tabla&gt; row elements to nombre and strips the &lt;NewDataSet&gt; wrapper that
    ''' DataSet.GetXml adds.
    ''' </summary>
    Private Function xml_tabla(ByVal tabla As String, ByVal nombre As String) As String

        Dim consulta As String = " Select * from " & tabla

        Dim ds As DataSet
        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)

        Dim documento_xml As String
        'generamos los datos básicos en xml
        documento_xml = ds.GetXml
        'cambiamos los tags por otros menos feos
        documento_xml = documento_xml.Replace("<tabla>", "<" & nombre & ">")
        documento_xml = documento_xml.Replace("</tabla>", "</" & nombre & ">")
        'eliminamos las etiquetas correspondientes al Dataset (inútiles);
        documento_xml = documento_xml.Replace("<NewDataSet>", "")
        documento_xml = documento_xml.Replace("</NewDataSet>", "")
        documento_xml = documento_xml.Replace("<NewDataSet/>", "")


        xml_tabla = documento_xml

    End Function


    ''' <summary>
    ''' Same catalog-then-value lookup as obtener_valor but without the language filter. It wraps
    ''' the stored value in an element named nombre, for example
    ''' &lt;caudal_aparato_nodef&gt;...&lt;/caudal_aparato_nodef&gt;.
    ''' </summary>
    Private Function xml_valores(ByVal nombre As String, ByVal valor As String, ByVal tabla As String) As String

        acceso_bd.conexion = oConn_Cat
        Dim consulta As String
        consulta = " Select id from " & tabla & "idioma where Texto_xml=" & Chr(34) & nombre & Chr(34)
        Dim ds As DataSet

        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim id As Integer
        If ds.Tables(0).Rows.Count > 0 Then
            id = ds.Tables(0).Rows(0).Item("id")
        End If

        acceso_bd.conexion = oConn_P

        consulta = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim valor_txt As String
        If ds.Tables(0).Rows.Count > 0 Then
            valor_txt = ds.Tables(0).Rows(0).Item("valor")
        End If

        'cambiamos los tags por otros menos feos
        Dim documento_xml As String
        documento_xml = "<" & nombre & ">" & valor_txt & "</" & nombre & ">"

        xml_valores = documento_xml

    End Function

#End Region

#Region "eventos_botones"
    ''' <summary>
    ''' Appends one blank appliance row below the existing ones. Any exception is kept in error_txt
    ''' instead of being shown.
    ''' </summary>
    Private Sub Link_engadir_aparato_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Anhadir_Aparato.LinkClicked
        Try

            numero_aparatos(1, True)
        Catch error_plus As Exception
            error_txt = error_plus.Message
        End Try
    End Sub


#End Region

End Class
