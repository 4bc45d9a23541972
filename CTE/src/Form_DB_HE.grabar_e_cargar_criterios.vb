' Saves and restores the form's hot water demand criteria and solar contribution values in two
' tables on the project connection. It also drives the show-and-hide behaviour of the form's
' panels and warnings. grabar_criterios builds one batch of delete and insert statements from the
' criteria list picked in the temperature combo and from the solar contribution controls.
' cargar_criterios reads the same tables back and sends each criterion to the 60 ºC list or to the
' other-temperature list, according to its stored reference temperature. carga_array_radios_inicio
' collects the input controls of the listed panels into the form's arrays and subscribes each
' collected radio to radio_check_panel, which finds the panel or warning named by the radio by
' searching the form recursively. The remaining handlers keep dependent panels, warnings and
' mirror fields in step with single inputs.
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Enumeraciones
Imports funciones.funciones
Imports acceso_bd.acceso_bd
Imports CN = formularios_comunes.Clases_comunes.CLS_nudos
Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "Condiciones generales"

#Region "Grabar criterios"
    ''' <summary>
    ''' Método privado para grabar los criterios de demanda
    ''' </summary>
    Private Sub grabar_criterios()
        ' The array grows to hold, in order: the criteria delete at index 0, one insert per
        ' criterion from index 1, then the contribution delete and its insert as the last two
        ' entries.
        Dim sSentencia(0) As String
        Dim is_gas As Boolean
        Dim is_elec As Boolean
        Dim d_contribucion_solar As Double
        Dim d_contribucion_solar_piscina As Double
        Dim temperatura_referencia As String
        ' Each table is created with these columns if it is missing, so the deletes and inserts
        ' below find it on a new project database.
        funciones.funciones.compruebaExisteTabla("DB_HE4_valores_criterios", oconn_P, "(Nome_criterio text(255) NULL,Unidade_medida text(50) NULL,Numero_unidades double,Litros double,Demanda double,posicion int,Temperatura_agua_fria double,Temperatura_referencia double)")
        funciones.funciones.compruebaExisteTabla("DB_HE4_valores_contribucion_solar", oconn_P, "(temperatura_referencia text(50) NULL , gasoleo bit,electricidad bit,contribucion_solar double,si_piscina bit,no_piscina bit,contribucion_solar_piscina double,texto_justificacion_no_cumplimiento text NULL)")
        ' Every save replaces the whole table: the old rows are cleared in the same batch, before
        ' the current list is inserted.
        sSentencia(0) = "delete from DB_HE4_valores_criterios"
        ' With no criteria the solar contribution row and the justification text are still written.
        ' The criteria of the list chosen: at 60 ºC, or at another temperature with their temperatures.
        Dim lista As Object = Control_DH_HE4_criterios_demanda_60_grados1
        ' lista is an Object, so Criterios is resolved by late binding on whichever of the two
        ' controls was chosen.
        If ccf_db_HE4_criterios_demanda.SelectedIndex = 1 Then lista = Control_DB_HE4_criterios_demanda_diferente60_grados1
        Dim n_criterios As Integer = 0
        If lista.Criterios IsNot Nothing Then n_criterios = lista.Criterios.Length
        ' With 3 criteria the array becomes 0 to 5: the delete at 0, inserts at 1 to 3, the
        ' contribution delete at 4 and its insert at 5. With no criteria it becomes 0 to 2.
        ReDim Preserve sSentencia(n_criterios + 2)
        Dim sCriterio As String
        Dim sMedida As String
        Dim dunidad As Double
        Dim dLitros As Double
        Dim dDemanda As Double
        Dim iposicion As Integer
        Dim d_temp_referencia As Double = 0
        Dim d_temp_agua_fria As Double = 0
        For i As Integer = 0 To n_criterios - 1
            Dim ctr As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda = lista.Criterios(i)
            sCriterio = ctr.sCriterio_demanda
            sMedida = ctr.sUnidad_medida
            dunidad = ctr.dnumero_unidades
            dLitros = ctr.dLitros
            dDemanda = ctr.dDemanda
            ' The saved position is the zero-based index in the list, so the list order is kept in
            ' the posicion column.
            iposicion = i
            ' Each row's own temperatures: 0 in the rows at 60 ºC.
            d_temp_referencia = ctr.dTemp_Referencia
            d_temp_agua_fria = ctr.dTemp_Agua_Fria

            sSentencia(i + 1) = " insert into DB_HE4_valores_criterios (Nome_criterio,Unidade_medida,Numero_unidades,Litros,Demanda,posicion,Temperatura_agua_fria,Temperatura_referencia) values ("
            ' Single quotes in the texts are doubled to keep the SQL literal intact. The numbers
            ' are formatted with CStr under the current culture and written inside quotes.
            sSentencia(i + 1) = sSentencia(i + 1) & "'" & Replace(sCriterio, "'", "''") & "','" & Replace(sMedida, "'", "''") & "','" & CStr(dunidad) & "',"
            sSentencia(i + 1) = sSentencia(i + 1) & "'" & CStr(dLitros) & "','" & CStr(dDemanda) & "'," & CStr(iposicion) & ","
            sSentencia(i + 1) = sSentencia(i + 1) & "'" & CStr(d_temp_agua_fria) & "','" & CStr(d_temp_referencia) & "')"
        Next
        ' Any value other than these two leaves both flags False, so the row then records neither
        ' source.
        Select Case Control_DB_HE4_Contribucion_solar1.fuente_energetica
            Case "general"
                is_gas = True
                is_elec = False
            Case "joule"
                is_gas = False
                is_elec = True
        End Select
        d_contribucion_solar = Control_DB_HE4_Contribucion_solar1.Contribucion_proyecto
        d_contribucion_solar_piscina = Control_DB_HE4_contribucion_piscina.Contribucion_proyecto
        temperatura_referencia = Me.ccf_db_HE4_criterios_demanda.Text
        ' UBound points at the two slots reserved by the ReDim, after the last criterion insert.
        sSentencia(UBound(sSentencia) - 1) = "delete from DB_HE4_valores_contribucion_solar"
        sSentencia(UBound(sSentencia)) = "insert into DB_HE4_valores_contribucion_solar (temperatura_referencia,gasoleo,electricidad,contribucion_solar,contribucion_solar_piscina,texto_justificacion_no_cumplimiento) values ("
        ' The Booleans are concatenated as True or False. This insert does not write si_piscina or
        ' no_piscina.
        sSentencia(UBound(sSentencia)) = sSentencia(UBound(sSentencia)) & "'" & Replace(temperatura_referencia, "'", "''") & "'," & is_gas & "," & is_elec & ",'" & d_contribucion_solar & "','" & d_contribucion_solar_piscina & "','" & Replace(Me.RichTb_justificacion_imposibilidad_contribucion_solar.Text, "'", "''") & "')"
        acceso_bd.conexion = oconn_P
        ' All statements are passed to ejecuta_multiples_actualizaciones as one array. A non-empty
        ' returned text is turned into an exception for the caller.
        error_txt = acceso_bd.ejecuta_multiples_actualizaciones(sSentencia)
        If error_txt <> "" Then
            Throw New Exception(error_txt)
        End If
    End Sub
#End Region
#Region "Cargar criterios"
    Private Sub cargar_criterios()
        ' The array starts empty with upper bound -1, so the first ReDim Preserve in the loop
        ' gives one element at index 0.
        Dim criterios_demanda(-1) As DB_HE4_criterio_demanda
        Dim sSentencia As String
        Dim oDs As DataSet
        Dim i As Integer
        Dim demandas_agrup As Boolean
        Dim piscina_cubierta As Boolean
        Dim int_contribucion_solar_general As Double
        Dim int_contribucion_solar_piscina As Double
        Dim just_no_cumplimiento As String
        Dim temperatura_referencia As String
        sSentencia = "select * from DB_HE4_valores_criterios"

        acceso_bd.conexion = oconn_P
        oDs = acceso_bd.ejecuta_consulta(sSentencia, error_txt)
        If error_txt = "" Then
            ' Rows are taken in the order the query returns them, because the select has no ORDER
            ' BY. posicion is copied, but nothing here sorts by it.
            For i = 0 To oDs.Tables(0).Rows.Count - 1
                ReDim Preserve criterios_demanda(UBound(criterios_demanda) + 1)
                With oDs.Tables(0).Rows(i)
                    ' The text columns go through FixNull; the numeric columns are assigned
                    ' straight from the row.
                    criterios_demanda(i).sCriterio_demanda = FixNull(oDs.Tables(0).Rows(i)("Nome_criterio"))
                    criterios_demanda(i).sUnidad_medida = FixNull(oDs.Tables(0).Rows(i)("Unidade_medida"))
                    criterios_demanda(i).dLitros = oDs.Tables(0).Rows(i)("Litros")
                    criterios_demanda(i).dnumero_unidades = oDs.Tables(0).Rows(i)("Numero_unidades")
                    criterios_demanda(i).dDemanda = oDs.Tables(0).Rows(i)("Demanda")
                    criterios_demanda(i).posicion = oDs.Tables(0).Rows(i)("posicion")
                    criterios_demanda(i).dTemp_Agua_Fria = oDs.Tables(0).Rows(i)("Temperatura_agua_fria")
                    criterios_demanda(i).dTemp_Referencia = oDs.Tables(0).Rows(i)("Temperatura_referencia")
                End With
                ' A non-zero reference temperature sends the criterion to the other-temperature
                ' list, and zero sends it to the 60 ºC list, matching the zero temperatures saved
                ' for 60 ºC rows. Criteria are appended to whatever each control already holds;
                ' nothing is cleared here.
                If criterios_demanda(i).dTemp_Referencia <> 0 Then Control_DB_HE4_criterios_demanda_diferente60_grados1.engadir_criterio_demanda(criterios_demanda(i)) Else Control_DH_HE4_criterios_demanda_60_grados1.engadir_criterio_demanda(criterios_demanda(i))
            Next
        End If

        sSentencia = "select * from DB_HE4_valores_contribucion_solar"

        acceso_bd.conexion = oconn_P
        oDs = acceso_bd.ejecuta_consulta(sSentencia, error_txt)
        If error_txt = "" Then
            'todo está OK
            If oDs.Tables(0).Rows.Count > 0 Then
                With oDs.Tables(0).Rows(0)
                    ' The gasoleo and electricidad columns are read into demandas_agrup and
                    ' piscina_cubierta, and these two decide the energy source below.
                    demandas_agrup = .Item("gasoleo")
                    piscina_cubierta = .Item("electricidad")
                    int_contribucion_solar_general = .Item("contribucion_solar")
                    int_contribucion_solar_piscina = .Item("contribucion_solar_piscina")
                    just_no_cumplimiento = .Item("texto_justificacion_no_cumplimiento")
                    temperatura_referencia = .Item("temperatura_referencia")

                End With
                ' True/False restores general and False/True restores joule. When both flags are
                ' equal, fuente_energetica is left as it was.
                If demandas_agrup = True And piscina_cubierta = False Then
                    Control_DB_HE4_Contribucion_solar1.fuente_energetica = "general"

                ElseIf demandas_agrup = False And piscina_cubierta = True Then
                    Control_DB_HE4_Contribucion_solar1.fuente_energetica = "joule"
                End If
                ' The combo is restored by its text, the same text grabar_criterios saved.
                Me.ccf_db_HE4_criterios_demanda.Text = temperatura_referencia
                Control_DB_HE4_Contribucion_solar1.Contribucion_proyecto = int_contribucion_solar_general
                Control_DB_HE4_contribucion_piscina.Contribucion_proyecto = int_contribucion_solar_piscina
                Me.RichTb_justificacion_imposibilidad_contribucion_solar.Text = funciones.funciones.FixNull(just_no_cumplimiento)
            End If
        End If
    End Sub
#End Region

#End Region
#Region "carga de elementos"
    ''' <summary>
    ''' Each call appends the controls of every listed panel to the arrays again and adds another
    ''' handler to every collected radio, so a second call would duplicate both.
    ''' </summary>
    Private Sub carga_array_radios_inicio()
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_1)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_2)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_3)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_4)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_5)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_6)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_7)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_8)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_9)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_10)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_11)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_12)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_13)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_14)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_15)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_16)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_17)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_18)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_19)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_20)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_21)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_22)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_23)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_24)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_25)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_26)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_27)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_28)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_29)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_30)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_31)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_32)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_33)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_34)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_35)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_36)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_37)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_38)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_39)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_40)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_41)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_42)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_43)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_44)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_45)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_46)

        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_opcion_condiciones_generales)
        obter_radios_dos_paneis(Me.Panel_he4_condicones_generales)
        obter_radios_dos_paneis(Me.Panel_he4_componentes_instalacion)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_final1)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_final2)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion4_final3)
        obter_radios_dos_paneis(Me.pnl_HE_Seccion5_1)
        obter_radios_dos_paneis(Me.Panel58)

        ' Every radio gathered above, from all panels, is subscribed to radio_check_panel.
        For i As Integer = 0 To array_radios_paneis.Length - 1
            With array_radios_paneis(i)
                AddHandler array_radios_paneis(i).cambia_check, AddressOf Me.radio_check_panel
            End With
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Shows or hides the panel named in rd.sPanel, and the warning named in rd.sAdvertencia, to
    ''' follow the radio's checked state. An empty name skips that part, and a name that is not
    ''' found does nothing.
    ''' </summary>
    Private Sub radio_check_panel(ByVal rd As controles.control_radio_flat)
        Dim panel As controles.TransPanel
        Dim advertencia As controles.control_advertencia
        If rd.sPanel <> "" Then
            If rd.Checked = True Then
                ' The form is searched from the top on every change, so the target may sit at any
                ' depth inside the container types that the search enters.
                panel = obter_panel(rd.sPanel, Me)
                If Not panel Is Nothing Then
                    panel.mostrar_des()
                End If
            Else
                panel = obter_panel(rd.sPanel, Me)
                If Not panel Is Nothing Then
                    panel.ocultar_des()
                End If
            End If
        End If
        If rd.sAdvertencia <> "" Then
            If rd.Checked = True Then

                advertencia = obter_advertencia(rd.sAdvertencia, Me)
                If Not advertencia Is Nothing Then
                    advertencia.Visible = True
                End If
            Else
                advertencia = obter_advertencia(rd.sAdvertencia, Me)
                If Not advertencia Is Nothing Then
                    advertencia.Visible = False
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Depth-first search: each control's name is tested before the search descends into it, and
    ''' the first match is returned, converted to TransPanel. Only controls whose short type name is
    ''' WinPanel, Panel, Groupb or TransPanel are entered, so anything inside other containers is
    ''' not found. Returns Nothing when there is no match.
    ''' </summary>
    Private Function obter_panel(ByVal snome As String, ByVal contenedor As Control) As controles.TransPanel
        For Each ctr As Control In contenedor.Controls
            If ctr.Name = snome Then
                Return ctr
            End If
            ' GetType.Name is the type name without its namespace, so any type with one of these
            ' names qualifies, whatever its namespace.
            Select Case ctr.GetType.Name.ToString
                Case "WinPanel", "Panel"
                    Dim panel As controles.TransPanel = obter_panel(snome, ctr)
                    If Not panel Is Nothing Then
                        Return panel
                    End If
                Case "Groupb"
                    Dim panel As controles.TransPanel = obter_panel(snome, ctr)
                    If Not panel Is Nothing Then
                        Return panel
                    End If

                Case "TransPanel"
                    Dim panel As controles.TransPanel = obter_panel(snome, ctr)
                    If Not panel Is Nothing Then
                        Return panel
                    End If
            End Select
        Next
    End Function
    ''' <summary>
    ''' Same search as obter_panel, but the match is returned as control_advertencia.
    ''' </summary>
    Private Function obter_advertencia(ByVal snome As String, ByVal contenedor As Control) As controles.control_advertencia
        For Each ctr As Control In contenedor.Controls
            If ctr.Name = snome Then
                Return ctr
            End If
            Select Case ctr.GetType.Name.ToString
                Case "WinPanel", "Panel"
                    Dim panel As controles.control_advertencia = obter_advertencia(snome, ctr)
                    If Not panel Is Nothing Then
                        Return panel
                    End If
                Case "Groupb"
                    Dim panel As controles.control_advertencia = obter_advertencia(snome, ctr)
                    If Not panel Is Nothing Then
                        Return panel
                    End If

                Case "TransPanel"
                    Dim panel As controles.control_advertencia = obter_advertencia(snome, ctr)
                    If Not panel Is Nothing Then
                        Return panel
                    End If
            End Select
        Next
    End Function
    ''' <summary>
    ''' Sorts the panel's controls into the form's arrays by exact type and appends each one.
    ''' Subclasses do not match, because the full type name is compared. Children of TransPanel and
    ''' Groupb are searched recursively; other containers, Panel included, are not. Each array must
    ''' already be allocated, since UBound is read before the array is grown.
    ''' </summary>
    Private Sub obter_radios_dos_paneis(ByVal panel As Control)
        For Each ctr_control As Object In panel.Controls
            Dim sTipe As String
            ' ToString gives the namespace-qualified name, unlike the short name that obter_panel
            ' compares.
            sTipe = ctr_control.GetType.ToString
            If sTipe = "controles.control_radio_flat" Then
                ReDim Preserve array_radios_paneis(UBound(array_radios_paneis) + 1)
                array_radios_paneis(UBound(array_radios_paneis)) = CType(ctr_control, controles.control_radio_flat)
            ElseIf sTipe = "controles.control_combo_flat" Then
                ReDim Preserve array_combos_paneis(UBound(array_combos_paneis) + 1)
                array_combos_paneis(UBound(array_combos_paneis)) = CType(ctr_control, controles.control_combo_flat)
            ElseIf sTipe = "controles.Textbox_num" Then
                ReDim Preserve array_textbox_num_paneis(UBound(array_textbox_num_paneis) + 1)
                array_textbox_num_paneis(UBound(array_textbox_num_paneis)) = CType(ctr_control, controles.Textbox_num)
            ElseIf sTipe = "System.Windows.Forms.TextBox" Then
                ReDim Preserve array_textbox_paneis(UBound(array_textbox_paneis) + 1)
                array_textbox_paneis(UBound(array_textbox_paneis)) = CType(ctr_control, System.Windows.Forms.TextBox)

            ElseIf sTipe = "System.Windows.Forms.RichTextBox" Then
                ReDim Preserve array_RichTb_paneis(UBound(array_RichTb_paneis) + 1)
                array_RichTb_paneis(UBound(array_RichTb_paneis)) = CType(ctr_control, System.Windows.Forms.RichTextBox)
            ElseIf sTipe = "System.Windows.Forms.CheckBox" Then
                ReDim Preserve array_checks_paneis(UBound(array_checks_paneis) + 1)
                array_checks_paneis(UBound(array_checks_paneis)) = CType(ctr_control, System.Windows.Forms.CheckBox)
            ElseIf sTipe = "controles.TransPanel" Then
                obter_radios_dos_paneis(CType(ctr_control, Control))
            ElseIf sTipe = "controles.Groupb" Then
                obter_radios_dos_paneis(CType(ctr_control, Control))
            End If
        Next
    End Sub
    Private Sub tb_DB_HE4_inclinacion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_DB_HE4_inclinacion.TextChanged
        ' Copies the typed inclination into the graph's field on every change; the orientation
        ' handler below does the same.
        Me.tb_DB_HE4_angulo_inclinacion_grafico.Text = sender.text
    End Sub
    Private Sub tb_DB_HE4_orientacion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_DB_HE4_orientacion.TextChanged
        Me.tb_DB_HE4_angulo_orientacion_grafico.Text = sender.text
    End Sub

    Private Sub tb_volumen_botellin_purga_aire_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_volumen_botellin_purga_aire.TextChanged
        ' Nothing changes while the text is empty or the no-deaerator radio is unchecked, so the
        ' warning keeps its last state.
        If sender.text <> "" Then
            If Me.radio_circuito_hidraulico_desaireador_no.Checked = True Then
                Dim res As Double = funciones.funciones.obten_doble(Me.tb_volumen_botellin_purga_aire.Text)
                ' Worked values: 80 shows the warning, 150 hides it, and a result of 0 hides it.
                ' Any non-zero value up to 100, negatives included, shows it.
                If res <> 0 Then
                    If res <= 100 Then
                        Me.Control_advertencia52.Visible = True
                    Else
                        Me.Control_advertencia52.Visible = False
                    End If
                Else
                    Me.Control_advertencia52.Visible = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both yes radios call the same check, so the panels are recomputed from both radios whichever
    ''' one changed.
    ''' </summary>
    Private Sub radio_sistema_llenado_riesgo_heladas_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_sistema_llenado_riesgo_heladas_si.CheckedChanged
        comprueba_sistema_llenado_automatico()
    End Sub

    Private Sub radio_sistema_llenado_pureza_agua_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_sistema_llenado_pureza_agua_si.CheckedChanged
        comprueba_sistema_llenado_automatico()
    End Sub
    Private Sub comprueba_sistema_llenado_automatico()
        ' Either yes radio is enough to show the some-option panel. Only when both are unchecked
        ' is the no-option panel shown instead.
        If Me.radio_sistema_llenado_riesgo_heladas_si.Checked = True Or Me.radio_sistema_llenado_pureza_agua_si.Checked = True Then
            Me.TransPanel_sistema_llenado_alguna_opcion.mostrar_des()
            Me.TransPanel_sistema_llenado_ninguna_opcion.ocultar_des()
        Else
            Me.TransPanel_sistema_llenado_alguna_opcion.ocultar_des()
            Me.TransPanel_sistema_llenado_ninguna_opcion.mostrar_des()
        End If
    End Sub

    Private Sub radio_sistema_llenado_deposiciones_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_sistema_llenado_deposiciones_si.CheckedChanged
        comprueba_agua_red_circuito_primario()
    End Sub

    Private Sub radio_sistema_llenado_anticongelante_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_sistema_llenado_anticongelante_si.CheckedChanged
        comprueba_agua_red_circuito_primario()
    End Sub
    Private Sub comprueba_agua_red_circuito_primario()
        ' Either yes radio shows the mains-water panel, and it is hidden only when both are
        ' unchecked. The panel is recomputed whichever radio changed.
        If Me.radio_sistema_llenado_deposiciones_si.Checked = True Or Me.radio_sistema_llenado_anticongelante_si.Checked = True Then
            Me.TransPanel_sistema_llenado_agua_red_circuito_primario.mostrar_des()
        Else
            Me.TransPanel_sistema_llenado_agua_red_circuito_primario.ocultar_des()
        End If
    End Sub

    ''' <summary>
    ''' The thresholds are strict: 20 falls in the lower branch and 20.5 in the upper one. Above 50,
    ''' hydraulic option 8 is forced to yes.
    ''' </summary>
    Private Sub tb_superficie_captadores_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_superficie_captadores.TextChanged
        If Me.tb_superficie_captadores.Text <> "" Then
            ' The parsed area is kept in the field dSuperficie_captadores. An empty text leaves
            ' both the previous value and the visibility untouched.
            Me.dSuperficie_captadores = funciones.funciones.obten_doble(sender.text)
            If dSuperficie_captadores > 20 Then
                Me.TransPanel_sistema_medida_paneles_superior_20.Visible = True
                Me.TransPanel_sistema_medida_paneles_inferior_20.Visible = False
                If dSuperficie_captadores > 50 Then
                    Me.radio_circuito_hidraulico_8_no.Visible = False
                    Me.radio_circuito_hidraulico_8_si.Visible = True
                    ' Above 50 only the yes radio is visible, and it is checked, so the no answer
                    ' cannot be kept.
                    Me.radio_circuito_hidraulico_8_si.Checked = True
                    Me.TransPanel39.Visible = True

                Else
                    ' Between 20 and 50 the no radio is shown again, but its checked state and the
                    ' yes radio's visibility are left as they were.
                    Me.radio_circuito_hidraulico_8_no.Visible = True
                    Me.TransPanel39.Visible = False

                End If

            Else
                Me.TransPanel_sistema_medida_paneles_superior_20.Visible = False
                Me.TransPanel_sistema_medida_paneles_inferior_20.Visible = True
                Me.radio_circuito_hidraulico_8_no.Visible = True
                Me.TransPanel39.Visible = False

            End If

        End If
    End Sub
End Class
