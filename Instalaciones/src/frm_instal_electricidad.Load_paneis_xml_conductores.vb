' Drives a wizard-style form for electrical installation data, in which the panels in the paneles
' array are shown one at a time. panel_actual (0-based) and progressCaracteristicas.PosicionActual
' (1-based) are kept in step by the previous/next links and by clicks on the progress bar. Load
' fills static panels, dynamic panels from paneles_control, and four loose text boxes read through
' obtener_valor. Poner_Panel and Quitar_Panel insert or remove panels in the sequence and resize
' the step count. xml_valores and xml_conductores turn values into XML fragments.
Imports Idiomas.Multilinguismo
Imports funciones
Imports funciones.funciones
Imports System.IO
Imports Tipos_de_datos.Enumerados

Partial Public Class frm_instal_electricidad
    Inherits formulario_resx.form_resx




    Private Sub frm_instal_electricidad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only slot 0 is filled here. The loop below reads Visible on every entry, so the rest of
        ' paneles must already hold panels, or it throws on Nothing.
        paneles(0) = Panel0
        Dim ind_Pan As Integer
        For ind_Pan = 0 To paneles.Length - 1
            paneles(ind_Pan).Visible = False
        Next
        'el panel 0 es el que se muestra primero
        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0

        'carga los valores de los paneles estaticos
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        'carga los paneles dinamicos
        cargar_controles_paneles()
        ' Both tables are filled before panel_din is built, because the constructor receives
        ' paneles_control and the loops below walk both arrays.
        cargar_controles_no_almacenados()
        panel_din = New clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        Dim ind As Integer
        For ind = 0 To paneles_control.Length - 1
            ' Slots left as Nothing are skipped, so paneles_control may be longer than the 17
            ' entries cargar_controles_paneles fills.
            If Not (paneles_control(ind).panel Is Nothing) Then
                ' Each panel's controls are built first and its stored values loaded into them
                ' second; swapping the calls would leave nothing to hold the values.
                panel_din.carga_panel_form(paneles_control(ind).panel, paneles_control(ind).tabla)
                panel_din.carga_valores(paneles_control(ind).panel, paneles_control(ind).tabla)
            End If
        Next

        'carga los que no estan en el panel
        For ind = 0 To tex_box_no_generados.Length - 1
            Dim valor As String
            Dim nom As String = tex_box_no_generados(ind).nombre
            ' Two queries per box: the catalog id for the name in the current language, then the
            ' project value for that id.
            valor = obtener_valor(nom, tex_box_no_generados(ind).tabla)
            tex_box_no_generados(ind).textbox.Text = valor
        Next
        carga_lista("Ins_Ele_Con_Sec_Tab")
        eventos_paneles(Me.Panel0)
        eventos_paneles(Me.Panel1)
        eventos_paneles(Me.Panel2)
        eventos_paneles(Me.Panel3)
        eventos_paneles(Me.Panel4)
        eventos_paneles(Me.Panel5)
        eventos_paneles(Me.Panel6)
        eventos_paneles(Me.Panel7)

        ' For the Nueva_edific, Reforma and Ampliacion work types only the label is hidden. Any
        ' other type shows it, selects the text option and hides the justification group box.
        Select Case Tipo_de_obra
            Case Tipo_de_obras.Nueva_edific, Tipo_de_obras.Reforma, Tipo_de_obras.Ampliacion
                Lbl_P06_01.Visible = False
            Case Else
                Lbl_P06_01.Visible = True
                Radio_01_texto.Checked = True
                Gbx_tipo_justificacion.Visible = False

        End Select
        ' Runs after the panels are set up, so the links and bar match step 1.
        comprobar_lb_siguiente_y_anterior()
        Dim texcontrol(0) As controles.TextControl_01
        texcontrol(0) = TextControl_011

        ' The folder is ruta_proyecto, then "07 BD", then "Textos", then the form's name, joined
        ' with the platform's separator.
        Cargar_TextControis(texcontrol, ruta_proyecto & Path.DirectorySeparatorChar & "07 BD" & Path.DirectorySeparatorChar & "Textos" & Path.DirectorySeparatorChar & Me.Name)

        ' Reset last, so whatever the loading steps above set, the form starts out as unmodified.
        modificado = False

    End Sub

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Anterior.LinkClicked
        ' On the first panel nothing moves, but the position and links are still refreshed below.
        If panel_actual > 0 Then
            panel_actual -= 1
            Dim ind_Pan As Integer
            For ind_Pan = 0 To paneles.Length - 1
                paneles(ind_Pan).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' PosicionActual counts from 1 while panel_actual counts from 0, so panel 2 is shown as
        ' step 3.
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Seguinte.LinkClicked
        ' The limit comes from PasosTotales, which Poner_Panel and Quitar_Panel set to
        ' paneles.Length whenever the sequence changes.
        If panel_actual < progressCaracteristicas.PasosTotales - 1 Then
            panel_actual += 1
            Dim ind_Pan As Integer
            For ind_Pan = 0 To paneles.Length - 1
                paneles(ind_Pan).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        'esta funcion solo sirve si las etiquetas del Progress bar estan debajo del progress bar
        'para saber donde pulso compruebo intervalos teniendo en cuenta las etiquetas
        'primero miro donde cae junto a las etiquetas
        Dim Pos_X As Integer = sender.location.x
        Dim Width As Integer = sender.size.width
        Dim Pasos_totales As Integer = progressCaracteristicas.PasosTotales
        Dim porcentaje As Double
        ' Width of one step in pixels, rounded to a whole number. Example: Width 610 and 6 steps
        ' give 610 / 6 = 101.67, rounded to 102, so a click at e.X 250 gives 250 \ 102 = 2,
        ' the third panel.
        Dim Step_width As Double = CInt(Width / Pasos_totales)

        ' With a whole-number step width, integer division turns the pixel into a step index.
        porcentaje = e.X \ Step_width

        ' A click past the last step leaves panel_actual as it was; the position and links are
        ' refreshed anyway.
        If (porcentaje < progressCaracteristicas.PasosTotales) And (porcentaje >= 0) Then
            'si esta en un sitio correcto lo cambio
            panel_actual = CInt(porcentaje)
            Dim ind_Pan As Integer
            For ind_Pan = 0 To paneles.Length - 1
                paneles(ind_Pan).Visible = False
            Next

            'lo muestro
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Hides "next" on the last step, "previous" on step 1, and the whole bar when there is at most
    ''' one step. It reads only the bar's state, so callers must set PosicionActual or PasosTotales
    ''' first.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        'comprueba si el index es 0 para desactivar el boton anterior
        If Me.progressCaracteristicas.PosicionActual = Me.progressCaracteristicas.PasosTotales Then
            Lkl_Seguinte.Visible = False

        Else
            Lkl_Seguinte.Visible = True

        End If
        If Me.progressCaracteristicas.PosicionActual = 1 Then
            Me.Lkl_Anterior.Visible = False
        Else
            Me.Lkl_Anterior.Visible = True

        End If
        If Me.progressCaracteristicas.PasosTotales <= 1 Then
            Me.progressCaracteristicas.Visible = False
        Else
            Me.progressCaracteristicas.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Inserts p into paneles directly after p_anterior. Nothing happens if p is already in the
    ''' list or p_anterior is not.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        'si el panel no existe lo muestro al lado del panel anterior
        Dim index_p As Integer = Array.IndexOf(paneles, p)
        Dim index_p_a As Integer = Array.IndexOf(paneles, p_anterior)
        If index_p = -1 And index_p_a > -1 Then
            Dim long_t_a As Integer
            long_t_a = paneles.Length
            ' With upper bound equal to the old length, the array grows by exactly one slot.
            ReDim Preserve paneles(long_t_a)
            Dim ind_mover As Integer
            ' Shifts entries one place right, walking down from the end so none is overwritten
            ' before it is copied. Example: [A,B,C] with X after A gives paneles(3)=C,
            ' paneles(2)=B, then paneles(1)=X, so [A,X,B,C]. When p_anterior is last, the loop
            ' does not run.
            For ind_mover = long_t_a To index_p_a + 2 Step -1
                paneles(ind_mover) = paneles(ind_mover - 1)
            Next
            ' The new panel is made visible but sent behind the others, so the panel currently in
            ' front stays on top.
            p.SendToBack()
            p.Visible = True
            paneles(index_p_a + 1) = p
            'cambia el numero de paneles del indicador de paneles
            Me.progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()

        End If
    End Sub

    ''' <summary>
    ''' Removes p from paneles and hides it, closing the gap. Nothing happens if p is not in the
    ''' list.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        'si el panel existe lo quito de la lista de paneles
        Dim index_p As Integer = Array.IndexOf(paneles, p)
        If index_p > -1 Then
            paneles(index_p).Visible = False
            Dim long_t As Integer
            long_t = Me.paneles.Length
            Dim ind_mover As Integer
            ' Shifts later entries one place left. Example: [A,X,B,C] without X gives
            ' paneles(1)=B, paneles(2)=C.
            For ind_mover = index_p To long_t - 2
                paneles(ind_mover) = paneles(ind_mover + 1)
            Next
            ' Upper bound long_t - 2 keeps one slot fewer. For a single panel this is ReDim to -1,
            ' an empty array, and PasosTotales becomes 0.
            ReDim Preserve paneles(long_t - 2)
            'cambio el numero de paneles del indicador de paneles
            Me.progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds panel_din and redraws each panel's texts in the current language through
    ''' cargar_idioma_en_paneles. Stored values are not reloaded here.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        'oconexion ya asignado

        panel_din = New clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        Dim ind As Integer
        For ind = 0 To paneles_control.Length - 1
            If Not (paneles_control(ind).panel Is Nothing) Then
                panel_din.cargar_idioma_en_paneles(paneles_control(ind).panel, paneles_control(ind).tabla, True)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Pairs each dynamic panel with its table-name prefix. The assignment to index 16 requires
    ''' paneles_control to have at least 17 slots.
    ''' </summary>
    Private Sub cargar_controles_paneles()

        paneles_control(0).panel = Panel_normativa
        paneles_control(0).tabla = "Ins_Ele_Nor_"

        paneles_control(1).panel = Panel_caract_red_suministro
        paneles_control(1).tabla = "Ins_Ele_Red_"

        paneles_control(2).panel = Panel_conductores
        paneles_control(2).tabla = "Ins_Ele_Con_"

        paneles_control(3).panel = Panel_acometida
        paneles_control(3).tabla = "Ins_Ele_Aco_"

        paneles_control(4).panel = Panel_grado_electrificacion
        paneles_control(4).tabla = "Ins_Ele_Car_"

        paneles_control(5).panel = Panel_caja_proteccion
        paneles_control(5).tabla = "Ins_Ele_Caj_Pro_"

        paneles_control(6).panel = Panel_conjunto_medida
        paneles_control(6).tabla = "Ins_Ele_Cto_Med_"

        paneles_control(7).panel = Panel_derivacion_individual
        paneles_control(7).tabla = "Ins_Ele_Der_Ind_"

        paneles_control(8).panel = Panel_cuadro_mando
        paneles_control(8).tabla = "Ins_Ele_Cua_Man_"

        paneles_control(9).panel = Panel_puntos_utilizacion
        paneles_control(9).tabla = "Ins_Ele_Pto_Ins_"

        paneles_control(10).panel = Panel_aseo
        paneles_control(10).tabla = "Ins_Ele_Ase_"

        paneles_control(11).panel = Panel_puesta_tierra
        paneles_control(11).tabla = "Ins_Ele_Pue_Tie_"

        paneles_control(12).panel = Panel_pto_tierra
        paneles_control(12).tabla = "Ins_Ele_Pto_Pue_"

        paneles_control(13).panel = Panel_grado_elect
        paneles_control(13).tabla = "Ins_Ele_Gra_Ele_"

        paneles_control(14).panel = Panel_secciones_conductores
        paneles_control(14).tabla = "Ins_Ele_Sec_Con_"

        paneles_control(15).panel = Panel_anillo_enlace_tierra
        paneles_control(15).tabla = "Ins_Ele_Ani_"

        paneles_control(16).panel = Panel_ITC
        paneles_control(16).tabla = "Ins_Ele_Itc_"

    End Sub
    ''' <summary>
    ''' Registers the four text boxes that sit outside the generated panels. Each has a name, used
    ''' as the Texto_xml key, and the prefix "Ins_Ele_", so obtener_valor reads Ins_Ele_idioma and
    ''' Ins_Ele_Val for them.
    ''' </summary>
    Private Sub cargar_controles_no_almacenados()
        tex_box_no_generados(0).textbox = Tb_acometida_red
        tex_box_no_generados(1).textbox = Tb_potencia_total
        tex_box_no_generados(2).textbox = Tb_int_control_pot
        tex_box_no_generados(3).textbox = Tb_cuadro_mando
        tex_box_no_generados(0).nombre = "acometida_red"
        tex_box_no_generados(1).nombre = "potencia_total"
        tex_box_no_generados(2).nombre = "control_potencia"
        tex_box_no_generados(3).nombre = "ubic_cuadro_mando"

        tex_box_no_generados(0).tabla = "Ins_Ele_"
        tex_box_no_generados(1).tabla = "Ins_Ele_"
        tex_box_no_generados(2).tabla = "Ins_Ele_"
        tex_box_no_generados(3).tabla = "Ins_Ele_"

    End Sub

    ''' <summary>
    ''' Returns the stored value for a name. The shared acceso_bd.conexion is switched to the
    ''' catalog, then to the project, and is left on oConn_P on return.
    ''' </summary>
    Private Function obtener_valor(ByVal nombre As String, ByVal tabla As String) As String
        acceso_bd.conexion = oConn_Cat
        Dim cadena As String

        ' Example: nombre "potencia_total" and tabla "Ins_Ele_" give a query on Ins_Ele_idioma
        ' where Texto_xml="potencia_total" and idioma equals idiomaToInt().
        cadena = " Select id from " & tabla & "idioma where Texto_xml=""" & nombre & """ and idioma = " & idiomaToInt()
        Dim OData_set As System.Data.DataSet

        OData_set = acceso_bd.ejecuta_consulta(cadena, error_txt)
        Dim id As Integer
        Dim string_id As String
        Dim resultado As String
        Dim rs As System.Data.DataRowCollection = OData_set.Tables(0).Rows
        If rs.Count > 0 Then
            ' If no catalog row matches, id keeps its default 0, and the second query looks for
            ' Id_Relacionado=0.
            id = CInt(OData_set.Tables(0).Rows(0).Item("id"))
        End If

        ' The switch must come after the catalog query has run, since both queries go through the
        ' same shared connection.
        acceso_bd.conexion = oConn_P
        string_id = id.ToString
        cadena = " Select * from " & tabla & "Val where Id_Relacionado=" & string_id
        OData_set = acceso_bd.ejecuta_consulta(cadena, error_txt)

        rs = OData_set.Tables(0).Rows

        If rs.Count > 0 Then
            ' Only the first row is read. If the conversion of "valor" fails, as it does for a
            ' database null, the result is an empty string.
            Try
                resultado = CStr(OData_set.Tables(0).Rows(0).Item("valor"))
            Catch ex As Exception
                resultado = ""
            End Try


        End If

        ' With no value row, resultado was never assigned and Nothing is returned; a TextBox given
        ' Nothing shows empty text.
        obtener_valor = resultado
    End Function

    ''' <summary>
    ''' Finds the catalog id for the name the same way obtener_valor does, then writes the value for
    ''' that id in the project table. It updates the row if one exists and inserts one otherwise;
    ''' the outcome of the write is left in error_txt.
    ''' </summary>
    Private Sub grabar_valor(ByVal nombre As String, ByVal valor As String, ByVal tabla As String)
        acceso_bd.conexion = oConn_Cat
        Dim cadena As String

        cadena = " Select id from " & tabla & "idioma where Texto_xml=""" & nombre & """ and idioma = " & idiomaToInt()
        Dim OData_set As System.Data.DataSet

        OData_set = acceso_bd.ejecuta_consulta(cadena, error_txt)
        Dim id As Integer
        Dim rs As System.Data.DataRowCollection = OData_set.Tables(0).Rows
        If rs.Count > 0 Then
            id = CInt(OData_set.Tables(0).Rows(0).Item("id"))
        End If
        acceso_bd.conexion = oConn_P
        cadena = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        OData_set = acceso_bd.ejecuta_consulta(cadena, error_txt)

        ' Each double quote is doubled so it stays inside the quoted SQL literal, e.g. a"b becomes
        ' a""b.
        Dim valor_sql As String = Replace(valor, """", """""")
        rs = OData_set.Tables(0).Rows
        If rs.Count > 0 Then
            cadena = "update  " & tabla & "Val  SET  Valor=""" & valor_sql & """ where Id_Relacionado=" & id.ToString
            error_txt = acceso_bd.ejecuta_actualizacion(cadena)
        Else
            cadena = "insert into " & tabla & "Val (Id_Relacionado,Valor) values (" & id.ToString & ",""" & valor_sql & """)"
            error_txt = acceso_bd.ejecuta_actualizacion(cadena)
        End If
    End Sub
    ''' <summary>
    ''' Only the value is escaped; nombre is used as the element name just as given.
    ''' </summary>
    Private Function xml_valores(ByVal nombre As String, ByVal valor As String) As String
        Dim XML As String
        ' The box's text as it stands (unsaved on Visualizar), as the panels and conductors print
        ' theirs. The value goes into the element escaped.
        XML = "<" & nombre & ">" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(valor) & "</" & nombre & ">"
        xml_valores = XML
    End Function


    ''' <summary>
    ''' Builds a flat run of elements with no enclosing element, so the result must be placed inside
    ''' another element. Each of the fifteen Ctrl_seccion_item controls gives a "_con" element from
    ''' Tipo_de_conductor and a "_sec" element from Seccion.
    ''' </summary>
    Private Function xml_conductores() As String
        Dim cadena As String
        cadena = ""
        cadena = cadena & "<Acometida_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_01.Tipo_de_conductor) & "</Acometida_con>"
        cadena = cadena & "<Acometida_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_01.Seccion) & "</Acometida_sec>"
        cadena = cadena & "<Der_empotrada_bajo_tubo_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_02.Tipo_de_conductor) & "</Der_empotrada_bajo_tubo_con>"
        cadena = cadena & "<Der_empotrada_bajo_tubo_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_02.Seccion) & "</Der_empotrada_bajo_tubo_sec>"
        cadena = cadena & "<Der_enterrada_bajo_tubo_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_03.Tipo_de_conductor) & "</Der_enterrada_bajo_tubo_con>"
        cadena = cadena & "<Der_enterrada_bajo_tubo_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_03.Seccion) & "</Der_enterrada_bajo_tubo_sec>"
        ' From item 04 onward the numbering shifts by three: item 04 is c1 and item 15 is c12.
        cadena = cadena & "<c1_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_04.Tipo_de_conductor) & "</c1_con>"
        cadena = cadena & "<c1_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_04.Seccion) & "</c1_sec>"
        cadena = cadena & "<c2_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_05.Tipo_de_conductor) & "</c2_con>"
        cadena = cadena & "<c2_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_05.Seccion) & "</c2_sec>"
        cadena = cadena & "<c3_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_06.Tipo_de_conductor) & "</c3_con>"
        cadena = cadena & "<c3_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_06.Seccion) & "</c3_sec>"
        cadena = cadena & "<c4_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_07.Tipo_de_conductor) & "</c4_con>"
        cadena = cadena & "<c4_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_07.Seccion) & "</c4_sec>"
        cadena = cadena & "<c5_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_08.Tipo_de_conductor) & "</c5_con>"
        cadena = cadena & "<c5_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_08.Seccion) & "</c5_sec>"
        cadena = cadena & "<c6_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_09.Tipo_de_conductor) & "</c6_con>"
        cadena = cadena & "<c6_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_09.Seccion) & "</c6_sec>"
        cadena = cadena & "<c7_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_10.Tipo_de_conductor) & "</c7_con>"
        cadena = cadena & "<c7_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_10.Seccion) & "</c7_sec>"
        cadena = cadena & "<c8_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_11.Tipo_de_conductor) & "</c8_con>"
        cadena = cadena & "<c8_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_11.Seccion) & "</c8_sec>"
        cadena = cadena & "<c9_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_12.Tipo_de_conductor) & "</c9_con>"
        cadena = cadena & "<c9_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_12.Seccion) & "</c9_sec>"
        cadena = cadena & "<c10_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_13.Tipo_de_conductor) & "</c10_con>"
        cadena = cadena & "<c10_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_13.Seccion) & "</c10_sec>"
        cadena = cadena & "<c11_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_14.Tipo_de_conductor) & "</c11_con>"
        cadena = cadena & "<c11_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_14.Seccion) & "</c11_sec>"
        cadena = cadena & "<c12_con>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_15.Tipo_de_conductor) & "</c12_con>"
        cadena = cadena & "<c12_sec>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Ctrl_seccion_item_15.Seccion) & "</c12_sec>"
        xml_conductores = cadena
    End Function

End Class
