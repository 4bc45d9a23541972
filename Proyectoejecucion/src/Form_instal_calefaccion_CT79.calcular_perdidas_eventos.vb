' Builds the closure and material report text, and runs the form that computes heat losses and
' emitter counts for each room in a heating installation. cargar_locales loads every room into
' array_locales and creates a header control and a losses control for each, wiring their events.
' From then on array_locales holds each room's state. The losses, gains and emitter dialogs fill
' it, and calcular_perdidas then calcula_elementos derive demand and element counts from it.
' Change handlers set the shared modificado flag, and closing the form saves only when that flag
' is set.
Imports Acceso_datos.Acceso_datos
Imports funciones.funciones
Imports Tipos_de_datos.Estructuras

Imports funciones.clase_xml
Imports System.IO
Imports formularios_comunes.clase_cursor_de_espera

Partial Public Class Form_instal_calefaccion_CT79
    Inherits formulario_resx.form_resx
    '________________________________________________________________________________________
    'DATOS GENERALES DE CADA UNO DE LOS LOCALES NECESITADOS POR EL SISTEMA DE CALEFACCION
    '_______________________________-
    'DATOS GENERALES


    Private Function xml_desc_peches() As String
        ' Returns one concatenated string of <peche> elements, one for each closure in Cerramiento
        ' whose name is listed in Ins_Cal_Cer_Tab. It also fills arrayImaxes_peches with the image
        ' tag and path for each closure. It returns an empty string when either query fails or
        ' returns no rows.
        Dim sConsulta, sConsulta_mat As String
        Dim datos_cons_2, datos_consulta As Data.DataSet
        Dim info_peches As String = ""
        Dim sNomPeches As String = ""
        Dim len_peches As Integer
        sConsulta = " Select * from Ins_Cal_Cer_Tab"
        datos_consulta = acceso_bd_P.ejecuta_consulta_con(sConsulta, error_txt)
        ' The shared error_txt field is filled by ejecuta_consulta_con and tested after each query
        ' before any row is read.
        If error_txt = "" And datos_consulta.Tables(0).Rows.Count > 0 Then
            For j As Integer = 0 To datos_consulta.Tables(0).Rows.Count - 1
                ' Builds the IN list, for example "A" ,"B" , with no comma before the first name.
                ' Double quotes inside a name are doubled so each name stays a single quoted
                ' literal.
                If j = 0 Then
                    sNomPeches &= " """ & Replace(FixNull(datos_consulta.Tables(0).Rows(j).Item("cerramiento")), """", """""") & """ "
                Else

                    sNomPeches &= ",""" & Replace(FixNull(datos_consulta.Tables(0).Rows(j).Item("cerramiento")), """", """""") & """ "
                End If
            Next
            sConsulta = " Select * from Cerramiento where nombre IN (" & sNomPeches & ")"
            datos_consulta = acceso_bd_P.ejecuta_consulta_con(sConsulta, error_txt)
            If error_txt = "" And datos_consulta.Tables(0).Rows.Count > 0 Then
                ' The array is sized to the Cerramiento rows, not to the Ins_Cal_Cer_Tab rows, so
                ' index i below matches row i of this result set.
                ReDim arrayImaxes_peches(datos_consulta.Tables(0).Rows.Count - 1)
                'inicializamos el array de ruta de imaxes
                For l = 0 To arrayImaxes_peches.Length - 1
                    arrayImaxes_peches(l).ruta = ""
                    arrayImaxes_peches(l).tag = ""
                Next
                For i As Integer = 0 To datos_consulta.Tables(0).Rows.Count - 1
                    ' Single quotes in the closure name are doubled so the name stays a single
                    ' literal in the WHERE clause.
                    sConsulta = "SELECT * FROM cerramientos_materiales WHERE nombre_cerramiento = '" & Replace(FixNull(datos_consulta.Tables(0).Rows(i).Item("nombre")), "'", "''") & "'"
                    datos_cons_2 = acceso_bd_P.ejecuta_consulta(sConsulta, error_txt)
                    ' When the materials query fails, the closure is left out of the text
                    ' entirely, but its arrayImaxes_peches slot keeps the empty values set above.
                    If error_txt = "" Then
                        info_peches = info_peches & "<peche>"
                        info_peches &= "<nome>" & pasar_texto_a_texto_xml(datos_consulta.Tables(0).Rows(i).Item("nombre")) & "</nome>"
                        ' The format shows at least two and at most five decimals, with group
                        ' separators, for example 1234.5 becomes 1,234.50 under a comma-grouping
                        ' culture.
                        info_peches &= "<kc>" & Format(datos_consulta.Tables(0).Rows(i).Item("Kc"), "##,##0.00###") & "</kc>"
                        ' The <materiales> block, the drawing tag and the image path are produced
                        ' only for closures that have at least one material row. Other closures
                        ' keep an empty tag and path.
                        If datos_cons_2.Tables(0).Rows.Count > 0 Then
                            info_peches = info_peches & "<materiales>"
                            For k As Integer = 0 To datos_cons_2.Tables(0).Rows.Count - 1
                                info_peches = info_peches & xml_material(FixNull(datos_cons_2.Tables(0).Rows(k).Item("nombre_material")), datos_cons_2.Tables(0).Rows(k).Item("espesor"))
                            Next

                            info_peches = info_peches & "</materiales>"
                            ' The tag debuxo_caract_peche followed by the row index is written
                            ' both into the text and into arrayImaxes_peches(i).tag, so the two
                            ' stay matched by that name.
                            info_peches = info_peches & "<debuxo_peche>debuxo_caract_peche" & i & "</debuxo_peche>"
                            arrayImaxes_peches(i).tag = "debuxo_caract_peche" & i
                            ' A path is built only when sRutaImaxe is non-empty. The file name is
                            ' the closure name plus "." plus ImageFormat.Gif.ToString, which gives
                            ' "Gif".
                            If FixNull(datos_consulta.Tables(0).Rows(i).Item("sRutaImaxe")) <> "" Then
                                arrayImaxes_peches(i).ruta = const_dir_imaxes_peches_obra & System.IO.Path.DirectorySeparatorChar & datos_consulta.Tables(0).Rows(i).Item("nombre") & "." & System.Drawing.Imaging.ImageFormat.Gif.ToString
                            End If
                        End If
                        info_peches = info_peches & "</peche>"
                    End If
                Next
            End If
        End If
        Return info_peches
    End Function
    ''' <summary>
    ''' Returns a formatted fragment for one material: a bold name, then tab-separated lines for
    ''' thickness, conductivity and resistivity, all written as RTF control words (\b, \tab, \par)
    ''' inside the string. It returns an empty string for an empty name or when no material row
    ''' matches.
    ''' </summary>
    Private Function xml_material(ByVal sMat As String, ByVal grosor As Double) As String
        Dim sConsulta, sConsulta2 As String
        Dim datos_consulta2 As Data.DataSet
        Dim xml_info_mat As String = ""
        Dim retacado_material As String = ""
        If sMat <> "" Then
            ' Asterisks are removed and surrounding spaces trimmed before the lookup, so "Brick*"
            ' is searched as "Brick".
            sMat = Trim(Replace(sMat, "*", "", 1, -1, CompareMethod.Binary))

            sConsulta2 = " Select * from material where nombre=""" & Replace(sMat, """", """""") & """ "
            datos_consulta2 = acceso_bd_P.ejecuta_consulta_con(sConsulta2, error_txt)
            ' When several material rows share the name, only the first row's conductivity and
            ' resistivity are used.
            If error_txt = "" And datos_consulta2.Tables(0).Rows.Count > 0 Then
                xml_info_mat = xml_info_mat & " }{\b " & pasar_texto_a_texto_xml(sMat) & "}{\par "
                ' grosor is concatenated with the current culture's default Double formatting,
                ' unlike the fixed format used for Kc.
                xml_info_mat = xml_info_mat & "\tab Espesor (cm): \tab " & grosor & "\par "
                xml_info_mat = xml_info_mat & "\tab Cond. (W/mºC): \tab " & FixNull(datos_consulta2.Tables(0).Rows(0).Item("conductividad")) & "\par "
                xml_info_mat = xml_info_mat & "\tab Resis.(MN s/g m): \tab " & FixNull(datos_consulta2.Tables(0).Rows(0).Item("resistividad")) & "\par \par "


            End If
        End If
        Return xml_info_mat
    End Function
    ''' <summary>
    ''' Saves the data and then records state through grabar_estado. WinButton3 does the same save
    ''' but calls grabar_estado_finalizar instead.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        graba_datos()
        grabar_estado()
    End Sub
    Private Sub calcular_num_elementos()

        Dim num_elementos As Integer

        'comproba que el local esta marcado para calefactar
        If array_locales(iPosicion_local).dW_emitido > 0 Then
            Dim division As Double

            division = array_locales(iPosicion_local).dDemanda / array_locales(iPosicion_local).dW_emitido
            'compruba si la division tiene decimales

            If division - Fix(division) = 0 Then
                num_elementos = Fix(division)
            Else
                num_elementos = Fix(division) + 1
            End If
            If division = 0 Or division < 0 Then
                num_elementos = 0

            End If
        End If
    End Sub
    Private Sub WinButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton3.Click
        graba_datos()
        grabar_estado_finalizar()
    End Sub
    Private Sub WinImageButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Walks a container recursively and attaches cambia_algo to text and check changes, so that
    ''' any user edit marks the form as modified. Controls are matched by their lower-cased full
    ''' type name, and nested panels and group boxes are visited by recursion.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Control)
        For Each obj_control As Control In panel.Controls
            Select Case LCase(obj_control.GetType.ToString)
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(obj_control)

                Case "system.windows.forms.panel", "controles.transpanel", "controles.groupb"
                    eventos_paneles(obj_control)

                Case "system.windows.forms.textbox"
                    ' The direct assignment relies on the type-name match above to ensure
                    ' obj_control really is a TextBox.
                    Dim text_box As TextBox = obj_control
                    AddHandler text_box.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton", "controles.control_radio_flat"
                    Dim radio_boton As RadioButton = obj_control
                    AddHandler radio_boton.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    Dim check_box As CheckBox = obj_control
                    AddHandler check_box.CheckedChanged, AddressOf cambia_algo

                Case "controles.control_radio.flat"
                    Dim control_radio As controles.control_radio_flat = obj_control
                    AddHandler control_radio.CheckedChanged, AddressOf cambia_algo

            End Select
        Next
    End Sub
    ''' <summary>
    ''' Does the same recursive walk as eventos_paneles for the children of a group box. Panels
    ''' found here are handed back to eventos_paneles, so the two methods call each other down the
    ''' tree.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        Dim subcontrl As Control
        For Each subcontrl In groupbox.Controls
            Dim cadena_tipo As String 'control control mediante el gettype.tostring
            cadena_tipo = LCase(subcontrl.GetType.ToString)

            Select Case cadena_tipo
                Case "system.windows.forms.groupbox"

                    eventos_groupbox(subcontrl)

                Case "system.windows.forms.panel", "system.windows.forms.panel"
                    eventos_paneles(subcontrl)

                Case "system.windows.forms.textbox"
                    AddHandler subcontrl.TextChanged, AddressOf cambia_algo

                Case "system.windows.forms.radiobutton"
                    Dim radio_boton As RadioButton = subcontrl

                    AddHandler radio_boton.CheckedChanged, AddressOf cambia_algo

                Case "system.windows.forms.checkbox"
                    Dim check_box As CheckBox = subcontrl
                    AddHandler check_box.CheckedChanged, AddressOf cambia_algo

            End Select
        Next
    End Sub
    ''' <summary>
    ''' Only sets the flag. The Closing handler reads it to decide whether to save.
    ''' </summary>
    Private Sub cambia_algo(ByVal sender As Object, ByVal e As System.EventArgs)


        modificado = True

    End Sub
    ''' <summary>
    ''' Sets fixed design temperatures. calcular_perdidas reads them as the interior side (20) and
    ''' as the other side of each closure: exterior 0, ground 8, or unheated space 10.
    ''' </summary>
    Private Sub cargar_temperaturas()

        temp_ext = 0
        temp_int = 20
        temp_terreno = 8
        temp_no_calef = 10
    End Sub
    ''' <summary>
    ''' Fills the form from the database: one header control in panel_locales and one losses control
    ''' for each room, stacked 28 pixels apart. Each room also gets one new slot in array_locales
    ''' holding both controls and the room's data.
    ''' </summary>
    Private Sub cargar_locales()


        Dim sConsulta As String
        sConsulta = "select * from Datos_Proyecto"
        Dim datos_Consulta As Data.DataSet = acceso_bd_P.ejecuta_consulta_con(sConsulta, error_txt)
        Dim iNumPlantas, iNum_sotanos As Integer
        ' Falls back to one floor and no basements when Datos_Proyecto has no row.
        If datos_Consulta.Tables(0).Rows.Count > 0 Then

            iNumPlantas = datos_Consulta.Tables(0).Rows(0).Item("num_plantas")
            iNum_sotanos = datos_Consulta.Tables(0).Rows(0).Item("num_sotanos")
        Else
            iNumPlantas = 1
            iNum_sotanos = 0
        End If
        ' The LEFT JOIN keeps rooms that have no saved heating data. For those rooms, the joined
        ' Id_Local column comes back as DBNull, which is tested below.
        datos_Consulta = acceso_bd_P.ejecuta_consulta_con("select  *  from Pro_Nec_Niv_Loc_Tab left JOIN  Ins_Cal_Loc_Tab ON Ins_Cal_Loc_Tab.Id_local=Pro_Nec_Niv_Loc_Tab.id order by id_nivel,Pro_Nec_Niv_Loc_Tab.id", error_txt)
        Dim control_cabecera_locales As controles.control_locales_calefaccion
        Dim control_perdidas As controles.control_perdidas_local
        For i As Integer = 0 To datos_Consulta.Tables(0).Rows.Count - 1
            control_cabecera_locales = New controles.control_locales_calefaccion
            panel_locales.Controls.Add(control_cabecera_locales)
            control_cabecera_locales.Location = New System.Drawing.Point(0, i * 28)
            control_cabecera_locales.lb_nombre.Text = datos_Consulta.Tables(0).Rows(i).Item("nombre_local")
            control_cabecera_locales.lb_superficie.Text = datos_Consulta.Tables(0).Rows(i).Item("superficie_local")

            '________________________________________
            control_perdidas = New controles.control_perdidas_local
            Panel_perdidas.Controls.Add(control_perdidas)
            control_perdidas.Location = New System.Drawing.Point(0, i * 28)

            control_perdidas.txt_nombre_local.Text = datos_Consulta.Tables(0).Rows(i).Item("nombre_local")
            ' ReDim Preserve to the current Length adds exactly one slot. This needs array_locales
            ' to be an existing, possibly empty, array before the first pass.
            ReDim Preserve array_locales(array_locales.Length)
            array_locales(array_locales.Length - 1).control_local = control_cabecera_locales
            array_locales(array_locales.Length - 1).control_perdidas = control_perdidas

            ' The box is cleared before its handler is attached, so this assignment does not fire
            ' CheckedChanged.
            control_cabecera_locales.ck.Checked = False
            AddHandler control_cabecera_locales.ck.CheckedChanged, AddressOf CheckedChanged
            AddHandler control_cabecera_locales.tb_volumen.TextChanged, AddressOf modifica_volumen
            AddHandler control_perdidas.btn_perdida.Click, AddressOf perdidas_Click
            AddHandler control_perdidas.btn_ganancia.Click, AddressOf ganancias_Click
            AddHandler control_perdidas.btn_emisor.Click, AddressOf emisores_Click
            Try
                ' control_local.id stores the array index. modifica_volumen and CheckedChanged use
                ' it through sender.parent.id to find the room.
                With array_locales(array_locales.Length - 1)
                    .control_perdidas.pos_local = i
                    .control_local.id = array_locales.Length - 1
                    .dSuperficie = datos_Consulta.Tables(0).Rows(i).Item("superficie_local")
                    .sNombre_local = FixNull(datos_Consulta.Tables(0).Rows(i).Item("nombre_local"))
                    .iId_local = datos_Consulta.Tables(0).Rows(i).Item("Pro_Nec_Niv_Loc_Tab.id")
                End With
                ' Rooms without a saved heating row keep only name, surface and id. Their closures
                ' array is not filled here.
                If LCase(datos_Consulta.Tables(0).Rows(i).Item("Id_Local").GetType.ToString) = "system.dbnull" Then
                Else

                    With array_locales(array_locales.Length - 1)
                        .dVolumen = datos_Consulta.Tables(0).Rows(i).Item("Volumen")

                        .dDemanda = datos_Consulta.Tables(0).Rows(i).Item("Demanda")
                        .dPerdida = datos_Consulta.Tables(0).Rows(i).Item("Perdida")
                        .dGanancia = datos_Consulta.Tables(0).Rows(i).Item("Ganancia")
                        .dRenovaciones = datos_Consulta.Tables(0).Rows(i).Item("Num_renov")
                        .iNum_Personas = datos_Consulta.Tables(0).Rows(i).Item("Num_personas")
                        .sTipo_trabajo = FixNull(datos_Consulta.Tables(0).Rows(i).Item("Tipo_trabajo"))
                        .sActividad = FixNull(datos_Consulta.Tables(0).Rows(i).Item("Actividad"))
                        .sTipo_ilum = FixNull(datos_Consulta.Tables(0).Rows(i).Item("Tipo_ilum"))
                        .sUso_local = FixNull(datos_Consulta.Tables(0).Rows(i).Item("Uso_local"))
                        .dW_emitido = datos_Consulta.Tables(0).Rows(i).Item("W_emitidos")
                        .sNom_Emisor = FixNull(datos_Consulta.Tables(0).Rows(i).Item("nombre_emisor"))
                        .iNum_elementos = datos_Consulta.Tables(0).Rows(i).Item("num_elementos")
                        .iId_marca = datos_Consulta.Tables(0).Rows(i).Item("id_marca")
                        .sNom_marca_emisor = FixNull(datos_Consulta.Tables(0).Rows(i).Item("nombre_marca_emisor"))

                        ' The handlers are already attached at this point. So setting Checked and
                        ' tb_volumen.Text fires CheckedChanged and modifica_volumen, which set
                        ' calefactado and modificado during loading.
                        .control_local.ck.Checked = datos_Consulta.Tables(0).Rows(i).Item("modif")

                        .control_perdidas.txt_perdidas.Text = array_locales(array_locales.Length - 1).dPerdida.ToString
                        .control_perdidas.txt_ganancias.Text = array_locales(array_locales.Length - 1).dGanancia.ToString
                        .control_perdidas.txt_emisores.Text = array_locales(array_locales.Length - 1).sNom_Emisor.ToString()
                        .control_perdidas.txt_num_elementos.Text = array_locales(array_locales.Length - 1).iNum_elementos.ToString()
                        .control_local.tb_volumen.Text = array_locales(array_locales.Length - 1).dVolumen.ToString()

                        ' Loads the closures into the room's slot i. i equals the slot index
                        ' because exactly one slot is added per row.
                        obtener_cerramientos_local(datos_Consulta.Tables(0).Rows(i).Item("Id_Local"), i)


                    End With


                End If
            Catch ex As Exception
                ' An error on one row is reported with the room name, and the loop continues with
                ' the next room.
                mostrar_mensaje(FixNull(datos_Consulta.Tables(0).Rows(i).Item("nombre_local")) & ": " & ex.Message, MsgBoxStyle.Exclamation)
            End Try


        Next
        ' With no rooms, an informative label is shown instead. Otherwise the losses panel is
        ' rebuilt so it shows only the checked rooms.
        If datos_Consulta.Tables(0).Rows.Count = 0 Then
            Dim lb_informativo As New Label
            panel_locales.Controls.Add(lb_informativo)
            lb_informativo.Location = New System.Drawing.Point(200, 50)
            lb_informativo.Width = 300
            lb_informativo.Width = 300
            lb_informativo.Name = "lb_defina_locais"
            lb_informativo.Text = mostrar_mensaje("defina_locais_programa_necesidades", False)

        Else
            coloca_controles_perdidas()
        End If
    End Sub
    Private Sub modifica_volumen(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
        ' An empty text, or one that is not a number yet (a lone comma), keeps the previous volume;
        ' a number goes through late-bound conversion to Double.
        If IsNumeric(sender.text) Then
            ' sender is the volume text box, and its parent is the header control whose id is the
            ' array index.
            array_locales(sender.parent.id).dVolumen = sender.text 'la posicion del array coincide con el tag del control
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the losses panel and then stores the new checked state in the room's calefactado
    ''' field.
    ''' </summary>
    Private Sub CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)


        coloca_controles_perdidas()
        array_locales(sender.parent.id).calefactado = sender.checked
        modificado = True


    End Sub
    ''' <summary>
    ''' Clears the losses panel and re-adds only the checked rooms' controls, packed 28 pixels
    ''' apart. The controls stay referenced from array_locales, so their contents survive being
    ''' removed and re-added.
    ''' </summary>
    Private Sub coloca_controles_perdidas()
        Panel_perdidas.Controls.Clear()
        Dim contador As Integer = 0
        For i = 0 To array_locales.Length - 1
            If array_locales(i).control_local.ck.Checked Then

                'añadimos los controles de las perdidas de los locales seleccionandos
                Dim control_perdidas_local As controles.control_perdidas_local = array_locales(i).control_perdidas

                Panel_perdidas.Controls.Add(control_perdidas_local)
                control_perdidas_local.Location = New System.Drawing.Point(0, contador * 28)
                contador = contador + 1

            End If

        Next

    End Sub
    ''' <summary>
    ''' Computes a room's heat loss as the sum of conduction through each closure plus ventilation,
    ''' raised by 10 %. It shows the result, stores it in dPerdida, and sets dDemanda to loss minus
    ''' gain for calcula_elementos to use. It needs the room's cerramientos array to exist, even if
    ''' empty.
    ''' </summary>
    Private Sub calcular_perdidas(ByVal indice_local As Integer)
        Dim incremento_calculo As Double = 0

        'comproba si es calefactado o no el local filtramos 
        'calculos para locales calefactados
        Dim dKc As Double
        Dim dC As Double
        Dim dif_temp_diseño, dif_temp_ext, compensador_orientacion As Double
        'fijamos las temeturas de diseño
        'chequeamos las temperaturas de diseño, exterior interior

        'temperaturas de la zona
        Dim dTiniacio, dText As Double
        ' The design difference, 20 with the loaded temperatures, is used only in the ventilation
        ' term. Each closure uses its own difference.
        dif_temp_diseño = temp_int - temp_ext
        Try
            'chequea la temperatura de interior y exterior 
            dTiniacio = temp_int
            dText = temp_ext
        Catch ex As Exception
            mostrar_mensaje(43, True, MsgBoxStyle.Exclamation, "")
        End Try


        'calculos de posibles renovaciones de aire

        'la variable de si es obra nueva o no cambiara los resulatdos del calculo de perdidas

        Dim demanda_local, volumen_local, superficie_local, dif_tempArray As Double

        ' demanda_local takes the room volume and is used only in the ventilation term.
        demanda_local = array_locales(indice_local).dVolumen
        ' For each closure, the loss is Kc × surface × (interior temperature − other-side
        ' temperature) × the orientation factor. For example, Kc 1.5, 10 m² on ground (20−8=12)
        ' with a +5 orientation value gives 1.5×10×12×1.05 = 189. An iExterior outside 0 to 2
        ' keeps the dText from the previous closure.
        For i As Integer = 0 To array_locales(indice_local).cerramientos.Length - 1
            'Cambiar de valor la temperatura ext porque puede ser terreno(8) no calefactado(10) o contiguo(ext)
            Select Case array_locales(indice_local).cerramientos(i).iExterior

                Case 0 '0 terreno
                    dText = temp_terreno
                Case 1 '1 no calefactado
                    dText = temp_no_calef
                    'si esta contiguo a oto edifico se calcula de otra manera
                Case 2 '2 contiguo 
                    dText = temp_ext
            End Select
            With array_locales(indice_local).cerramientos(i)
                dTiniacio = temp_int
                dif_tempArray = dTiniacio - dText
                dKc = .dKc
                dC = .dSuperficie
                ' calcula_valor_orientacion returns a percentage. A value of 10 gives a factor of
                ' 1.10.
                compensador_orientacion = (100 + calcula_valor_orientacion(.sOrientacion)) / 100 'porcentaje por orientacion (1)
            End With
            '        _______________________________
            '                 perdidages

            incremento_calculo = incremento_calculo + (dKc * dC * dif_tempArray * compensador_orientacion)
        Next

        'añadimos el calculo de ventilacion
        incremento_calculo = incremento_calculo + (array_locales(indice_local).dRenovaciones * demanda_local * dif_temp_diseño * 0.24) * 1.24 / 0.86


        'globucla de cerramientos sil local esta calefactado

        'añade el porcentaje por intermitencia

        incremento_calculo = incremento_calculo * 1.1
        ' The total reaching here includes the ventilation term, renovations × volume × design
        ' difference × 0.24 × 1.24 / 0.86, and the 10 % intermittence factor. For example, 1
        ' renovation and 50 m³ give 240 × 1.24 / 0.86 ≈ 346.05, so together with the 189 above the
        ' total is (189 + 346.05) × 1.1 ≈ 588.55.
        array_locales(indice_local).control_perdidas.txt_perdidas.Text = Format(incremento_calculo, "#.###").ToString
        ' The tooltip shows the same total multiplied by 0.86, with a Kcal/h suffix.
        ToolTip1.SetToolTip(array_locales(indice_local).control_perdidas.txt_perdidas, (incremento_calculo * 0.86).ToString + "Kcal/h")
        array_locales(indice_local).dPerdida = incremento_calculo
        ' dDemanda must be updated before calcula_elementos, which divides it by the emitter
        ' output.
        array_locales(indice_local).dDemanda = array_locales(indice_local).dPerdida - array_locales(indice_local).dGanancia

    End Sub

    ''' <summary>
    ''' Sets the number of emitter elements to demand divided by output per element, rounded up. For
    ''' example, 1500 / 400 = 3.75 gives an integer part of 3 and a remainder of 0.75, so the result
    ''' is 4. When dW_emitido is zero or negative, resultado stays 0, and the stored count and text
    ''' box are reset to 0.
    ''' </summary>
    Private Sub calcula_elementos(ByVal posicion As Integer)

        Dim num_elementos, division As Double
        Dim resultado As Integer
        With array_locales(posicion)
            If .dW_emitido > 0 Then
                num_elementos = .dDemanda \ .dW_emitido
                division = .dDemanda / .dW_emitido - num_elementos
                If division > 0 Then
                    resultado = num_elementos + 1
                Else
                    resultado = num_elementos
                End If
            End If
            .iNum_elementos = resultado
            .control_perdidas.txt_num_elementos.Text = resultado.ToString
        End With
    End Sub
    ''' <summary>
    ''' Loads a room's closures from Ins_Cal_Cer_Tab, joined to Cerramiento for the coefficient,
    ''' into array_locales(indice).cerramientos, one element per row. With no rows, it leaves an
    ''' empty array, so calcular_perdidas sees Length 0.
    ''' </summary>
    Private Sub obtener_cerramientos_local(ByVal id_local As Integer, ByVal indice As Integer)

        Dim sConsulta As String = _
          "Select * from Ins_Cal_Cer_Tab LEFT JOIN Cerramiento ON Ins_Cal_Cer_Tab.Cerramiento=Cerramiento.Nombre   where Ins_Cal_Cer_Tab.Id_Local=" & id_local.ToString
        Dim datos_consulta As Data.DataSet = acceso_bd_P.ejecuta_consulta_con(sConsulta, error_txt)
        For i As Integer = 0 To datos_consulta.Tables(0).Rows.Count - 1

            ' The first row sizes the array to one element and each later row adds one, so the
            ' element count always equals the rows read so far.
            If i = 0 Then
                ReDim Preserve array_locales(indice).cerramientos(0)

            Else
                ReDim Preserve array_locales(indice).cerramientos(array_locales(indice).cerramientos.Length)
            End If
            With array_locales(indice).cerramientos(i)
                .sNombre_cerr = FixNull(datos_consulta.Tables(0).Rows(i).Item("Cerramiento"))
                .sDescripcion = FixNull(datos_consulta.Tables(0).Rows(i).Item("Descripcion"))
                .dSuperficie = FixNull(datos_consulta.Tables(0).Rows(i).Item("Superficie"))
                .sUbicacion = FixNull(datos_consulta.Tables(0).Rows(i).Item("Ubicacion"))
                .sOrientacion = FixNull(datos_consulta.Tables(0).Rows(i).Item("Orientacion"))
                .dKc = FixNull(datos_consulta.Tables(0).Rows(i).Item("Coeficiente"))
                ' iExterior selects the other-side temperature in calcular_perdidas: 0 for ground,
                ' 1 for unheated, 2 for exterior.
                .iExterior = FixNull(datos_consulta.Tables(0).Rows(i).Item("iExterior"))
                .iUbicacion = FixNull(datos_consulta.Tables(0).Rows(i).Item("iUbicacion"))
            End With

        Next
        If datos_consulta.Tables(0).Rows.Count = 0 Then
            ReDim Preserve array_locales(indice).cerramientos(-1)
        End If
        datos_consulta = Nothing
    End Sub
    ''' <summary>
    ''' Saves on close only when some handler set modificado since loading.
    ''' </summary>
    Private Sub Form_instal_calefaccion_CT79_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            graba_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the RTF document and opens it in a new viewer as a child of the same MDI parent.
    ''' Any viewer already open is closed first, so at most one viewer is kept in
    ''' frm_visualizadorRTF.
    ''' </summary>
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
        generar_rtf()
        If Not frm_visualizadorRTF Is Nothing Then
            frm_visualizadorRTF.Close()
        End If
        frm_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        ' The path is the project folder, the document folder, a separator, the file name from
        ' get_fichero_rtf, and the suffix _gen.rtf.
        frm_visualizadorRTF.fichero = ruta_proyecto & get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        frm_visualizadorRTF.MdiParent = Me.MdiParent
        frm_visualizadorRTF.Show()
    End Sub

    Private Sub lb_axudaGradosDia_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_01.MouseEnter
        ' Places the help form at the icon's screen position, 28 pixels lower. The exterior and
        ' interior icons share form_axuda, so it moves to whichever icon the pointer entered last.
        form_axuda_GradosAnuais.Left = Ctrl_interrogacion_01.PointToScreen(New Point(0, 0)).X
        form_axuda_GradosAnuais.Top = Ctrl_interrogacion_01.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda_GradosAnuais.Visible = True
    End Sub

    Private Sub lbl_Axuda_Exterior_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_02.MouseEnter
        form_axuda.Left = Ctrl_interrogacion_02.PointToScreen(New Point(0, 0)).X
        form_axuda.Top = Ctrl_interrogacion_02.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda.Visible = True
    End Sub

    Private Sub lbl_Axuda_Interior_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ctrl_interrogacion_03.MouseEnter
        form_axuda.Left = Ctrl_interrogacion_03.PointToScreen(New Point(0, 0)).X
        form_axuda.Top = Ctrl_interrogacion_03.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda.Visible = True
    End Sub

    ''' <summary>
    ''' Finds a room by reference: the clicked button's Parent must be the same losses control
    ''' stored in the room's slot. It returns -1 when no slot matches, and each click handler then
    ''' does nothing.
    ''' </summary>
    Private Function indice_local(ByVal boton As Object) As Integer
        For i As Integer = 0 To array_locales.Length - 1
            If array_locales(i).control_perdidas Is boton.Parent Then Return i
        Next
        Return -1
    End Function

    Private Sub perdidas_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = indice_local(sender)
        If i < 0 Then Exit Sub
        ' An unloaded room gets an empty closure array, so the copy below and calcular_perdidas
        ' can read Length.
        If array_locales(i).cerramientos Is Nothing Then ReDim array_locales(i).cerramientos(-1)
        Dim formulario As New Instalaciones.frm_calefaccion_perdidas(oConn_G, oConn_P)
        formulario.add_dir_idiomas(dir_idiomas)
        formulario.cargar_idioma(idioma())
        ' The closures are copied field by field into the dialog's own array, so edits made in the
        ' dialog reach the room only after OK.
        ReDim formulario.array_cerramientos(array_locales(i).cerramientos.Length - 1)
        For h As Integer = 0 To array_locales(i).cerramientos.Length - 1
            With array_locales(i).cerramientos(h)
                formulario.array_cerramientos(h).sNombre_cerr = .sNombre_cerr
                formulario.array_cerramientos(h).sDescripcion = .sDescripcion
                formulario.array_cerramientos(h).sUbicacion = .sUbicacion
                formulario.array_cerramientos(h).dSuperficie = .dSuperficie
                formulario.array_cerramientos(h).sOrientacion = .sOrientacion
                formulario.array_cerramientos(h).dKc = .dKc
                formulario.array_cerramientos(h).iExterior = .iExterior
                formulario.array_cerramientos(h).iUbicacion = .iUbicacion
            End With
        Next
        formulario.dRenovaciones = array_locales(i).dRenovaciones
        formulario.dVolumen = array_locales(i).dVolumen
        ' Closing the dialog with anything other than OK leaves the room's closures and
        ' renovations unchanged.
        If formulario.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The room's closures are replaced by the dialog's array, which may have a different
        ' length. The dialog's volume is not copied back.
        ReDim array_locales(i).cerramientos(formulario.array_cerramientos.Length - 1)
        For h As Integer = 0 To formulario.array_cerramientos.Length - 1
            With formulario.array_cerramientos(h)
                array_locales(i).cerramientos(h).sNombre_cerr = .sNombre_cerr
                array_locales(i).cerramientos(h).sDescripcion = .sDescripcion
                array_locales(i).cerramientos(h).sUbicacion = .sUbicacion
                array_locales(i).cerramientos(h).dSuperficie = .dSuperficie
                array_locales(i).cerramientos(h).sOrientacion = .sOrientacion
                array_locales(i).cerramientos(h).dKc = .dKc
                array_locales(i).cerramientos(h).iExterior = .iExterior
                array_locales(i).cerramientos(h).iUbicacion = .iUbicacion
            End With
        Next
        array_locales(i).dRenovaciones = formulario.dRenovaciones
        ' Losses are recalculated before elements, because calcula_elementos reads the dDemanda
        ' that calcular_perdidas sets.
        calcular_perdidas(i)
        calcula_elementos(i)
        modificado = True
    End Sub

    ''' <summary>
    ''' Edits the room's occupancy and lighting data in a dialog. On OK, it stores the returned gain
    ''' and then recomputes losses and elements, since demand is loss minus gain.
    ''' </summary>
    Private Sub ganancias_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = indice_local(sender)
        If i < 0 Then Exit Sub
        Dim formulario As New Instalaciones.frm_calefaccion_ganancias
        formulario.add_dir_idiomas(dir_idiomas)
        formulario.cargar_idioma(idioma())
        formulario.dSuperficie = array_locales(i).dSuperficie
        formulario.num_personas = array_locales(i).iNum_Personas
        formulario.tipo_trabajo = array_locales(i).sTipo_trabajo
        formulario.actividad = array_locales(i).sActividad
        formulario.tipo_ilum = array_locales(i).sTipo_ilum
        formulario.uso_local = array_locales(i).sUso_local
        If formulario.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        array_locales(i).dGanancia = formulario.ganancia
        array_locales(i).iNum_Personas = formulario.num_personas
        array_locales(i).sTipo_trabajo = formulario.tipo_trabajo
        array_locales(i).sActividad = formulario.actividad
        array_locales(i).sTipo_ilum = formulario.tipo_ilum
        array_locales(i).sUso_local = formulario.uso_local
        array_locales(i).control_perdidas.txt_ganancias.Text = formulario.ganancia.ToString
        calcular_perdidas(i)
        calcula_elementos(i)
        modificado = True
    End Sub

    ''' <summary>
    ''' Picks an emitter in a dialog. A cancel or a negative output leaves the room unchanged. On
    ''' success, only the element count is recalculated, because the emitter does not affect the
    ''' room's demand.
    ''' </summary>
    Private Sub emisores_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = indice_local(sender)
        If i < 0 Then Exit Sub
        Dim formulario As New Instalaciones.frm_calefaccion_emisores(oConn_G, oConn_P)
        formulario.add_dir_idiomas(dir_idiomas)
        formulario.cargar_idioma(idioma())
        If formulario.ShowDialog() <> Windows.Forms.DialogResult.OK OrElse formulario.dW_emitidos < 0 Then Exit Sub
        array_locales(i).sNom_Emisor = formulario.nombre_radiador
        array_locales(i).sNom_marca_emisor = formulario.nombre_marca
        array_locales(i).iId_marca = formulario.id_marca
        array_locales(i).dW_emitido = formulario.dW_emitidos
        array_locales(i).control_perdidas.txt_emisores.Text = formulario.nombre_radiador
        calcula_elementos(i)
        modificado = True
    End Sub
End Class
