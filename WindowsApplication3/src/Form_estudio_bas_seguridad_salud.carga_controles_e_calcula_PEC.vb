' Loads the health-and-safety study form and keeps it marked as edited. On load it pairs designer
' panels and loose controls with table-name prefixes, fills the loose checkboxes, text boxes and
' radio buttons from two queries each, and has the panel helper fill the dynamic panels. TextBox1
' to TextBox4 hold a base amount and three percentages; their handlers derive TextBox10, TextBox6,
' TextBox5 and the total in TextBox9, and calcula_PEC sets flag1 above a threshold. TextBox7,
' TextBox8 and TextBox12 are checked as integers against fixed limits that set flag2 and flag3.
' Edits set the shared modificado flag, which the load routine clears last.
Imports ExportarImportar
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports Variables_globales

Partial Public Class Form_estudio_bas_seguridad_salud
    Inherits formulario_resx.form_resx

#Region "Asignacion de eventos y control de cambios"
    ''' <summary>
    ''' Walks a control tree and attaches evento_modificado to the change event of each recognised
    ''' input type, recursing into panels, group boxes, controles.panelpedoneado and
    ''' documentos_tortafen.checks. Matching is on the exact runtime type name, lowercased on both
    ''' sides, so a subclass of TextBox or CheckBox is skipped, as are controls of any other type.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        Dim i As Integer
        Dim checkbox_temp As CheckBox

        Dim control_radio_temp As controles.control_radio_flat
        Dim textbox_temp As TextBox
        Dim textbox_num_temp As controles.Textbox_num
        Dim radiobutton_temp As RadioButton
        Dim check_list_temp As CheckedListBox
        Dim fecha_temp As DateTimePicker
        For i = 0 To coleccion_controles.Count - 1
            Select Case LCase(coleccion_controles(i).GetType.ToString)
                Case LCase("system.windows.forms.checkbox")
                    checkbox_temp = coleccion_controles(i)
                    AddHandler checkbox_temp.CheckedChanged, AddressOf Me.evento_modificado
                Case LCase("controles.control_radio_flat")
                    control_radio_temp = coleccion_controles(i)
                    AddHandler control_radio_temp.CheckedChanged, AddressOf Me.evento_modificado
                Case LCase("system.windows.forms.textbox")
                    textbox_temp = coleccion_controles(i)
                    AddHandler textbox_temp.TextChanged, AddressOf Me.evento_modificado
                Case LCase("controles.Textbox_num")
                    textbox_num_temp = coleccion_controles(i)
                    AddHandler textbox_num_temp.TextChanged, AddressOf Me.evento_modificado
                Case LCase("system.windows.forms.panel"), LCase("system.windows.forms.groupbox"), LCase("controles.panelpedoneado")
                    ' Containers get no handler themselves; only the controls nested inside them
                    ' are wired.
                    asigna_eventos(coleccion_controles(i).Controls)
                Case LCase("documentos_tortafen.checks")
                    asigna_eventos(coleccion_controles(i).Controls)
                Case LCase("System.Windows.Forms.RadioButton")
                    radiobutton_temp = coleccion_controles(i)
                    AddHandler radiobutton_temp.CheckedChanged, AddressOf Me.evento_modificado
                Case LCase("system.windows.forms.checkedlistbox")
                    check_list_temp = coleccion_controles(i)
                    AddHandler check_list_temp.SelectedValueChanged, AddressOf Me.evento_modificado
                Case LCase("system.windows.forms.datetimepicker")
                    fecha_temp = coleccion_controles(i)
                    AddHandler fecha_temp.ValueChanged, AddressOf Me.evento_modificado
            End Select
        Next
    End Sub
    'Cuando algún control es editado.
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only raises the flag; clearing it is left to the load routine, which sets it back to
        ' False after its own filling is done.
        modificado = True
    End Sub
#End Region

#Region "Cargar idioma"
    ''' <summary>
    ''' Rebuilds the panel helper with the current idioma and reloads the language texts of each
    ''' registered panel. Entries whose panel is Nothing are skipped.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        ' A fresh helper is needed because it captures idioma and the paneles_control array when
        ' it is constructed.
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_CAT, id_proyecto, paneles_control, idioma, Nothing)
        Dim i As Integer
        For i = 0 To paneles_control.Length - 1
            If paneles_control(i).panel Is Nothing = False Then
                panel_din.cargar_idioma_en_paneles(paneles_control(i).panel, paneles_control(i).tabla, True)
            End If
        Next
    End Sub
