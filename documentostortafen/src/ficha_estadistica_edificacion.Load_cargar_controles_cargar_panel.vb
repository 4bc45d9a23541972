' Loads a statistics questionnaire form. On load it adds a phone column to the questionnaire
' table, sets up the agent list, and prepares two groups of panels with only the first page shown.
' It then fills the input controls from stored rows, panel by panel. cargar_controles must run
' before any cargar_panel call, because stored rows address controls by their position in the
' arrays it builds. Change tracking is attached only at the very end, so writing the stored values
' does not flag the form as modified, but any later user edit does.
Imports Acceso_datos.Acceso_datos
Partial Public Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx


    Private Sub ficha_oficio_direccion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Actualizar_bd()
        ' The agent list shares the form's main connection and accepts at most one agent.
        Control_lista_axentes_cliente.ConexionPrincipal = oConexionP
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1
        ' Agent data is loaded into the list control configured just above, under the key
        ' "Agentes_documentos_LOE" and this form's name.
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConexionP)
        Dim i As Integer

        ' paneles holds the three top-level pages. All are hidden, then only the first is shown
        ' and brought to front, with panel_actual recording index 0.
        paneles(0) = Panel1
        paneles(1) = Panel2
        paneles(2) = Panel2bis
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0

        ' fases_paneles holds eight phase pages, Panel3 to Panel10, at positions 0 to 7. All start
        ' hidden and none is made visible here.
        fases_paneles(0) = Panel3
        fases_paneles(1) = Panel4
        fases_paneles(2) = Panel5
        fases_paneles(3) = Panel6
        fases_paneles(4) = Panel7
        fases_paneles(5) = Panel8
        fases_paneles(6) = Panel9
        fases_paneles(7) = Panel10

        For i = 0 To fases_paneles.Length - 1
            fases_paneles(i).Visible = False
        Next
        ' cargar_controles must precede every cargar_panel call, since cargar_panel indexes
        ' directly into the arrays it fills.
        cargar_controles()
        cargar_car_rehab()
        cargar_tipo_edificio()
        cargar_checks()
        cargar_car_nueva()
        cargar_presupuesto()
        cargar_datos_generales()
        ' Index 1 holds the TextBox2 to TextBox19 list, so text rows stored under "Panel2" land in
        ' those boxes.
        cargar_panel(1, "Panel2")

        ' radio_27 and radio_28 are read after the other loading routines have run. They choose
        ' which phase panels get stored values: panels 3 to 7 for the first, panels 8 and 9 for
        ' the second.
        If radio_27.Checked Then
            cargar_panel(3, "Panel3")
            cargar_panel(4, "Panel4")
            cargar_panel(5, "Panel5")
            cargar_panel(6, "Panel6")
            cargar_panel(7, "Panel7")
            If radio_30.Checked Then
                cargar_panel(10, "Panel10")
            End If
        ElseIf radio_28.Checked Then
            cargar_panel(8, "Panel8")
            cargar_panel(9, "Panel9")
            If radio_32.Checked Then
                cargar_panel(10, "Panel10")
            End If
        End If
        ' Runs whatever the radio state, so Panel10's six numeric boxes are filled even when
        ' neither radio_27 nor radio_28 is checked.
        cargar_panel(10, "Panel10")


        ' Attached after all loading so that the values written above do not set modificado; from
        ' here on any edit in a hooked control does.
        asigna_eventos(Me.Controls)
    End Sub


    ''' <summary>
    ''' Adds a telef_promotor text column of up to 50 characters to cuestionario_estadistica on
    ''' every load. Nothing happens when there is no main connection.
    ''' </summary>
    Private Sub Actualizar_bd()
        Dim oAccesoDatos As New Acceso_datos.Acceso_datos
        If Not oConexionP Is Nothing Then
            oAccesoDatos.conexion = oConexionP

            Dim sql, errores As String
            sql = "ALTER TABLE cuestionario_estadistica ADD COLUMN telef_promotor TEXT(50)"
            ' The returned error text is stored but not examined, so loading goes on whatever the
            ' statement's outcome.
            errores = oAccesoDatos.ejecuta_actualizacion(sql)
            ' The close is wrapped in an empty Catch so that a failure here cannot interrupt the
            ' form's Load.
            Try
                oAccesoDatos.cerrar_conexion()
            Catch ex As Exception

            End Try
        End If
    End Sub

    'asigna evento_modificado a los cambios de valor de los controles de entrada de datos (textbox, radiobutton, checkbox, textbox_num etc)
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        ' Walks the collection recursively, matching on the lowercased full type name. Only the
        ' exact type names listed here are hooked; any other control type is skipped and its
        ' children are not visited.
        Dim i As Integer
        Dim tipo As String
        For i = 0 To coleccion_controles.Count - 1
            tipo = LCase(coleccion_controles.Item(i).GetType.ToString)
            If tipo = "system.windows.forms.checkbox" Then
                Dim check As CheckBox = coleccion_controles.Item(i)

                AddHandler check.CheckedChanged, AddressOf Me.evento_modificado

            ElseIf tipo = "controles.control_radio_flat" Then
                Dim radio As controles.control_radio_flat = coleccion_controles.Item(i)

                AddHandler radio.CheckedChanged, AddressOf Me.evento_modificado
            ElseIf tipo = "system.windows.forms.textbox" Then
                Dim cuadro As TextBox = coleccion_controles.Item(i)

                AddHandler cuadro.TextChanged, AddressOf Me.evento_modificado
            ElseIf tipo = "controles.textbox_num" Then
                Dim cuadro_num As controles.Textbox_num = coleccion_controles.Item(i)

                AddHandler cuadro_num.TextChanged, AddressOf Me.evento_modificado
            ElseIf tipo = "system.windows.forms.panel" OrElse tipo = "system.windows.forms.groupbox" OrElse tipo = "controles.panelredondeado" OrElse tipo = "documentos_tortafen.checks" Then
                asigna_eventos(coleccion_controles.Item(i).Controls)

            ElseIf tipo = "system.windows.forms.radiobutton" Then
                Dim boton_radio As RadioButton = coleccion_controles.Item(i)
                AddHandler boton_radio.CheckedChanged, AddressOf Me.evento_modificado

            ElseIf tipo = "system.windows.forms.checkedlistbox" Then
                Dim checks As CheckedListBox = coleccion_controles.Item(i)

                ' A CheckedListBox is tracked through SelectedValueChanged, not through ItemCheck.
                AddHandler checks.SelectedValueChanged, AddressOf Me.evento_modificado
            ElseIf tipo = "system.windows.forms.datetimepicker" Then
                Dim selector_fecha As DateTimePicker = coleccion_controles.Item(i)
                AddHandler selector_fecha.ValueChanged, AddressOf Me.evento_modificado
            End If
        Next
    End Sub


    ''' <summary>
    ''' Shared handler for every hooked control. It only raises the modificado flag and never clears
    ''' it.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.modificado = True

    End Sub
    Private Sub cargar_controles()
        ' Each entry groups one panel's inputs into four arrays: text-bearing controls, radio
        ' buttons, custom checks controls and plain check boxes. A control's position in its array
        ' is the "indice" stored in the database, so reordering or inserting controls changes
        ' which stored value each one receives. Kinds a panel does not use get empty arrays rather
        ' than Nothing, and entries 0 and 2 are wholly empty.
        array_controles_paneles(0).control = {}
        array_controles_paneles(0).radio = {}
        array_controles_paneles(0).checks = {}
        array_controles_paneles(0).checkbox = {}
        array_controles_paneles(1).control = {TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19}
        array_controles_paneles(1).radio = {}
        array_controles_paneles(1).checks = {}
        array_controles_paneles(1).checkbox = {}
        array_controles_paneles(2).control = {}
        array_controles_paneles(2).radio = {}
        array_controles_paneles(2).checks = {}
        array_controles_paneles(2).checkbox = {}
        ' For example, indice 0 is tb_sup_edif, indice 1 is tb_sup_solar and indice 2 is
        ' Textbox_num21.
        array_controles_paneles(3).control = {tb_sup_edif, tb_sup_solar, Textbox_num21, Textbox_num22, Textbox_num23, Textbox_num24, Textbox_num25, Textbox_num26, Textbox_num27, Textbox_num28, Textbox_num29, Textbox_num30, Textbox_num31, Textbox_num32, Textbox_num33, Textbox_num34, Textbox_num35, Textbox_num36, Textbox_num37, Textbox_num38, Textbox_num39, Textbox_num40, Textbox_num41, Textbox_num42, Textbox_num43, Textbox_num44, Textbox_num45, Textbox_num46, Textbox_num47, Textbox_num48, Textbox_num49, Textbox_num50, Textbox_num51, Textbox_num52, Textbox_num53, Textbox_num54, Textbox_num55, Textbox_num56, Textbox_num57, Textbox_num58, Textbox_num59, Textbox_num60}
        array_controles_paneles(3).radio = {}
        array_controles_paneles(3).checks = {}
        array_controles_paneles(3).checkbox = {}
        array_controles_paneles(4).control = {}
        ' This panel uses only checks controls, and cargar_panel fills each one five boxes at a
        ' time.
        array_controles_paneles(4).checks = {Checks1, Checks2, Checks3, Checks4, Checks5, Checks6, Checks7, Checks8, Checks9, Checks10, Checks11, Checks12, Checks13, Checks14, Checks15, Checks16, Checks17, Checks18, Checks19, Checks20}
        array_controles_paneles(4).radio = {}
        array_controles_paneles(4).checkbox = {}
        array_controles_paneles(5).control = {}
        array_controles_paneles(5).radio = {}
        array_controles_paneles(5).checks = {Checks21, Checks22, Checks23, Checks24, Checks25, Checks26, Checks27, Checks28, Checks29, Checks30, Checks31, Checks32, Checks33, Checks34, Checks35}
        array_controles_paneles(5).checkbox = {}
        array_controles_paneles(6).control = {Textbox_num61, Textbox_num62, Textbox_num63, Textbox_num64, Textbox_num65, Textbox_num66, Textbox_num67, Textbox_num68, Textbox_num69, Textbox_num70, Textbox_num71, Textbox_num72, _
                                    Textbox_num73, Textbox_num74, Textbox_num75, Textbox_num76, Textbox_num77, Textbox_num78, Textbox_num79, Textbox_num80, Textbox_num81, Textbox_num82, Textbox_num83, Textbox_num84, _
                                    Textbox_num85, Textbox_num86, Textbox_num87, Textbox_num88, Textbox_num89, Textbox_num90, Textbox_num91, Textbox_num92, Textbox_num93, Textbox_num94, Textbox_num95, Textbox_num96, _
                                    Textbox_num97, Textbox_num98, Textbox_num99, Textbox_num100, Textbox_num101, Textbox_num102, Textbox_num103, Textbox_num104, Textbox_num105, Textbox_num106, Textbox_num107, Textbox_num108, _
                                    Textbox_num109, Textbox_num110, Textbox_num111, Textbox_num112, Textbox_num113, Textbox_num114, Textbox_num115, Textbox_num116, Textbox_num117, Textbox_num118, Textbox_num119, Textbox_num120, _
                                    Textbox_num121, Textbox_num122, Textbox_num123, Textbox_num124, Textbox_num125, Textbox_num126, Textbox_num127, Textbox_num128, Textbox_num129, Textbox_num130, Textbox_num131, Textbox_num132, _
                                    Textbox_num133, Textbox_num134, Textbox_num135, Textbox_num136, Textbox_num137, Textbox_num138, Textbox_num139, Textbox_num140}
        array_controles_paneles(6).radio = {}
        array_controles_paneles(6).checks = {Checks36, Checks37, Checks38, Checks39, Checks40, Checks41, Checks42, Checks43, Checks44, Checks45, Checks46, Checks47, Checks48, Checks49, Checks50, Checks51, Checks52, Checks53, Checks54, Checks55}
        array_controles_paneles(6).checkbox = {}

        array_controles_paneles(7).control = {tb_otros_tipochan, tb_otros_carpinteria}
        array_controles_paneles(7).radio = {radio_1, radio_2, radio_3, radio_4, radio_5, radio_6, radio_7, radio_8, radio_9, radio_10, radio_11, radio_12}
        array_controles_paneles(7).checks = {}
        array_controles_paneles(7).checkbox = {}

        ' The order here is not numeric: indice 3 is TextBox148 and indice 4 is Textbox_num142.
        array_controles_paneles(8).control = {Textbox_num145, Textbox_num146, Textbox_num147, TextBox148, Textbox_num142, Textbox_num143, Textbox_num144}
        array_controles_paneles(8).radio = {radio_13, radio_14, radio_15, radio_16, radio_17, radio_18, radio_19}
        array_controles_paneles(8).checks = {}
        array_controles_paneles(8).checkbox = {CheckBox22, CheckBox23, CheckBox24, CheckBox25, CheckBox26, CheckBox27, CheckBox28, CheckBox29}

        ' Listed in descending order, so indice 0 maps to Textbox_num188 and indice 39 to
        ' Textbox_num149.
        array_controles_paneles(9).control = {Textbox_num188, Textbox_num187, Textbox_num186, Textbox_num185, Textbox_num184, Textbox_num183, Textbox_num182, Textbox_num181, Textbox_num180, Textbox_num179, _
                                    Textbox_num178, Textbox_num177, Textbox_num176, Textbox_num175, Textbox_num174, Textbox_num173, Textbox_num172, Textbox_num171, Textbox_num170, Textbox_num169, _
                                    Textbox_num168, Textbox_num167, Textbox_num166, Textbox_num165, Textbox_num164, Textbox_num163, Textbox_num162, Textbox_num161, Textbox_num160, Textbox_num159, _
                                    Textbox_num158, Textbox_num157, Textbox_num156, Textbox_num155, Textbox_num154, Textbox_num153, Textbox_num152, Textbox_num151, Textbox_num150, Textbox_num149}
        array_controles_paneles(9).radio = {}
        array_controles_paneles(9).checks = {}
        array_controles_paneles(9).checkbox = {}

        array_controles_paneles(10).control = {Textbox_num189, Textbox_num190, Textbox_num191, Textbox_num192, Textbox_num193, Textbox_num194}
        array_controles_paneles(10).radio = {}
        array_controles_paneles(10).checks = {}
        array_controles_paneles(10).checkbox = {}
    End Sub


    ''' <summary>
    ''' Loads stored values for one panel. indice selects the control lists in
    ''' array_controles_paneles, and panel is the name used to filter rows in four tables: text,
    ''' radio, checkbox and checks. Each row's indice column picks a control by position. For
    ''' example, a text row with Panel "Panel9", indice 0 and texto "12" sets Textbox_num188.Text to
    ''' "12".
    ''' </summary>
    Private Sub cargar_panel(ByVal indice As Integer, ByVal panel As String)
        ' Uses the shared oAcceso_datos object pointed at the main connection, and each query's
        ' error text goes to error_txt.
        oAcceso_datos.conexion = oConexionP
        Dim oDataSet As DataSet
        ' The panel name is placed inside double quotes, which serve as the string literal of the
        ' filter.
        oDataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM cuestionario_estadistica_textbox where Panel=""" & panel & """ ", error_txt)
        Dim i, j As Integer
        For i = 0 To oDataSet.Tables(0).Rows.Count - 1
            array_controles_paneles(indice).control(oDataSet.Tables(0).Rows(i).Item("indice")).Text = oDataSet.Tables(0).Rows(i).Item("texto")
        Next
        oDataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM cuestionario_estadistica_radio_check where Panel=""" & panel & """ ", error_txt)
        For i = 0 To oDataSet.Tables(0).Rows.Count - 1
            ' Radio and checkbox rows copy the stored checked column straight into Checked on the
            ' control at that position.
            array_controles_paneles(indice).radio(oDataSet.Tables(0).Rows(i).Item("indice")).Checked = oDataSet.Tables(0).Rows(i).Item("checked")
        Next
        oDataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM cuestionario_estadistica_checkbox where Panel=""" & panel & """ ", error_txt)
        For i = 0 To oDataSet.Tables(0).Rows.Count - 1
            array_controles_paneles(indice).checkbox(oDataSet.Tables(0).Rows(i).Item("indice")).Checked = oDataSet.Tables(0).Rows(i).Item("checked")
        Next
        oDataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM cuestionario_estadistica_checks where Panel=""" & panel & """ ", error_txt)
        For i = 0 To oDataSet.Tables(0).Rows.Count - 1
            ' Each checks control has five boxes, ck_g to ck_k, filled from columns ck1 to ck5 in
            ' that order.
            array_controles_paneles(indice).checks(oDataSet.Tables(0).Rows(i).Item("indice")).ck_g.Checked = oDataSet.Tables(0).Rows(i).Item("ck1")
            array_controles_paneles(indice).checks(oDataSet.Tables(0).Rows(i).Item("indice")).ck_h.Checked = oDataSet.Tables(0).Rows(i).Item("ck2")
            array_controles_paneles(indice).checks(oDataSet.Tables(0).Rows(i).Item("indice")).ck_i.Checked = oDataSet.Tables(0).Rows(i).Item("ck3")
            array_controles_paneles(indice).checks(oDataSet.Tables(0).Rows(i).Item("indice")).ck_j.Checked = oDataSet.Tables(0).Rows(i).Item("ck4")
            array_controles_paneles(indice).checks(oDataSet.Tables(0).Rows(i).Item("indice")).ck_k.Checked = oDataSet.Tables(0).Rows(i).Item("ck5")
        Next
        ' As in Actualizar_bd, close failures are swallowed, so a failed close for one panel does
        ' not stop the remaining Load steps.
        Try
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try
    End Sub

End Class
