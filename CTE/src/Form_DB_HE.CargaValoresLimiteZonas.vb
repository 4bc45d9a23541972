' Loads and shows the climatic-zone limit values on the Form_DB_HE form. The zone comes either
' from a locality and altitude lookup or straight from a list, and is kept in the shared field
' sZona_climatica. The other methods read that field: calcula_transmitancia_max fills sixteen
' maximum labels from an in-code table, while CargaValoresLimiteZonas and
' obter_transmitancia_orientacion query the oconn_CAT connection and pass the results to the
' Por... methods. Each query first points acceso_bd.conexion at oconn_CAT and uses its result only
' when error_txt comes back empty. The radio handlers show or hide the TransPanel sections and
' then call coloca_paneles to lay them out again.
Imports Tipos_de_datos.Enumerados
Imports funciones.funciones

Partial Public Class Form_DB_HE

    Inherits formulario_resx.form_resx


#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Designer-declared controls. The eight lb_ficha2_max_baixa labels receive the low-load values
    ''' written by calcula_transmitancia_max, and the 5elem controls are read by
    ''' obter_transmitancia_orientacion for their PorcentaxeOcos.
    ''' </summary>
    Friend WithEvents TPanel_Caracteristicas3_AltaCarga As controles.TransPanel
    Friend WithEvents lb_ficha2_max_baixa1 As System.Windows.Forms.Label
    Friend WithEvents lb_ficha2_max_baixa2 As System.Windows.Forms.Label
    Friend WithEvents lb_ficha2_max_baixa3 As System.Windows.Forms.Label
    Friend WithEvents lb_ficha2_max_baixa4 As System.Windows.Forms.Label
    Friend WithEvents lb_ficha2_max_baixa5 As System.Windows.Forms.Label
    Friend WithEvents lb_ficha2_max_baixa6 As System.Windows.Forms.Label
    Friend WithEvents lb_ficha2_max_baixa7 As System.Windows.Forms.Label
    Friend WithEvents lb_ficha2_max_baixa8 As System.Windows.Forms.Label
    Friend WithEvents Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4 As controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem
    Friend WithEvents Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3 As controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem
    Friend WithEvents TPanel_Caracteristicas5_AltaCarga As controles.TransPanel
    Friend WithEvents Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5 As controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem
    Friend WithEvents TPanel_Caracteristicas6 As controles.TransPanel

#End Region

    ''' <summary>
    ''' Resets the window-percentage inputs: selects the first entry of all twelve percentage
    ''' combos, copies one combo's text into every envelope control and collapses all twelve
    ''' characteristic panels.
    ''' </summary>
    Private Sub inicializa_ccf_porcentaxesOcos()
        Me.ccf_PorcentaxeOcos_alta_N.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_alta_E.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_alta_O.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_alta_S.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_alta_SE.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_alta_SO.SelectedIndex = 0

        Me.ccf_PorcentaxeOcos_baixa_N.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_baixa_E.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_baixa_O.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_baixa_S.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_baixa_SE.SelectedIndex = 0
        Me.ccf_PorcentaxeOcos_baixa_SO.SelectedIndex = 0

        ' Only the high-load north combo's text is read, and it goes to all twelve controls, high
        ' and low load alike, so each control starts with that combo's first entry.
        Dim sValor As String = Me.ccf_PorcentaxeOcos_alta_N.Text
        Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.PorcentaxeOcos = sValor

        Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.PorcentaxeOcos = sValor
        Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.PorcentaxeOcos = sValor

        ' All twelve characteristic panels, the high-load ones and the plain ones, start
        ' collapsed.
        Me.TPanel_Caracteristicas1_AltaCarga.ocultar_des()
        Me.TPanel_Caracteristicas2_AltaCarga.ocultar_des()
        Me.TPanel_Caracteristicas3_AltaCarga.ocultar_des()
        Me.TPanel_Caracteristicas4_AltaCarga.ocultar_des()
        Me.TPanel_Caracteristicas5_AltaCarga.ocultar_des()
        Me.TPanel_Caracteristicas6_AltaCarga.ocultar_des()

        Me.TPanel_Caracteristicas1.ocultar_des()
        Me.TPanel_Caracteristicas2.ocultar_des()
        Me.TPanel_Caracteristicas3.ocultar_des()
        Me.TPanel_Caracteristicas4.ocultar_des()
        Me.TPanel_Caracteristicas5.ocultar_des()
        Me.TPanel_Caracteristicas6.ocultar_des()
    End Sub


    ''' <summary>
    ''' Fills the high- and low-load maximum labels from a fixed string table, choosing the row by
    ''' the first letter of sZona_climatica. Nothing changes while the zone is empty.
    ''' </summary>
    Private Sub calcula_transmitancia_max()
        Dim sTransmitanciaMax(,) As String
        Dim iFila As Integer
        If sZona_climatica <> "" Then
            ' ReDim (4, 4) gives indexes 0 to 4 in each dimension, so the table has five rows and
            ' five columns. The values are text with a comma decimal separator and are copied to
            ' the labels without conversion.
            ReDim sTransmitanciaMax(4, 4)
            sTransmitanciaMax(0, 0) = "1,22"
            sTransmitanciaMax(0, 1) = "0,69"
            sTransmitanciaMax(0, 2) = "0,65"
            sTransmitanciaMax(0, 3) = "5,70"
            sTransmitanciaMax(0, 4) = "1,22"

            sTransmitanciaMax(1, 0) = "1,07"
            sTransmitanciaMax(1, 1) = "0,68"
            sTransmitanciaMax(1, 2) = "0,59"
            sTransmitanciaMax(1, 3) = "5,70"
            sTransmitanciaMax(1, 4) = "1,07"

            sTransmitanciaMax(2, 0) = "0,95"
            sTransmitanciaMax(2, 1) = "0,65"
            sTransmitanciaMax(2, 2) = "0,53"
            sTransmitanciaMax(2, 3) = "4,40"
            sTransmitanciaMax(2, 4) = "1,00"

            sTransmitanciaMax(3, 0) = "0,86"
            sTransmitanciaMax(3, 1) = "0,64"
            sTransmitanciaMax(3, 2) = "0,49"
            sTransmitanciaMax(3, 3) = "3,50"
            sTransmitanciaMax(3, 4) = "1,00"

            sTransmitanciaMax(4, 0) = "0,74"
            sTransmitanciaMax(4, 1) = "0,62"
            sTransmitanciaMax(4, 2) = "0,46"
            sTransmitanciaMax(4, 3) = "3,10"
            sTransmitanciaMax(4, 4) = "1,00"

            ' Only the first character counts, and it is upper-cased, so a zone such as "c2"
            ' selects row 2. A first letter other than A to E matches no case, so iFila keeps its
            ' default 0 and row A's values are shown.
            Select Case UCase(sZona_climatica(0))
                Case "A"c
                    iFila = 0
                Case "B"c
                    iFila = 1
                Case "C"c
                    iFila = 2
                Case "D"c
                    iFila = 3
                Case "E"c
                    iFila = 4
            End Select

            ' Both load types use the same column mapping: labels 1 to 3 share column 0, label 4
            ' takes column 1, label 5 column 2, labels 6 and 7 share column 3, and label 8 takes
            ' column 4. For a zone starting with D, label 6 shows "3,50".
            lb_ficha2_max_alta1.Text = sTransmitanciaMax(iFila, 0)
            lb_ficha2_max_alta2.Text = sTransmitanciaMax(iFila, 0)
            lb_ficha2_max_alta3.Text = sTransmitanciaMax(iFila, 0)
            lb_ficha2_max_alta4.Text = sTransmitanciaMax(iFila, 1)
            lb_ficha2_max_alta5.Text = sTransmitanciaMax(iFila, 2)
            lb_ficha2_max_alta6.Text = sTransmitanciaMax(iFila, 3)
            lb_ficha2_max_alta7.Text = sTransmitanciaMax(iFila, 3)
            lb_ficha2_max_alta8.Text = sTransmitanciaMax(iFila, 4)

            lb_ficha2_max_baixa1.Text = sTransmitanciaMax(iFila, 0)
            lb_ficha2_max_baixa2.Text = sTransmitanciaMax(iFila, 0)
            lb_ficha2_max_baixa3.Text = sTransmitanciaMax(iFila, 0)
            lb_ficha2_max_baixa4.Text = sTransmitanciaMax(iFila, 1)
            lb_ficha2_max_baixa5.Text = sTransmitanciaMax(iFila, 2)
            lb_ficha2_max_baixa6.Text = sTransmitanciaMax(iFila, 3)
            lb_ficha2_max_baixa7.Text = sTransmitanciaMax(iFila, 3)
            lb_ficha2_max_baixa8.Text = sTransmitanciaMax(iFila, 4)
        End If

    End Sub

    ''' <summary>
    ''' Reads the limit row for the current zone and passes its four values to the Por... methods.
    ''' When the query reports an error or returns no row, nothing is updated and the earlier values
    ''' stay.
    ''' </summary>
    Private Sub CargaValoresLimiteZonas()


        acceso_bd.conexion = oconn_CAT


        Dim sSQL As String
        ' Single quotes in the zone are doubled so that they stay inside the SQL string literal.
        sSQL = "SELECT * FROM(DB_HE_Valores_limite_zona_climatica) where zona_climatica='" & Replace(sZona_climatica, "'", "''") & "'"
        Dim ds As DataSet = acceso_bd.ejecuta_consulta(sSQL, error_txt)
        'Transmitancia maxima muros 

        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                ' Only the first matching row is used. Each column goes through FixNull and
                ' obten_doble before reaching its Por... method, in the order walls, floors,
                ' roofs, skylights.
                PorTransmitanciaLimiteMuros(obten_doble(FixNull(ds.Tables(0).Rows(0).Item("transmitancia_muros"))))
                PorTransmitanciaLimiteChan(obten_doble(FixNull(ds.Tables(0).Rows(0).Item("transmitancia_suelos"))))
                PorTransmitanciaLimiteCuberta(obten_doble(FixNull(ds.Tables(0).Rows(0).Item("transmitancia_cubiertas"))))
                PorFactorSolarLimiteLucernario(obten_doble(FixNull(ds.Tables(0).Rows(0).Item("factor_solar_lucernarios"))))
            End If
        End If

    End Sub

    'aceptacion de campos opcionales, si se selecciona si se activan el resto de 
    'campos opcionales
    Private Sub radio_aplicacion_limitacion_demanda_energetica_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_aplicacion_limitacion_demanda_energetica_si.CheckedChanged


        ' sender.checked is resolved at run time by late binding on Object. When the option is on,
        ' the zone panel is shown and each sub-panel follows its own radio button, so turning the
        ' option back on restores the earlier choice. When it is off, all three panels are hidden.
        If (sender.checked) Then

            Me.TPanel_Determinacion_zona_climatica.mostrar_des()
            If Me.radio_zona_climatica_valores_tabulados.Checked Then
                Me.TPanel_Determinacion_zona_climatica_valores_tabulados.mostrar_des()
            Else
                Me.TPanel_Determinacion_zona_climatica_valores_tabulados.ocultar_des()
            End If

            If Me.radio_zona_climatica_registros_climaticos.Checked Then
                Me.TPanel_Determinacion_zona_climatica_registros_climaticos.mostrar_des()
            Else
                Me.TPanel_Determinacion_zona_climatica_registros_climaticos.ocultar_des()
            End If
        Else
            Me.TPanel_Determinacion_zona_climatica.ocultar_des()
            Me.TPanel_Determinacion_zona_climatica_valores_tabulados.ocultar_des()
            Me.TPanel_Determinacion_zona_climatica_registros_climaticos.ocultar_des()
        End If
        ' coloca_paneles runs in both branches after visibility is settled, so the layout works
        ' from the final shown or hidden state.
        coloca_paneles()


    End Sub

    ''' <summary>
    ''' Choosing the tabulated option also calls obter_zona_climatica_valores_tabulados, so the zone
    ''' is worked out again each time. Unchecking only hides the panel and leaves sZona_climatica as
    ''' it was.
    ''' </summary>
    Private Sub radio_zona_climatica_valores_tabulados_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_zona_climatica_valores_tabulados.CheckedChanged

        If (sender.checked) Then
            Me.TPanel_Determinacion_zona_climatica_valores_tabulados.mostrar_des()

            obter_zona_climatica_valores_tabulados()
        Else
            Me.TPanel_Determinacion_zona_climatica_valores_tabulados.ocultar_des()

        End If

    End Sub

    Private Sub radio_zona_climatica_registros_climaticos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_zona_climatica_registros_climaticos.CheckedChanged

        ' Choosing the climate-records option copies the current sZona_climatica into the combo's
        ' text, so the combo starts with the zone already in use, however that zone was obtained.
        If (sender.checked) Then
            Me.TPanel_Determinacion_zona_climatica_registros_climaticos.mostrar_des()
            Me.ccf_zona_climatica_registros_climaticos.Text = sZona_climatica
        Else
            Me.TPanel_Determinacion_zona_climatica_registros_climaticos.ocultar_des()
        End If

    End Sub

    Private Sub ccf_zona_climatica_valores_tabulados_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_zona_climatica_valores_tabulados.SelectedIndexChanged

        Dim ds As DataSet
        ' SelectedIndex is the altitude step that picks the zone column. A value of -1 means
        ' nothing is selected, and the handler then does nothing.
        Dim desnivel As Integer = Me.ccf_zona_climatica_valores_tabulados.SelectedIndex
        If desnivel > -1 Then

            acceso_bd.conexion = oconn_CAT

            Dim sSQL As String
            ' The locality table is joined to Provincias on the province code and filtered by the
            ' province name in provincia. The municipio value is displayed but is not part of the
            ' filter, and only the first returned row is read.
            sSQL = " SELECT DB_HE_Tabla_zona_climatica_localidad.*, Provincias.Provincia " & _
                    "FROM DB_HE_Tabla_zona_climatica_localidad INNER JOIN Provincias " & _
                    "ON DB_HE_Tabla_zona_climatica_localidad.id_Provincia = Provincias.CodigoProvincia"
            sSQL += " where (((Provincias.Provincia)='" & Replace(provincia, "'", "''") & "'))"

            ds = acceso_bd.ejecuta_consulta(sSQL, error_txt)
            If error_txt = "" Then
                If ds.Tables(0).Rows.Count > 0 Then

                    With Me.lb_localidad_valor_valores_tabulados
                        .Text = municipio
                    End With

                    With Me.lb_provincia_valor_valores_tabulados
                        .Text = provincia
                    End With

                    With Me.lb_altura_referencia_valor_valores_tabulados
                        ' The altitude is displayed as the field text followed by " m".
                        .Text = FixNull(ds.Tables(0).Rows(0).Item("Altura_referencia")) & " m"
                    End With

                    With ds.Tables(0).Rows(0)
                        ' Index 0 selects Zona_capital and indexes 1 to 5 select Desnivel_1 to
                        ' Desnivel_5, so index 3 shows Desnivel_3. An index above 5 matches no
                        ' case and leaves the label unchanged.
                        Select Case desnivel
                            Case 0
                                Me.lb_valor_zona_climatica_valores_tabulados.Text = FixNull(.Item("Zona_capital"))
                            Case 1
                                Me.lb_valor_zona_climatica_valores_tabulados.Text = FixNull(.Item("Desnivel_1"))

                            Case 2
                                Me.lb_valor_zona_climatica_valores_tabulados.Text = FixNull(.Item("Desnivel_2"))

                            Case 3
                                Me.lb_valor_zona_climatica_valores_tabulados.Text = FixNull(.Item("Desnivel_3"))

                            Case 4
                                Me.lb_valor_zona_climatica_valores_tabulados.Text = FixNull(.Item("Desnivel_4"))

                            Case 5
                                Me.lb_valor_zona_climatica_valores_tabulados.Text = FixNull(.Item("Desnivel_5"))
                        End Select
                    End With

                    ' The zone is read back from the label, so sZona_climatica ends up equal to
                    ' whatever the label shows after the Select, including an earlier value when
                    ' no case matched.
                    sZona_climatica = lb_valor_zona_climatica_valores_tabulados.Text
                End If
            End If
        End If
    End Sub

    Private Sub ccf_zona_climatica_registros_climaticos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_zona_climatica_registros_climaticos.SelectedIndexChanged
        ' Empty text is ignored, so clearing the combo does not blank sZona_climatica.
        If Me.ccf_zona_climatica_registros_climaticos.Text <> "" Then
            sZona_climatica = Me.ccf_zona_climatica_registros_climaticos.Text
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the window limits for all six orientations, first under high load and then under
    ''' low load, for twelve lookups in all. Each call may run its own database query.
    ''' </summary>
    Private Sub obter_transmitancia_ocos()
        obter_transmitancia_orientacion("N", Tipo_carga_Termica.Alta)
        obter_transmitancia_orientacion("S", Tipo_carga_Termica.Alta)
        obter_transmitancia_orientacion("E", Tipo_carga_Termica.Alta)
        obter_transmitancia_orientacion("O", Tipo_carga_Termica.Alta)
        obter_transmitancia_orientacion("SE", Tipo_carga_Termica.Alta)
        obter_transmitancia_orientacion("SO", Tipo_carga_Termica.Alta)

        obter_transmitancia_orientacion("N", Tipo_carga_Termica.Baja)
        obter_transmitancia_orientacion("S", Tipo_carga_Termica.Baja)
        obter_transmitancia_orientacion("E", Tipo_carga_Termica.Baja)
        obter_transmitancia_orientacion("O", Tipo_carga_Termica.Baja)
        obter_transmitancia_orientacion("SE", Tipo_carga_Termica.Baja)
        obter_transmitancia_orientacion("SO", Tipo_carga_Termica.Baja)
    End Sub

    ''' <summary>
    ''' Maps an orientation and load type to the envelope control that holds its window percentage.
    ''' It then turns that percentage range into its upper bound and reads the matching limit for
    ''' the current zone. The result reaches PorTransmitanciaOcos only when a value is found.
    ''' </summary>
    Private Function obter_transmitancia_orientacion(ByVal sOrientacion As String, ByVal cargaTermica As Tipo_carga_Termica) As String
        Dim sZona As String
        Dim sValorAdmisible As String = ""
        Dim ds As DataSet
        Dim sSQL As String

        ' Nothing is looked up unless both the zone and the orientation are non-empty.
        If Me.sZona_climatica <> "" And sOrientacion <> "" Then
            acceso_bd.conexion = oconn_CAT
            Dim iPorcentaxeOco As Integer = 0
            Dim sFilaOrientacion As String = ""
            Dim sPorcentaxe As String = ""
            ' sFilaOrientacion is the name of the column read from the result row. E and O share
            ' "E/O" and SE and SO share "SE/SO", while each orientation still reads its own
            ' control. An orientation outside these six cases leaves sPorcentaxe empty.
            Select Case sOrientacion
                Case "N"
                    sFilaOrientacion = "N"
                    If cargaTermica = Tipo_carga_Termica.Baja Then
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.PorcentaxeOcos
                    Else
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.PorcentaxeOcos
                    End If
                Case "E"
                    sFilaOrientacion = "E/O"
                    If cargaTermica = Tipo_carga_Termica.Baja Then
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.PorcentaxeOcos
                    Else
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.PorcentaxeOcos
                    End If
                Case "O"
                    sFilaOrientacion = "E/O"
                    If cargaTermica = Tipo_carga_Termica.Baja Then
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.PorcentaxeOcos
                    Else
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.PorcentaxeOcos
                    End If
                Case "S"
                    sFilaOrientacion = "S"
                    If cargaTermica = Tipo_carga_Termica.Baja Then
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.PorcentaxeOcos
                    Else
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.PorcentaxeOcos
                    End If
                Case "SE"
                    sFilaOrientacion = "SE/SO"
                    If cargaTermica = Tipo_carga_Termica.Baja Then
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.PorcentaxeOcos
                    Else
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.PorcentaxeOcos
                    End If
                Case "SO"
                    sFilaOrientacion = "SE/SO"
                    If cargaTermica = Tipo_carga_Termica.Baja Then
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.PorcentaxeOcos
                    Else
                        sPorcentaxe = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.PorcentaxeOcos
                    End If
            End Select
            ' The range text must match exactly, including the double space before the upper
            ' figure. Each range maps to its upper bound, so "de 20% a  30%" gives 30. Any other
            ' text leaves iPorcentaxeOco at 0.
            Select Case sPorcentaxe
                Case "de 0% a  10%"
                    iPorcentaxeOco = 10
                Case "de 10% a  20%"
                    iPorcentaxeOco = 20
                Case "de 20% a  30%"
                    iPorcentaxeOco = 30
                Case "de 30% a  40%"
                    iPorcentaxeOco = 40
                Case "de 40% a  50%"
                    iPorcentaxeOco = 50
                Case "de 50% a  60%"
                    iPorcentaxeOco = 60
            End Select

            ' A zero percentage skips the query, which leaves sValorAdmisible empty, so nothing is
            ' passed on.
            If iPorcentaxeOco > 0 Then


                ' With percentage 30 the filter becomes porcentaje_huecos=30. The admissible value
                ' is then the first row's column named by sFilaOrientacion; for orientation S,
                ' that is column "S".
                sSQL = "SELECT * FROM(DB_HE_valores_transmitancia_huecos) where zona_climatica='" & Replace(Me.sZona_climatica, "'", "''") & "' and porcentaje_huecos=" & iPorcentaxeOco
                ds = acceso_bd.ejecuta_consulta(sSQL, error_txt)
                If error_txt = "" Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        sValorAdmisible = FixNull(ds.Tables(0).Rows(0).Item(sFilaOrientacion))
                    End If
                End If
            End If
        End If

        If sValorAdmisible <> "" Then
            Dim sTransmitanciaMax() As String
            ' ObtenerValoresPosibles turns the stored text into a string array. That array is
            ' passed, together with the orientation and the load type, to PorTransmitanciaOcos.
            sTransmitanciaMax = Me.ObtenerValoresPosibles(sValorAdmisible)
            PorTransmitanciaOcos(sTransmitanciaMax, sOrientacion, cargaTermica)
        End If

        Return sZona
    End Function


End Class
