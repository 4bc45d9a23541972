' Part of the form that loads paired closures from a database table and keeps the per-paramento
' condensation values, the locality altitude and the HE4 solar-contribution panels in step with
' what the user enters. cargar_peches_huecos_N fills two caller-owned arrays, one from rows with
' carga 1 and one from rows with carga 2. The Pn and Psat handlers write typed layer values into
' the alta and baixa condensation arrays, using the sending control's Tag as a 1-based slot
' number. The HE4 handlers pass the demand total from either criteria control to the
' solar-contribution control, and they show or hide the warning panel from that control's and the
' pool control's advertencia_contribucion flags.
Option Explicit On
Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Holds the selected paramento index and its group name, which both cambio_transmitancia
    ''' methods use to choose which array element to edit and which group to check.
    ''' </summary>
    Dim ParamentoActual As Tipos_de_datos.Estructuras.paramentos_peches_seleccionado
    ''' <summary>
    ''' Declared with upper bound 7, so it has eight slots (0 to 7), one for each alta condensation
    ''' control 1 to 8, reached through that control's Tag minus one.
    ''' </summary>
    Dim array_oCondensaciones_alta(7) As Tipos_de_datos.Estructuras.paramentos_condensaciones
    'Variable que almacena la temperatura y la presion de la localidad que 
    'tomaremos como base para calcular

    Private Sub cargar_peches_huecos_N(ByVal tabla As String, ByVal array_alta() As Tipos_de_datos.Estructuras.paramentos_peches, ByVal array_baja() As Tipos_de_datos.Estructuras.paramentos_peches)

        ' k is taken from each row's "indice" column rather than from the loop counter, so rows
        ' may arrive in any order but every indice must fall inside the bounds of the target
        ' array.
        Dim i As Integer
        Dim k As Integer
        Dim ds As DataSet
        Dim sql As String
        ' The connection is assigned before either query runs; both queries and every
        ' cargar_cerramiento_CTE call use oconn_P.
        acceso_bd.conexion = oconn_P
        ' The first pass takes only rows with carga 1 and writes them into array_alta; the second
        ' pass does the same for carga 2 into array_baja.
        sql = " select * from " & tabla & " where carga=" & 1

        ds = acceso_bd.ejecuta_consulta(sql, error_txt)

        ' If the query reports an error, this group is left untouched, but the carga 2 query below
        ' still runs and overwrites error_txt.
        If error_txt = "" Then

            For i = 0 To ds.Tables(0).Rows.Count - 1

                k = ds.Tables(0).Rows(i).Item("indice")

                With array_alta(k)

                    ' Gives each element exactly two closure slots (indexes 0 and 1), matching the
                    ' columns nome_peche1 and nome_peche2.
                    ReDim array_alta(k).peches_ocos.peches(1)


                    ' A name that is empty after FixNull is skipped, so that slot keeps whatever
                    ' the ReDim left in it.
                    If funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("nome_peche1")) <> "" Then
                        array_alta(k).peches_ocos.peches(0) = funciones.funciones.cargar_cerramiento_CTE(ds.Tables(0).Rows(i).Item("nome_peche1"), oconn_P)


                    End If

                    If funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("nome_peche2")) <> "" Then
                        array_alta(k).peches_ocos.peches(1) = funciones.funciones.cargar_cerramiento_CTE(ds.Tables(0).Rows(i).Item("nome_peche2"), oconn_P)

                    End If


                    ' These columns are read directly without FixNull, so the row must hold values
                    ' that convert to each field's type.
                    array_alta(k).peches_ocos.nome = ds.Tables(0).Rows(i).Item("Nome")


                    array_alta(k).peches_ocos.FM = ds.Tables(0).Rows(i).Item("FM")
                    array_alta(k).peches_ocos.Factor_sombra = ds.Tables(0).Rows(i).Item("factor_sombra")
                    array_alta(k).peches_ocos.g = ds.Tables(0).Rows(i).Item("g")
                    array_alta(k).peches_ocos.Absortividad = ds.Tables(0).Rows(i).Item("absortividad")

                    array_alta(k).peches_ocos.creado = ds.Tables(0).Rows(i).Item("creado")


                End With
            Next

        End If

        ' The same mapping is repeated for the second group. Because arrays are reference types,
        ' filling the elements of the ByVal parameters changes the caller's arrays.
        sql = " select * from " & tabla & " where carga=" & 2

        ds = acceso_bd.ejecuta_consulta(sql, error_txt)

        If error_txt = "" Then

            For i = 0 To ds.Tables(0).Rows.Count - 1

                k = ds.Tables(0).Rows(i).Item("indice")

                With array_baja(k)

                    ' Redimensioned per row, so a second row with the same indice replaces that
                    ' element's closures and values.
                    ReDim array_baja(k).peches_ocos.peches(1)


                    If funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("nome_peche1")) <> "" Then
                        array_baja(k).peches_ocos.peches(0) = funciones.funciones.cargar_cerramiento_CTE(ds.Tables(0).Rows(i).Item("nome_peche1"), oconn_P)

                    End If

                    If funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("nome_peche2")) <> "" Then
                        array_baja(k).peches_ocos.peches(1) = funciones.funciones.cargar_cerramiento_CTE(ds.Tables(0).Rows(i).Item("nome_peche2"), oconn_P)

                    End If


                    array_baja(k).peches_ocos.nome = ds.Tables(0).Rows(i).Item("Nome")

                    array_baja(k).peches_ocos.FM = ds.Tables(0).Rows(i).Item("FM")
                    array_baja(k).peches_ocos.Factor_sombra = ds.Tables(0).Rows(i).Item("factor_sombra")
                    array_baja(k).peches_ocos.g = ds.Tables(0).Rows(i).Item("g")
                    array_baja(k).peches_ocos.Absortividad = ds.Tables(0).Rows(i).Item("absortividad")

                    array_baja(k).peches_ocos.creado = ds.Tables(0).Rows(i).Item("creado")


                End With
            Next

        End If


    End Sub

    ''' <summary>
    ''' One handler serves all eight baixa condensation controls; the control's Tag (1 to 8) picks
    ''' the element, and indice (1 to 7) picks which Pn field receives the value.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_baixa1_CambiaPn_capa(ByVal menu As String, ByVal sender As Object, ByVal indice As Integer) Handles _
            Control_DB_HE_ficha_condensaciones_paramentos_baixa1.CambiaPn_capa, Control_DB_HE_ficha_condensaciones_paramentos_baixa2.CambiaPn_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_baixa3.CambiaPn_capa, Control_DB_HE_ficha_condensaciones_paramentos_baixa4.CambiaPn_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_baixa5.CambiaPn_capa, Control_DB_HE_ficha_condensaciones_paramentos_baixa6.CambiaPn_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_baixa7.CambiaPn_capa, Control_DB_HE_ficha_condensaciones_paramentos_baixa8.CambiaPn_capa
        Dim num_paramento As Integer
        ' Tag is converted late-bound to Integer; a Tag of 3 writes into
        ' array_oCondensaciones_baixa(2).
        num_paramento = sender.Tag

        ' Rejects an empty string or a lone "," or "." before CDbl, since those cannot be
        ' converted. VB's And evaluates every operand, so all checks run even when an earlier one
        ' fails.
        If num_paramento > 0 And indice > 0 And menu <> "" And menu <> "," And menu <> "." And array_oCondensaciones_baixa.Length > 0 Then

            ' An indice above 7 matches no Case and changes nothing.
            Select Case indice
                Case 1
                    array_oCondensaciones_baixa(num_paramento - 1).Pn_1 = CDbl(menu)

                Case 2
                    array_oCondensaciones_baixa(num_paramento - 1).Pn_2 = CDbl(menu)
                Case 3
                    array_oCondensaciones_baixa(num_paramento - 1).Pn_3 = CDbl(menu)
                Case 4
                    array_oCondensaciones_baixa(num_paramento - 1).Pn_4 = CDbl(menu)
                Case 5
                    array_oCondensaciones_baixa(num_paramento - 1).Pn_5 = CDbl(menu)
                Case 6
                    array_oCondensaciones_baixa(num_paramento - 1).Pn_6 = CDbl(menu)
                Case 7
                    array_oCondensaciones_baixa(num_paramento - 1).Pn_7 = CDbl(menu)
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Same dispatch as the Pn handler above, but it writes the Psat fields of the baixa array.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_baixa1_CambiaPsat_capa(ByVal menu As String, ByVal sender As Object, ByVal indice As Integer) Handles _
            Control_DB_HE_ficha_condensaciones_paramentos_baixa1.CambiaPsat_capa, Control_DB_HE_ficha_condensaciones_paramentos_baixa2.CambiaPsat_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_baixa3.CambiaPsat_capa, Control_DB_HE_ficha_condensaciones_paramentos_baixa4.CambiaPsat_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_baixa5.CambiaPsat_capa, Control_DB_HE_ficha_condensaciones_paramentos_baixa6.CambiaPsat_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_baixa7.CambiaPsat_capa, Control_DB_HE_ficha_condensaciones_paramentos_baixa8.CambiaPsat_capa
        Dim num_paramento As Integer
        num_paramento = sender.Tag

        If num_paramento > 0 And indice > 0 And menu <> "" And menu <> "," And menu <> "." And array_oCondensaciones_baixa.Length > 0 Then

            Select Case indice
                Case 1
                    array_oCondensaciones_baixa(num_paramento - 1).Psat_1 = CDbl(menu)

                Case 2
                    array_oCondensaciones_baixa(num_paramento - 1).Psat_2 = CDbl(menu)
                Case 3
                    array_oCondensaciones_baixa(num_paramento - 1).Psat_3 = CDbl(menu)
                Case 4
                    array_oCondensaciones_baixa(num_paramento - 1).Psat_4 = CDbl(menu)
                Case 5
                    array_oCondensaciones_baixa(num_paramento - 1).Psat_5 = CDbl(menu)
                Case 6
                    array_oCondensaciones_baixa(num_paramento - 1).Psat_6 = CDbl(menu)
                Case 7
                    array_oCondensaciones_baixa(num_paramento - 1).Psat_7 = CDbl(menu)
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Mirrors the baixa Pn handler for the eight alta controls; Tag 1 to 8 maps onto the eight
    ''' slots of array_oCondensaciones_alta.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_alta1_CambiaPn_capa(ByVal menu As String, ByVal sender As Object, ByVal indice As Integer) Handles _
            Control_DB_HE_ficha_condensaciones_paramentos_alta1.CambiaPn_capa, Control_DB_HE_ficha_condensaciones_paramentos_alta2.CambiaPn_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_alta3.CambiaPn_capa, Control_DB_HE_ficha_condensaciones_paramentos_alta4.CambiaPn_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_alta5.CambiaPn_capa, Control_DB_HE_ficha_condensaciones_paramentos_alta6.CambiaPn_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_alta7.CambiaPn_capa, Control_DB_HE_ficha_condensaciones_paramentos_alta8.CambiaPn_capa
        Dim num_paramento As Integer
        num_paramento = sender.Tag

        If num_paramento > 0 And indice > 0 And menu <> "" And menu <> "," And menu <> "." And array_oCondensaciones_alta.Length > 0 Then

            Select Case indice
                Case 1
                    array_oCondensaciones_alta(num_paramento - 1).Pn_1 = CDbl(menu)

                Case 2
                    array_oCondensaciones_alta(num_paramento - 1).Pn_2 = CDbl(menu)
                Case 3
                    array_oCondensaciones_alta(num_paramento - 1).Pn_3 = CDbl(menu)
                Case 4
                    array_oCondensaciones_alta(num_paramento - 1).Pn_4 = CDbl(menu)
                Case 5
                    array_oCondensaciones_alta(num_paramento - 1).Pn_5 = CDbl(menu)
                Case 6
                    array_oCondensaciones_alta(num_paramento - 1).Pn_6 = CDbl(menu)
                Case 7
                    array_oCondensaciones_alta(num_paramento - 1).Pn_7 = CDbl(menu)
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Mirrors the baixa Psat handler for the alta array.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_condensaciones_paramentos_alta1_CambiaPsat_capa(ByVal menu As String, ByVal sender As Object, ByVal indice As Integer) Handles _
            Control_DB_HE_ficha_condensaciones_paramentos_alta1.CambiaPsat_capa, Control_DB_HE_ficha_condensaciones_paramentos_alta2.CambiaPsat_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_alta3.CambiaPsat_capa, Control_DB_HE_ficha_condensaciones_paramentos_alta4.CambiaPsat_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_alta5.CambiaPsat_capa, Control_DB_HE_ficha_condensaciones_paramentos_alta6.CambiaPsat_capa, _
            Control_DB_HE_ficha_condensaciones_paramentos_alta7.CambiaPsat_capa, Control_DB_HE_ficha_condensaciones_paramentos_alta8.CambiaPsat_capa
        Dim num_paramento As Integer
        num_paramento = sender.Tag

        If num_paramento > 0 And indice > 0 And menu <> "" And menu <> "," And menu <> "." And array_oCondensaciones_alta.Length > 0 Then

            Select Case indice
                Case 1
                    array_oCondensaciones_alta(num_paramento - 1).Psat_1 = CDbl(menu)

                Case 2
                    array_oCondensaciones_alta(num_paramento - 1).Psat_2 = CDbl(menu)
                Case 3
                    array_oCondensaciones_alta(num_paramento - 1).Psat_3 = CDbl(menu)
                Case 4
                    array_oCondensaciones_alta(num_paramento - 1).Psat_4 = CDbl(menu)
                Case 5
                    array_oCondensaciones_alta(num_paramento - 1).Psat_5 = CDbl(menu)
                Case 6
                    array_oCondensaciones_alta(num_paramento - 1).Psat_6 = CDbl(menu)
                Case 7
                    array_oCondensaciones_alta(num_paramento - 1).Psat_7 = CDbl(menu)
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Stores the typed altitude, picks a row of the tabulated-values combo from the height above
    ''' the capital in 200-unit steps, then recalculates the locality values.
    ''' </summary>
    Private Sub tb_altura_localidad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_altura_localidad.TextChanged
        Dim dato_int As Integer

        dato_int = funciones.funciones.obten_entero(sender.text)
        Temp_e_Pres.Altura_localidade = dato_int
        ' Example: locality 650 and capital 100 give 550, which falls in 400 To 599 and selects
        ' index 2. Any negative difference selects index 0, and 1000 or more selects index 5.
        Select Case dato_int - Temp_e_Pres.Altura_capital
            Case Is < 200
                ' Setting SelectedIndex on an empty combo would throw, so each branch first checks
                ' that items are loaded.
                If ccf_zona_climatica_valores_tabulados.Items.Count > 0 Then ccf_zona_climatica_valores_tabulados.SelectedIndex = 0
            Case 200 To 399
                If ccf_zona_climatica_valores_tabulados.Items.Count > 0 Then ccf_zona_climatica_valores_tabulados.SelectedIndex = 1
            Case 400 To 599
                If ccf_zona_climatica_valores_tabulados.Items.Count > 0 Then ccf_zona_climatica_valores_tabulados.SelectedIndex = 2
            Case 600 To 799
                If ccf_zona_climatica_valores_tabulados.Items.Count > 0 Then ccf_zona_climatica_valores_tabulados.SelectedIndex = 3
            Case 800 To 999
                If ccf_zona_climatica_valores_tabulados.Items.Count > 0 Then ccf_zona_climatica_valores_tabulados.SelectedIndex = 4
            Case Else
                If ccf_zona_climatica_valores_tabulados.Items.Count > 0 Then ccf_zona_climatica_valores_tabulados.SelectedIndex = 5
        End Select

        ' Temperature is calculated before relative humidity, and both calls receive the same
        ' Temp_e_Pres that already holds the new altitude.
        funciones.funciones.calcula_temperatura_localidad(Temp_e_Pres)
        funciones.funciones.calcula_humedad_relativa_localidad(Temp_e_Pres)



    End Sub

    ''' <summary>
    ''' Takes the current baixa paramento data and edits only the element at
    ''' ParamentoActual.iParamentoSeleccionado. It then runs the recalculation, the maximum check
    ''' for the selected group, the text refresh and the warnings, in that order.
    ''' </summary>
    Private Sub cambio_transmitancia_baja(ByVal valor_tx As String)
        Dim array_paramentos() As Tipos_de_datos.Estructuras.paramentos_peches

        array_paramentos = Me.ObtenDatosParamentos()

        With array_paramentos(ParamentoActual.iParamentoSeleccionado)
            ' Dots are turned into commas before CDbl, which parses with the current culture, so
            ' "0.45" is read as 0,45 where the comma is the decimal separator.
            .dTransmitancia = CDbl(Replace(valor_tx, ".", ","))

        End With
        calcula_valores_baja(array_paramentos, False, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.transmitancia_baixa)

        comprueba_valor_max_baixa(ParamentoActual.sNombreGrupoParamentos)
        actualizaValorTbCaracteristicas()
        ComprobaAdvertencias_baja()

    End Sub
    ''' <summary>
    ''' The alta counterpart: it reads from ObtenDatosParamentos_AltaCarga and calls the _alta and
    ''' _AltaCarga versions of each step.
    ''' </summary>
    Private Sub cambio_transmitancia_alta(ByVal valor_tx As String)
        Dim array_paramentos() As Tipos_de_datos.Estructuras.paramentos_peches

        array_paramentos = Me.ObtenDatosParamentos_AltaCarga()

        With array_paramentos(ParamentoActual.iParamentoSeleccionado)
            .dTransmitancia = CDbl(Replace(valor_tx, ".", ","))

        End With
        calcula_valores_alta(array_paramentos, False, Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.transmitancia_baixa)

        comprueba_valor_max_alta(ParamentoActual.sNombreGrupoParamentos)
        actualizaValorTbCaracteristicas_AltaCarga()
        ComprobaAdvertencias_alta()


    End Sub

    Private Sub cargar_demandas_DB_HE4()

    End Sub

    ''' <summary>
    ''' Shows or hides the minimum-solar-contribution panel, then calls coloca_paneles so the layout
    ''' is rebuilt for the new panel state.
    ''' </summary>
    Private Sub radio_contribucion_solar_minima_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_contribucion_solar_minima_si.CheckedChanged

        If radio_contribucion_solar_minima_si.Checked Then
            Me.Tpanel_contribucion_solar_minima_si.mostrar_des()


        Else
            Tpanel_contribucion_solar_minima_si.ocultar_des()
        End If
        coloca_paneles()
    End Sub
    ''' <summary>
    ''' Hides the HE4 panels and hands the catalogue and project connections to the demand and solar
    ''' controls.
    ''' </summary>
    Private Sub oculta_TPanel_HE4()


        Tpanel_contribucion_solar_minima_si.ocultar_des()

        Me.Control_DH_HE4_criterios_demanda_60_grados1.conexion_CAT = oconn_CAT
        Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.conexion_CAT = oconn_CAT
        ' Both connections are set before obtener_zona_Climatica is called on the same control.
        Me.Control_DB_HE4_Contribucion_solar1.conexionCAT = oconn_CAT
        Me.Control_DB_HE4_Contribucion_solar1.conexionP = oconn_P
        Control_DB_HE4_Contribucion_solar1.obtener_zona_Climatica()
        ' The fixed size is set before ocultar_des hides the panel.
        With Me.TPanel_imposibilidad_contribucion_solar
            .Alto_fijo = 156
            .Ancho_fijo = 768
            .ocultar_des()
        End With


    End Sub

    ''' <summary>
    ''' The same text box and the same demanda property are also written by the other criteria
    ''' control's handler, so they always show whichever total changed last.
    ''' </summary>
    Private Sub Control_DH_HE4_criterios_demanda_60_grados1_cambia_total_demanda(ByVal sender As controles.Control_DH_HE4_criterios_demanda_60_grados) Handles Control_DH_HE4_criterios_demanda_60_grados1.cambia_total_demanda
        Dim demanda As Double

        demanda = Me.Control_DH_HE4_criterios_demanda_60_grados1.TotalDemanda
        tb_total_demanda_60_grados.Text = CStr(demanda)
        Me.Control_DB_HE4_Contribucion_solar1.demanda = demanda

    End Sub

    Private Sub Control_DB_HE4_criterios_demanda_diferente60_grados1_cambia_total_demanda(ByVal sender As controles.Control_DB_HE4_criterios_demanda_diferente60_grados) Handles Control_DB_HE4_criterios_demanda_diferente60_grados1.cambia_total_demanda
        Dim demanda As Double

        demanda = Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.TotalDemanda
        tb_total_demanda_60_grados.Text = CStr(demanda)
        Me.Control_DB_HE4_Contribucion_solar1.demanda = demanda


    End Sub

    ''' <summary>
    ''' Index 0 shows the 60-degree criteria panel, and index 1 shows the other-temperature panel;
    ''' both hide Panel_indicar_temperatura_demanda. Any other index hides only the outer
    ''' calculation panel and leaves the inner panels as they were.
    ''' </summary>
    Private Sub ccf_db_HE4_criterios_demanda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_db_HE4_criterios_demanda.SelectedIndexChanged
        Select Case ccf_db_HE4_criterios_demanda.SelectedIndex
            Case 0 'para temperaturas nominales del lugar

                Panel_calculo_criterios_demanda.Visible = True
                Panel_DB_HE4_criterios_60_grados.Visible = True
                Panel_indicar_temperatura_demanda.Visible = False
                Panel_DB_HE4_criterios_diferencia_60_grados.Visible = False
            Case 1 ' para T=60 grados h y t nominal del lugar < 22 grados
                Panel_indicar_temperatura_demanda.Visible = False
                Panel_calculo_criterios_demanda.Visible = True
                Panel_DB_HE4_criterios_60_grados.Visible = False
                Panel_DB_HE4_criterios_diferencia_60_grados.Visible = True

            Case Else
                Panel_calculo_criterios_demanda.Visible = False
        End Select

    End Sub

    Private Sub lb_indicar_temperatura_demanda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_indicar_temperatura_demanda.Click
        ' Moves to the panel whose number is one more than the section-4 title's Tag, then puts
        ' focus on the criteria combo so the user can choose a criterion.
        ir_a_panel(pnl_HE_Titulo_seccion4.Tag + 1)
        ccf_db_HE4_criterios_demanda.Focus()
    End Sub

    ''' <summary>
    ''' Passes the climate zone on so the pool control works with the same zone as the general solar
    ''' control.
    ''' </summary>
    Private Sub Control_DB_HE4_Contribucion_solar1_cambia_zona_climatica(ByVal sender As controles.Control_DB_HE4_Contribucion_solar) Handles Control_DB_HE4_Contribucion_solar1.cambia_zona_climatica
        Me.Control_DB_HE4_contribucion_piscina.ZonaClimatica = Control_DB_HE4_Contribucion_solar1.ZonaClimatica

    End Sub

    ''' <summary>
    ''' Switches the layout between two fixed states. When checked, the group box is 152 high and
    ''' the warning panel sits at Y 356; when unchecked, the group box is 72 high and the panel sits
    ''' at Y 280. The panel's X position is kept in both cases.
    ''' </summary>
    Private Sub radio_piscina_cubierta_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_piscina_cubierta_si.CheckedChanged


        If sender.checked Then
            Me.Control_DB_HE4_contribucion_piscina.Visible = True
            Me.Gb_piscina_cubierta.Height = 152
            Me.TPanel_imposibilidad_contribucion_solar.Location = New System.Drawing.Point(Me.TPanel_imposibilidad_contribucion_solar.Location.X, 356)
            ' With the pool shown, a warning from either control opens the warning panel.
            If (Me.Control_DB_HE4_Contribucion_solar1.advertencia_contribucion Or Me.Control_DB_HE4_contribucion_piscina.advertencia_contribucion) Then
                Me.TPanel_imposibilidad_contribucion_solar.mostrar_des()
            End If
            lb_Piscinas_enerxia_auxiliar.Visible = True
            Gb_Piscinas_enerxia_auxiliar.Visible = True
            TransPanel105.Visible = True
        Else
            ' With the pool hidden, only the general solar control's warning counts.
            If Me.Control_DB_HE4_Contribucion_solar1.advertencia_contribucion Then
                Me.TPanel_imposibilidad_contribucion_solar.mostrar_des()
            Else
                Me.TPanel_imposibilidad_contribucion_solar.ocultar_des()
            End If

            Me.Control_DB_HE4_contribucion_piscina.Visible = False
            Me.Gb_piscina_cubierta.Height = 72
            Me.TPanel_imposibilidad_contribucion_solar.Location = New System.Drawing.Point(Me.TPanel_imposibilidad_contribucion_solar.Location.X, 280)
            lb_Piscinas_enerxia_auxiliar.Visible = False
            Gb_Piscinas_enerxia_auxiliar.Visible = False
            TransPanel105.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Both cumple-contribution events share mostrar_texto_justificacion so the panel always
    ''' follows one rule.
    ''' </summary>
    Private Sub Control_DB_HE4_Contribucion_solar1_cambia_cumple_contribucion_solar(ByVal sender As controles.Control_DB_HE4_Contribucion_solar) Handles Control_DB_HE4_Contribucion_solar1.cambia_cumple_contribucion_solar
        mostrar_texto_justificacion()

    End Sub

    Private Sub Control_DB_HE4_contribucion_piscina_cambia_cumple_contribucion_solar(ByVal sender As controles.Control_DB_HE4_contribucion_piscina) Handles Control_DB_HE4_contribucion_piscina.cambia_cumple_contribucion_solar
        mostrar_texto_justificacion()
    End Sub

    ''' <summary>
    ''' The pool warning counts only while the covered-pool option is checked. The panel is set
    ''' Visible in both branches, so mostrar_des or ocultar_des alone decides whether its contents
    ''' are shown.
    ''' </summary>
    Private Sub mostrar_texto_justificacion()
        If (Control_DB_HE4_Contribucion_solar1.advertencia_contribucion Or (Me.radio_piscina_cubierta_si.Checked And Control_DB_HE4_contribucion_piscina.advertencia_contribucion)) Then
            Me.TPanel_imposibilidad_contribucion_solar.Visible = True
            Me.TPanel_imposibilidad_contribucion_solar.mostrar_des()
        Else
            Me.TPanel_imposibilidad_contribucion_solar.Visible = True
            Me.TPanel_imposibilidad_contribucion_solar.ocultar_des()
        End If
    End Sub

End Class