#End Region

    ''' <summary>
    ''' The order of steps matters. The panel and control tables are filled before the helper and
    ''' the value loop read them. Values are written into the loose controls before any TextChanged
    ''' handler is attached, so loading triggers no calculation or warning. modificado is reset
    ''' last, after the handlers have run.
    ''' </summary>
    Private Sub Form_estudio_bas_seguridad_salud_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load

        paneles(0) = Panel0
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")

        ' The seven phase panels start hidden; only paneles(0) is shown, and panel_actual records
        ' it as the current page.
        fases_paneles(0) = Panel6
        fases_paneles(1) = Panel7
        fases_paneles(2) = Panel8
        fases_paneles(3) = Panel9
        fases_paneles(4) = Panel10
        fases_paneles(5) = Panel11
        fases_paneles(6) = Panel12

        Dim i, j, k As Integer
        Dim nombre_control, tipo_control, tipo_control_radiobtn, val_json As String

        For i = 0 To fases_paneles.Length - 1
            fases_paneles(i).Visible = False
        Next
        For j = 0 To paneles.Length - 1
            paneles(j).Visible = False
        Next
        paneles(0).Visible = True
        panel_actual = 0
        paneles(0).BringToFront()
        cargar_controles_paneles()
        cargar_controles_no_almacenados()

        ' Each entry sets exactly one of checkbox, textbox or radiobtn. The checks test checkbox
        ' first, then textbox, and otherwise use radiobtn, so an entry with none of the three set
        ' would throw here.
        For k = 0 To tex_box_no_generados.Length - 1
            If tex_box_no_generados(k).checkbox Is Nothing = True Then
                If tex_box_no_generados(k).textbox Is Nothing = True Then
                    tipo_control = tex_box_no_generados(k).radiobtn.GetType.ToString
                Else
                    tipo_control = tex_box_no_generados(k).textbox.GetType.ToString
                End If
            Else
                tipo_control = tex_box_no_generados(k).checkbox.GetType.ToString
            End If
            nombre_control = tex_box_no_generados(k).nombre
            ' Unlike asigna_eventos, this match is case-sensitive on the full type name.
            ' Checkboxes and radio buttons are only ever set to True; a missing row leaves their
            ' designer state as it is.
            Select Case tipo_control
                Case "System.Windows.Forms.CheckBox"
                    val_json = obtener_valor(nombre_control, tex_box_no_generados(k).tabla, 0)
                    If val_json = "True" Then
                        tex_box_no_generados(k).checkbox.Checked = True
                    End If
                Case "System.Windows.Forms.TextBox"
                    val_json = obtener_valor(nombre_control, tex_box_no_generados(k).tabla, 1)
                    tex_box_no_generados(k).textbox.Text = val_json
                Case "System.Windows.Forms.RadioButton"
                    val_json = obtener_valor(nombre_control, tex_box_no_generados(k).tabla, 0)
                    If val_json = "True" Then
                        tex_box_no_generados(k).radiobtn.Checked = True
                    End If
            End Select
        Next

        'Cargamos los controles de tipo panel desde la clase.
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_CAT, id_proyecto, paneles_control, idioma, Nothing)
        ' Each dynamic panel is filled from its own table prefix, using the pairs set up in
        ' cargar_controles_paneles.
        For i = 0 To paneles_control.Length - 1
            panel_din.carga_panel_form(paneles_control(i).panel, paneles_control(i).tabla)
        Next

        'Calculamos los totales.
        AddHandler Me.TextBox1.TextChanged, AddressOf TextBox1_TextChanged
        AddHandler Me.TextBox2.TextChanged, AddressOf TextBox2_TextChanged
        AddHandler Me.TextBox3.TextChanged, AddressOf TextBox3_TextChanged
        AddHandler Me.TextBox4.TextChanged, AddressOf TextBox4_TextChanged
        ' The TextBox7, TextBox8 and TextBox12 handlers are attached only here, after their values
        ' were loaded above, so loading never shows messages 47 or 48.
        AddHandler Me.TextBox7.TextChanged, AddressOf TextBox7_TextChanged
        AddHandler Me.TextBox8.TextChanged, AddressOf TextBox8_TextChanged
        AddHandler Me.TextBox12.TextChanged, AddressOf TextBox12_TextChanged
        ' Work out the totals from what was just loaded: filling the budget's boxes runs their handlers, which
        ' work out the PEC, so its warning can appear once during form load.
        calculaPecBD()

        'Evento que se lanza cuando un valor es modificado.
        asigna_eventos(Me.Controls)
        ' The controls are wired only now. TextBox1 to TextBox4 therefore end up with both their
        ' calculation handler and evento_modificado.
        comprobar_lb_siguiente_y_anterior()

        'Cargamos Coordinador SS
        Dim arraytext(0) As controles.TextControl_01
        arraytext(0) = TextControl_011
        ' The coordinator text file is read from ruta_proyecto/07 BD/Textos/<form name>, built
        ' with the platform's path separator.
        funciones.funciones.Cargar_TextControis(arraytext, ruta_proyecto + System.IO.Path.DirectorySeparatorChar + "07 BD" + System.IO.Path.DirectorySeparatorChar + "Textos" + System.IO.Path.DirectorySeparatorChar + Me.Name)

        ' Cleared last, because the handlers and calculations run above have already set it to
        ' True.
        modificado = False
    End Sub
    ''' <summary>
    ''' Looks up a stored value in two steps. First it reads the control's id from the
    ''' &lt;tabla&gt;idioma table on the catalogue connection, matching Texto_xml to nombre in the
    ''' current language. Then it reads the &lt;tabla&gt;Val row whose Id_Relacionado is that id on
    ''' the project connection. opcion 0 returns "True" when such a row exists; any other opcion
    ''' returns its valor column.
    ''' </summary>
    Private Function obtener_valor(ByVal nombre As String, ByVal tabla As String, ByVal opcion As Integer) As String
        ' acceso_bd.conexion is shared state. This method switches it to the catalogue and then to
        ' the project connection, and leaves it on oConn_P afterwards.
        acceso_bd.conexion = oConn_CAT
        Dim consulta As String
        consulta = " Select id from " + tabla + "idioma where Texto_xml=" + Chr(34) + nombre + Chr(34) + " and idioma = " + idiomaToInt().ToString
        Dim dataset_mio As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim id_control As Integer
        ' If no language row matches, id_control keeps its default of 0 and the second query looks
        ' for Id_Relacionado = 0.
        If dataset_mio.Tables(0).Rows.Count > 0 Then
            id_control = dataset_mio.Tables(0).Rows(0).Item("id")
        End If

        acceso_bd.conexion = oConn_P
        consulta = " Select * from " + tabla + "Val" + " where Id_Relacionado=" + id_control.ToString
        dataset_mio = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim val_bool As String
        Dim val_texto As String
        ' With no matching row both results stay Nothing. A checkbox or radio button is then left
        ' unchanged, and a text box is given Nothing.
        If dataset_mio.Tables(0).Rows.Count > 0 Then
            ' For opcion 0 the mere existence of a row means checked; valor is not consulted. If
            ' reading valor throws, for example when converting a database null to String, the
            ' text falls back to "".
            Try
                val_bool = "True"
                val_texto = dataset_mio.Tables(0).Rows(0).Item("valor")
            Catch ex As Exception
                val_texto = ""
            End Try
        End If
        If opcion = 0 Then
            obtener_valor = val_bool
        Else
            obtener_valor = val_texto
        End If
    End Function

#Region "Control de errores"

    ''' <summary>
    ''' Pairs each of the 33 dynamic panels, slots 0 to 32, with its table-name prefix. Slot numbers
    ''' must stay within the bounds of paneles_control, and slots the helper reads must not be left
    ''' empty.
    ''' </summary>
    Private Sub cargar_controles_paneles()
        paneles_control(0).panel = Panel_emplazamiento_obra
        paneles_control(0).tabla = "Est_Bas_Seg_Sal_Emp_"
        paneles_control(1).panel = Panel_instalaciones_sanitarias
        paneles_control(1).tabla = "Est_Bas_Seg_Sal_Ins_San_"
        paneles_control(2).panel = Panel_maquinaria_pesada
        paneles_control(2).tabla = "Est_Bas_Seg_Sal_Maq_Pes_"
        paneles_control(3).panel = Panel_medios_auxiliares
        paneles_control(3).tabla = "Est_Bas_Seg_Sal_Med_Aux_"
        paneles_control(4).panel = Panel_riesgos_evitables
        paneles_control(4).tabla = "Est_Bas_Seg_Sal_Rie_Evi_"
        paneles_control(5).panel = Panel_demoliciones_riesgos
        paneles_control(5).tabla = "Est_Bas_Seg_Sal_Dem_Rie_"
        paneles_control(6).panel = Panel_demoliciones_medidas
        paneles_control(6).tabla = "Est_Bas_Seg_Sal_Dem_Med_"
        paneles_control(7).panel = Panel_demoliciones_equipos
        paneles_control(7).tabla = "Est_Bas_Seg_Sal_Dem_Equ_"
        paneles_control(8).panel = Panel_movimientos_tierras_riesgos
        paneles_control(8).tabla = "Est_Bas_Seg_Sal_Mov_Rie_"
        paneles_control(9).panel = Panel_movimientos_tierras_medidas
        paneles_control(9).tabla = "Est_Bas_Seg_Sal_Mov_Med_"
        paneles_control(10).panel = Panel_movimientos_tierras_equipos
        paneles_control(10).tabla = "Est_Bas_Seg_Sal_Mov_Equ_"
        paneles_control(11).panel = Panel_cimentacion_riesgos
        paneles_control(11).tabla = "Est_Bas_Seg_Sal_Cim_Rie_"
        paneles_control(12).panel = Panel_cimentacion_medidas
        paneles_control(12).tabla = "Est_Bas_Seg_Sal_Cim_Med_"
        paneles_control(13).panel = Panel_cimentacion_equipos
        paneles_control(13).tabla = "Est_Bas_Seg_Sal_Cim_Equ_"
        paneles_control(14).panel = Panel_cubierta_riesgos
        paneles_control(14).tabla = "Est_Bas_Seg_Sal_Cub_Rie_"
        paneles_control(15).panel = Panel_cubierta_medidas
        paneles_control(15).tabla = "Est_Bas_Seg_Sal_Cub_Med_"
        paneles_control(16).panel = Panel_cubierta_equipo
        paneles_control(16).tabla = "Est_Bas_Seg_Sal_Cub_Equ_"
        paneles_control(17).panel = Panel_cerramientos_riesgos
        paneles_control(17).tabla = "Est_Bas_Seg_Sal_Cer_Rie_"
        paneles_control(18).panel = Panel_cerramientos_medidas
        paneles_control(18).tabla = "Est_Bas_Seg_Sal_Cer_Med_"
        paneles_control(19).panel = Panel_cerramientos_equipo
        paneles_control(19).tabla = "Est_Bas_Seg_Sal_Cer_Equ_"
        paneles_control(20).panel = Panel_acabados_riesgos
        paneles_control(20).tabla = "Est_Bas_Seg_Sal_Aca_Rie_"
        paneles_control(21).panel = Panel_acabados_medidas
        paneles_control(21).tabla = "Est_Bas_Seg_Sal_Aca_Med_"
        paneles_control(22).panel = Panel_acabados_equipo
        paneles_control(22).tabla = "Est_Bas_Seg_Sal_Aca_Equ_"
        paneles_control(23).panel = Panel_instalaciones_riesgos
        paneles_control(23).tabla = "Est_Bas_Seg_Sal_Ins_Rie_"
        paneles_control(24).panel = Panel_instalaciones_medidas
        paneles_control(24).tabla = "Est_Bas_Seg_Sal_Ins_Med_"
        paneles_control(25).panel = Panel_instalaciones_equipo
        paneles_control(25).tabla = "Est_Bas_Seg_Sal_Ins_Equ_"
        paneles_control(26).panel = Panel_riesgos_especiales
        paneles_control(26).tabla = "Est_Bas_Seg_Sal_Rie_Esp_"
        paneles_control(27).panel = Panel_todo_riesgos
        paneles_control(27).tabla = "Est_Bas_Seg_Sal_Tod_Rie_"
        paneles_control(28).panel = Panel_todo_medidas
        paneles_control(28).tabla = "Est_Bas_Seg_Sal_Tod_Med_"
        paneles_control(29).panel = Panel_todo_equipos
        paneles_control(29).tabla = "Est_Bas_Seg_Sal_Tod_Equ_"
        paneles_control(30).panel = Panel_previsiones_riesgos
        paneles_control(30).tabla = "Est_Bas_Seg_Sal_Pre_Rie_"
        paneles_control(31).panel = Panel_previsiones_medidas
        paneles_control(31).tabla = "Est_Bas_Seg_Sal_Pre_Med_"
        paneles_control(32).panel = Panel_previsiones_equipos
        paneles_control(32).tabla = "Est_Bas_Seg_Sal_Pre_Equ_"

    End Sub
    ''' <summary>
    ''' Registers the 18 controls that the dynamic panels do not cover, slots 0 to 17. Each slot
    ''' gets one control, the nombre used as its Texto_xml key, and its table prefix. The load loop
    ''' reads all three, so a new control needs all three fields.
    ''' </summary>
    Private Sub cargar_controles_no_almacenados()
        tex_box_no_generados(0).checkbox = Me.CheckBox1
        tex_box_no_generados(1).checkbox = Me.CheckBox2
        tex_box_no_generados(2).checkbox = Me.CheckBox3
        tex_box_no_generados(3).checkbox = Me.CheckBox4
        tex_box_no_generados(4).checkbox = Me.CheckBox5
        tex_box_no_generados(5).checkbox = Me.CheckBox6
        tex_box_no_generados(6).checkbox = Me.CheckBox7

        tex_box_no_generados(7).textbox = Me.TextBox11
        tex_box_no_generados(8).textbox = Me.TextBox10
        tex_box_no_generados(9).textbox = Me.TextBox6
        tex_box_no_generados(10).textbox = Me.TextBox5
        tex_box_no_generados(11).textbox = Me.TextBox9
        tex_box_no_generados(12).textbox = Me.TextBox8
        tex_box_no_generados(13).textbox = Me.TextBox7
        tex_box_no_generados(14).textbox = Me.TextBox12

        tex_box_no_generados(15).radiobtn = Me.RadioButton1
        tex_box_no_generados(16).radiobtn = Me.RadioButton2

        tex_box_no_generados(17).textbox = Me.tb_coordinador

        ' Slots 0 to 6 are the seven phase checkboxes under the Fas_ prefix. The rest live under
        ' Jus_.
        tex_box_no_generados(0).nombre = "fases_obra1"
        tex_box_no_generados(1).nombre = "fases_obra2"
        tex_box_no_generados(2).nombre = "fases_obra3"
        tex_box_no_generados(3).nombre = "fases_obra4"
        tex_box_no_generados(4).nombre = "fases_obra5"
        tex_box_no_generados(5).nombre = "fases_obra6"
        tex_box_no_generados(6).nombre = "fases_obra7"

        tex_box_no_generados(7).nombre = "PEM"
        tex_box_no_generados(8).nombre = "gastos_generales"
        tex_box_no_generados(9).nombre = "beneficio_industrial"
        tex_box_no_generados(10).nombre = "iva"
        tex_box_no_generados(11).nombre = "PEC_total"
        tex_box_no_generados(12).nombre = "plazo_ejecucion"
        tex_box_no_generados(13).nombre = "numero_trabajadores"
        tex_box_no_generados(14).nombre = "numero_jornadas"
        tex_box_no_generados(15).nombre = "tipo_obra1"
        tex_box_no_generados(16).nombre = "tipo_obra2"
        tex_box_no_generados(17).nombre = "coordinador_ss_obra"

        tex_box_no_generados(0).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(1).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(2).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(3).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(4).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(5).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(6).tabla = "Est_Bas_Seg_Sal_Fas_"

        tex_box_no_generados(7).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(8).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(9).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(10).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(11).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(12).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(13).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(14).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(15).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(16).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(16).tabla = "Est_Bas_Seg_Sal_Jus_"
        tex_box_no_generados(17).tabla = "Est_Bas_Seg_Sal_Jus_"
    End Sub

    ''' <summary>
    ''' Runs on each change of the base amount. It first calls calcula_PEC, then copies the amount
    ''' rounded to cents into TextBox11. It derives TextBox10 as TextBox2% of it and TextBox6 as
    ''' TextBox3% of it. TextBox5 is then TextBox4% of the base plus both amounts. With 100000, 13,
    ''' 6 and 21 this gives 13000, 6000 and 21% of 119000, which is 24990.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TextBox1.Text <> "" Then
            Dim pec_double As Double
            Dim double_pim As Double = 0
            Dim double_feb As Double = 0
            Try
                pec_double = Math.Round(funciones.funciones.obten_doble(TextBox1.Text), 2)
                calcula_PEC()
                TextBox11.Text = pec_double.ToString()
                If TextBox2.Text <> "" Then
                    ' The unrounded percentage amounts are kept in double_feb and double_pim, so
                    ' the VAT base is not affected by rounding to cents.
                    TextBox10.Text = Math.Round((funciones.funciones.obten_doble(TextBox2.Text) * funciones.funciones.obten_doble(TextBox1.Text)) / 100, 2).ToString()
                    double_feb = (funciones.funciones.obten_doble(TextBox2.Text) * funciones.funciones.obten_doble(TextBox1.Text)) / 100
                End If
                If TextBox3.Text <> "" Then
                    TextBox6.Text = Math.Round((funciones.funciones.obten_doble(TextBox3.Text) * funciones.funciones.obten_doble(TextBox1.Text)) / 100, 2).ToString()
                    double_pim = (funciones.funciones.obten_doble(TextBox3.Text) * funciones.funciones.obten_doble(TextBox1.Text)) / 100
                End If

                If TextBox4.Text <> "" Then
                    TextBox5.Text = Math.Round((funciones.funciones.obten_doble(TextBox4.Text) * (funciones.funciones.obten_doble(TextBox1.Text) + double_feb + double_pim)) / 100, 2).ToString()
                End If
            Catch ex As Exception
                ' Any parse failure clears the box. That raises TextChanged again with an empty
                ' text, which skips the whole calculation block.
                TextBox1.Text = ""
            End Try
        End If
        ' Set even when the box is empty, so clearing the amount still counts as an edit.
        modificado = True
    End Sub
    ''' <summary>
    ''' Validates the percentage with CDbl and recomputes TextBox10 as that percentage of the base
    ''' amount. The VAT amount is refreshed only when TextBox4 also has text; without a base amount
    ''' nothing is derived.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TextBox2.Text <> "" Then
            Dim beneficio_industrial As Double
            Try
                beneficio_industrial = CDbl(TextBox2.Text)
                calcula_PEC()
                If TextBox1.Text <> "" Then
                    TextBox10.Text = Math.Round((funciones.funciones.obten_doble(TextBox2.Text) * funciones.funciones.obten_doble(TextBox1.Text)) / 100, 2).ToString()
                    If TextBox4.Text <> "" Then
                        recalcula_iva()
                    End If
                End If
            Catch ex As Exception
                TextBox2.Text = ""
            End Try
        End If
        modificado = True
    End Sub
    ''' <summary>
    ''' Same pattern as the TextBox2 handler, but it fills TextBox6. With a base of 100000 and 6,
    ''' TextBox6 becomes 6000.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TextBox3.Text <> "" Then
            Dim PIM_double, PEM_double As Double
            Try
                PIM_double = funciones.funciones.obten_doble(TextBox3.Text)
                calcula_PEC()
                If TextBox1.Text <> "" Then
                    PEM_double = funciones.funciones.obten_doble(TextBox1.Text)
                    TextBox6.Text = Math.Round((PIM_double * PEM_double) / 100, 2).ToString()
                    If TextBox4.Text <> "" Then
                        recalcula_iva()
                    End If
                End If

            Catch ex As Exception
                TextBox3.Text = ""
            End Try
        End If
        modificado = True
    End Sub
    ''' <summary>
    ''' Recomputes the VAT amount whenever a base amount exists, whether or not both percentage
    ''' boxes hold text. calcula_PEC runs first and may already have written TextBox5 when all four
    ''' boxes are filled.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TextBox4.Text <> "" Then
            Dim num_iva_double, double_feb, double_pim As Double
            Try
                num_iva_double = CDbl(TextBox4.Text)
                calcula_PEC()
                If TextBox1.Text <> "" Then
                    double_feb = (funciones.funciones.obten_doble(TextBox2.Text) * funciones.funciones.obten_doble(TextBox1.Text)) / 100
                    double_pim = (funciones.funciones.obten_doble(TextBox3.Text) * funciones.funciones.obten_doble(TextBox1.Text)) / 100
                    TextBox5.Text = Math.Round((funciones.funciones.obten_doble(TextBox4.Text) * (funciones.funciones.obten_doble(TextBox1.Text) + double_feb + double_pim)) / 100, 2).ToString()
                End If
            Catch ex As Exception
                TextBox4.Text = ""
            End Try
        End If
        modificado = True
    End Sub
#End Region

    ' VAT amount on PEM plus both percentage amounts, as in the TextBox4 handler.
    Private Sub recalcula_iva()
        Dim double_feb, double_pim As Double
        double_feb = (funciones.funciones.obten_doble(TextBox2.Text) * funciones.funciones.obten_doble(TextBox1.Text)) / 100
        double_pim = (funciones.funciones.obten_doble(TextBox3.Text) * funciones.funciones.obten_doble(TextBox1.Text)) / 100
        TextBox5.Text = Math.Round((funciones.funciones.obten_doble(TextBox4.Text) * (funciones.funciones.obten_doble(TextBox1.Text) + double_feb + double_pim)) / 100, 2).ToString()
    End Sub

    ''' <summary>
    ''' Works only when all four budget boxes have text; otherwise it clears flag1 and leaves
    ''' TextBox9 and TextBox5 as they are. The boxes are parsed with CDbl, so non-numeric text
    ''' throws here. The calling handlers catch that and clear their own box.
    ''' </summary>
    Private Sub calcula_PEC()

        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
            Dim pec_double, bi_double As Double
            Dim pem_double, num_gg_double, num_bi_double, num_iva_double, feb_double As Double
            pem_double = CDbl(TextBox1.Text)
            num_bi_double = CDbl(TextBox2.Text) / 100
            num_gg_double = CDbl(TextBox3.Text) / 100
            num_iva_double = CDbl(TextBox4.Text) / 100
            ' Contract budget = PEM × (1 + TextBox2% + TextBox3%) × (1 + VAT%). With 100000, 13, 6
            ' and 21 this gives 100000 × 1.19 × 1.21 = 143990. The result goes to TextBox9
            ' rounded to cents, as the other amounts.
            pec_double = pem_double + (pem_double * num_bi_double) + (pem_double * num_gg_double) + ((pem_double * (1 + num_bi_double + num_gg_double)) * num_iva_double)
            TextBox9.Text = Math.Round(pec_double, 2).ToString()
            ' The VAT's amount (its last term) follows too, as the overheads' and profit's boxes do not work it out.
            TextBox5.Text = Math.Round((pem_double * (1 + num_bi_double + num_gg_double)) * num_iva_double, 2).ToString()
            ' Every call that lands above the limit shows message 46 again. A handler firing on
            ' each keystroke can therefore repeat it. flag1 records whether the last computed
            ' total exceeded the limit; 143990 from the example above stays below it, so flag1 is
            ' False.
            If pec_double > 450759.08 Then
                mostrar_mensaje(46, True, MsgBoxStyle.Information, "")
                flag1 = True
            Else
                flag1 = False
            End If
        Else
            flag1 = False
        End If
    End Sub
    ''' <summary>
    ''' Accepts only text that CInt can convert; other text clears the box. The check runs only when
    ''' TextBox7 also has text. Emptying either box leaves flag2 at its last value.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TextBox8.Text <> "" Then
            Try
                Dim numero_trabajadores As Integer = CInt(TextBox8.Text)
                If TextBox7.Text <> "" Then
                    calcula_direccion()
                End If
            Catch ex As Exception
                TextBox8.Text = ""
            End Try
        End If
        modificado = True
    End Sub
    ''' <summary>
    ''' Mirror of the TextBox8 handler: it validates this box as an integer and runs the check only
    ''' when TextBox8 has text.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TextBox7.Text <> "" Then
            Try
                Dim n_j As Integer = CInt(TextBox7.Text)
                If TextBox8.Text <> "" Then
                    calcula_direccion()
                End If
            Catch ex As Exception
                TextBox7.Text = ""
            End Try
        End If
        modificado = True
    End Sub
    ''' <summary>
    ''' Both limits must be exceeded. With TextBox8 at 31 and TextBox7 at 21, message 47 is shown
    ''' and flag2 becomes True. With 31 and 20, flag2 becomes False and no message is shown.
    ''' </summary>
    Private Sub calcula_direccion()
        Dim num_trabajadores, num_jornadas As Integer
        num_trabajadores = CInt(TextBox8.Text)
        num_jornadas = CInt(TextBox7.Text)
        If num_trabajadores > 30 And num_jornadas > 20 Then
            mostrar_mensaje(47, True, MsgBoxStyle.Information, "")
            flag2 = True
        Else
            flag2 = False
        End If
    End Sub
    ''' <summary>
    ''' Shows message 48 and sets flag3 when the integer exceeds 500; 500 itself passes. Unlike
    ''' flag2, flag3 is reset when the box is empty. A parse failure clears the box, and the
    ''' resulting empty-text event sets flag3 to False.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TextBox12.Text <> "" Then
            Dim num_jornadas As Integer
            Try
                num_jornadas = CInt(TextBox12.Text)
                If num_jornadas > 500 Then
                    'Se ha introducido una valor que supera los 500 dias de trabajo
                    mostrar_mensaje(48, True, MsgBoxStyle.Information, "")

                    flag3 = True
                Else
                    flag3 = False
                End If
            Catch ex As Exception
                TextBox12.Text = ""
            End Try
        Else
            flag3 = False
        End If
        modificado = True
    End Sub
End Class
