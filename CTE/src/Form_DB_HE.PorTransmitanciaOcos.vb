' Fills the form's limit-value labels for Ocos and switches the visible characteristics panels
' when a paramento is picked. PorTransmitanciaOcos takes one or two numeric strings for an
' orientation and a Tipo_carga_Termica. It stores them as a pair in the shared ValoresUlimite and
' shows one of them, chosen by the average in the matching lb_Umedia_muros label, so that label
' must already hold its value for the choice to reflect it. PorValoresParamentoNoPanel keeps the
' shared ParamentoActual in step: it clears the old selection's graphic and panels before
' overwriting it, then reloads the panel. The radio handler only shows or hides the
' simplified-check conditions panel.
Imports Tipos_de_datos.Propiedades_Elementos_a_calcular
Imports acceso_datos.Funciones.gestion_nudos
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Enumerados
Imports Acceso_datos.Funciones.gest_bd
Imports Tipos_de_datos.Propiedades_Bases_de_datos.campos_bases_datos
Imports Tipos_de_datos.Variables_globales
Imports Tipos_de_datos.Configuracion_21286

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region " Métodos para la visualización de la caracterización de los peches "
    ''' <summary>
    ''' Stores the pair of limit values for one orientation and thermal load and shows the
    ''' applicable one in the lb_Ulimite_Ocos label for that combination. Six orientation codes are
    ''' handled: N, E, O, S, SE and SO. Any other code, or a cargaTermica other than Alta or Baja,
    ''' leaves both ValoresUlimite and the labels untouched. Each of the twelve branches follows the
    ''' same three steps (store first, store second or copy first, pick one for the label), so a
    ''' change to the rule must be repeated in all of them.
    ''' </summary>
    Private Sub PorTransmitanciaOcos( _
            ByVal valores() As String, _
            ByVal orientacion As String, _
            ByVal cargaTermica As Tipo_carga_Termica)

        ' A Nothing or empty array returns without touching anything, so previously stored values
        ' and label texts stay as they were. Index 0 is read unconditionally in every branch
        ' below, which is why this length check must stay ahead of it.
        If ((Not valores Is Nothing) AndAlso (valores.Length > 0)) Then
            ' Codes are matched as whole strings, so a code such as "NE" or "NO", or one with
            ' surrounding spaces, falls through every case and has no effect.
            Select Case orientacion
                Case "N"
                    Select Case cargaTermica
                        Case Tipo_carga_Termica.Alta
                            ' CDbl converts using the current culture's number format and raises
                            ' InvalidCastException on text it cannot parse, so valores must hold
                            ' numbers written the way the running culture expects.
                            ValoresUlimite.Ulimite_huecosN_alta1 = CDbl(valores(0))
                            ''-- Si tiene dos valores en el vector de peche
                            If valores.Length > 1 Then
                                ' Only the first two elements are ever read; any further elements
                                ' in valores are ignored.
                                ValoresUlimite.Ulimite_huecosN_alta2 = CDbl(valores(1))
                            Else
                                ' With a single value both slots get the same number, so the label
                                ' shows that value whichever way the comparison below goes; for
                                ' example {"3"} stores 3 in alta1 and alta2 and the label reads 3.
                                ValoresUlimite.Ulimite_huecosN_alta2 = CDbl(valores(0))
                            End If

                            ''-- Peche rexionado
                            If lb_Umedia_murosN_alta_carga.Text <> "" Then
                                ' Worked example: valores {"3","4"} stores 3 and 4. If
                                ' lb_Umedia_murosN_alta_carga reads a value below
                                ' Valor_Umedia_inferior the label shows 4, otherwise 3. The test
                                ' is strictly less than, so a wall value equal to
                                ' Valor_Umedia_inferior selects the first value.
                                If funciones.funciones.obten_doble(lb_Umedia_murosN_alta_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    ' The Double is assigned to a String property, so it is
                                    ' converted implicitly and appears in the current culture's
                                    ' format, not necessarily as the text originally passed in
                                    ' valores.
                                    lb_Ulimite_OcosN_alta_carga.Text = ValoresUlimite.Ulimite_huecosN_alta2
                                Else
                                    lb_Ulimite_OcosN_alta_carga.Text = ValoresUlimite.Ulimite_huecosN_alta1
                                End If
                            Else
                                ' An empty wall-average label leaves nothing to compare, so the
                                ' first value is shown; the second is still kept in ValoresUlimite
                                ' for later use.
                                lb_Ulimite_OcosN_alta_carga.Text = ValoresUlimite.Ulimite_huecosN_alta1
                            End If

                        ' Baja uses the same rule as Alta but its own baixa fields and baja
                        ' labels, so the two loads for an orientation are stored independently and
                        ' one call never alters the other.
                        Case Tipo_carga_Termica.Baja
                            ValoresUlimite.Ulimite_huecosN_baixa1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosN_baixa2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosN_baixa2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosN_baja_carga.Text <> "" Then
                                ' Valor_Umedia_inferior is the one threshold shared by every
                                ' orientation and load; changing it shifts all twelve comparisons
                                ' at once.
                                If funciones.funciones.obten_doble(lb_Umedia_murosN_baja_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosN_baja_carga.Text = ValoresUlimite.Ulimite_huecosN_baixa2
                                Else
                                    lb_Ulimite_OcosN_baja_carga.Text = ValoresUlimite.Ulimite_huecosN_baixa1
                                End If
                            Else
                                lb_Ulimite_OcosN_baja_carga.Text = ValoresUlimite.Ulimite_huecosN_baixa1
                            End If
                    End Select

                ' Each orientation reads only its own wall-average label, so the E limit depends
                ' on lb_Umedia_murosE_* alone and is never affected by the N labels.
                Case "E"
                    Select Case cargaTermica
                        Case Tipo_carga_Termica.Alta
                            ValoresUlimite.Ulimite_huecosE_alta1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosE_alta2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosE_alta2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosE_alta_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosE_alta_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosE_alta_carga.Text = ValoresUlimite.Ulimite_huecosE_alta2
                                Else
                                    lb_Ulimite_OcosE_alta_carga.Text = ValoresUlimite.Ulimite_huecosE_alta1
                                End If
                            Else
                                lb_Ulimite_OcosE_alta_carga.Text = ValoresUlimite.Ulimite_huecosE_alta1
                            End If

                        ' As in every branch, both baixa fields are rewritten on each call, so a
                        ' one-element call replaces a second value stored by an earlier
                        ' two-element call.
                        Case Tipo_carga_Termica.Baja
                            ValoresUlimite.Ulimite_huecosE_baixa1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosE_baixa2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosE_baixa2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosE_baja_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosE_baja_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosE_baja_carga.Text = ValoresUlimite.Ulimite_huecosE_baixa2
                                Else
                                    lb_Ulimite_OcosE_baja_carga.Text = ValoresUlimite.Ulimite_huecosE_baixa1
                                End If
                            Else
                                lb_Ulimite_OcosE_baja_carga.Text = ValoresUlimite.Ulimite_huecosE_baixa1
                            End If
                    End Select

                ' O follows the same pattern; its fields and labels carry the O infix, so a
                ' mismatched name when editing would silently update another orientation.
                Case "O"
                    Select Case cargaTermica
                        Case Tipo_carga_Termica.Alta
                            ValoresUlimite.Ulimite_huecosO_alta1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosO_alta2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosO_alta2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosO_alta_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosO_alta_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosO_alta_carga.Text = ValoresUlimite.Ulimite_huecosO_alta2
                                Else
                                    lb_Ulimite_OcosO_alta_carga.Text = ValoresUlimite.Ulimite_huecosO_alta1
                                End If
                            Else
                                lb_Ulimite_OcosO_alta_carga.Text = ValoresUlimite.Ulimite_huecosO_alta1
                            End If

                        ' The label choice is made at the moment of this call; if
                        ' lb_Umedia_murosO_baja_carga changes later, the shown limit is not
                        ' recomputed until this method runs again.
                        Case Tipo_carga_Termica.Baja
                            ValoresUlimite.Ulimite_huecosO_baixa1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosO_baixa2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosO_baixa2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosO_baja_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosO_baja_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosO_baja_carga.Text = ValoresUlimite.Ulimite_huecosO_baixa2
                                Else
                                    lb_Ulimite_OcosO_baja_carga.Text = ValoresUlimite.Ulimite_huecosO_baixa1
                                End If
                            Else
                                lb_Ulimite_OcosO_baja_carga.Text = ValoresUlimite.Ulimite_huecosO_baixa1
                            End If
                    End Select

                ' S branch; same store-then-choose sequence with the S fields and labels.
                Case "S"
                    Select Case cargaTermica
                        Case Tipo_carga_Termica.Alta
                            ValoresUlimite.Ulimite_huecosS_alta1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosS_alta2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosS_alta2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosS_alta_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosS_alta_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosS_alta_carga.Text = ValoresUlimite.Ulimite_huecosS_alta2
                                Else
                                    lb_Ulimite_OcosS_alta_carga.Text = ValoresUlimite.Ulimite_huecosS_alta1
                                End If
                            Else
                                lb_Ulimite_OcosS_alta_carga.Text = ValoresUlimite.Ulimite_huecosS_alta1
                            End If

                        ' Storing into ValoresUlimite happens before the label is read, so the
                        ' pair is kept even if the label text is empty or the comparison path is
                        ' not reached.
                        Case Tipo_carga_Termica.Baja
                            ValoresUlimite.Ulimite_huecosS_baixa1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosS_baixa2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosS_baixa2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosS_baja_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosS_baja_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosS_baja_carga.Text = ValoresUlimite.Ulimite_huecosS_baixa2
                                Else
                                    lb_Ulimite_OcosS_baja_carga.Text = ValoresUlimite.Ulimite_huecosS_baixa1
                                End If
                            Else
                                lb_Ulimite_OcosS_baja_carga.Text = ValoresUlimite.Ulimite_huecosS_baixa1
                            End If
                    End Select

                ' The two-letter codes are separate cases with their own fields, so SE does not
                ' reuse or combine the S and E values.
                Case "SE"
                    Select Case cargaTermica
                        Case Tipo_carga_Termica.Alta
                            ValoresUlimite.Ulimite_huecosSE_alta1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosSE_alta2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosSE_alta2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosSE_alta_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosSE_alta_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosSE_alta_carga.Text = ValoresUlimite.Ulimite_huecosSE_alta2
                                Else
                                    lb_Ulimite_OcosSE_alta_carga.Text = ValoresUlimite.Ulimite_huecosSE_alta1
                                End If
                            Else
                                lb_Ulimite_OcosSE_alta_carga.Text = ValoresUlimite.Ulimite_huecosSE_alta1
                            End If

                        ' Same rule for SE at low load, reading lb_Umedia_murosSE_baja_carga.
                        Case Tipo_carga_Termica.Baja
                            ValoresUlimite.Ulimite_huecosSE_baixa1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosSE_baixa2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosSE_baixa2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosSE_baja_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosSE_baja_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosSE_baja_carga.Text = ValoresUlimite.Ulimite_huecosSE_baixa2
                                Else
                                    lb_Ulimite_OcosSE_baja_carga.Text = ValoresUlimite.Ulimite_huecosSE_baixa1
                                End If
                            Else
                                lb_Ulimite_OcosSE_baja_carga.Text = ValoresUlimite.Ulimite_huecosSE_baixa1
                            End If
                    End Select

                ' Last handled code; supporting another orientation needs new fields in
                ' ValoresUlimite, new labels and a new case here.
                Case "SO"
                    Select Case cargaTermica
                        Case Tipo_carga_Termica.Alta
                            ValoresUlimite.Ulimite_huecosSO_alta1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosSO_alta2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosSO_alta2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosSO_alta_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosSO_alta_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosSO_alta_carga.Text = ValoresUlimite.Ulimite_huecosSO_alta2
                                Else
                                    lb_Ulimite_OcosSO_alta_carga.Text = ValoresUlimite.Ulimite_huecosSO_alta1
                                End If
                            Else
                                lb_Ulimite_OcosSO_alta_carga.Text = ValoresUlimite.Ulimite_huecosSO_alta1
                            End If

                        ' SO at low load, the twelfth and final combination.
                        Case Tipo_carga_Termica.Baja
                            ValoresUlimite.Ulimite_huecosSO_baixa1 = CDbl(valores(0))
                            If valores.Length > 1 Then
                                ValoresUlimite.Ulimite_huecosSO_baixa2 = CDbl(valores(1))
                            Else
                                ValoresUlimite.Ulimite_huecosSO_baixa2 = CDbl(valores(0))
                            End If
                            ''-- Peche rexionado
                            If lb_Umedia_murosSO_baja_carga.Text <> "" Then
                                If funciones.funciones.obten_doble(lb_Umedia_murosSO_baja_carga.Text) < ValoresUlimite.Valor_Umedia_inferior Then
                                    lb_Ulimite_OcosSO_baja_carga.Text = ValoresUlimite.Ulimite_huecosSO_baixa2
                                Else
                                    lb_Ulimite_OcosSO_baja_carga.Text = ValoresUlimite.Ulimite_huecosSO_baixa1
                                End If
                            Else
                                lb_Ulimite_OcosSO_baja_carga.Text = ValoresUlimite.Ulimite_huecosSO_baixa1
                            End If
                    End Select
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Handles only the simplified-check radio button, showing the conditions panel when it becomes
    ''' checked and hiding it when it becomes unchecked.
    ''' </summary>
    Private Sub radio_comprobacion_simplificada_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_comprobacion_simplificada.CheckedChanged

        ' sender is typed Object, so Checked is resolved by late binding at run time and works
        ' because the sender is the radio button that raised the event.
        If sender.checked Then
            Tpnl_condiciones_aplicabilidad_simplificada.mostrar_des()
        Else
            Tpnl_condiciones_aplicabilidad_simplificada.ocultar_des()
        End If

    End Sub
#End Region

#Region " Cargar valores de los paramentos no panel "

    ''' <summary>
    ''' Makes the paramento at indice in group nombre the current selection and fills the
    ''' characteristics panel numbered numeroPanelCaracteristicas from arrayParamentos. The
    ''' deselection steps rely on the previous selection still being in ParamentoActual when the
    ''' call starts.
    ''' </summary>
    Private Sub PorValoresParamentoNoPanel(ByVal arrayParamentos As paramentos_peches, ByVal nombre As Tipo_Paramento_Peche, ByVal indice As Integer, ByVal numeroPanelCaracteristicas As Integer)

        ' Deselection runs only when the group or the index changes; choosing the already selected
        ' item skips it but still reloads the panel below. Or evaluates both comparisons, which
        ' have no side effects.
        If (ParamentoActual.sNombreGrupoParamentos <> nombre) Or (ParamentoActual.iParamentoSeleccionado <> indice) Then

            ''-- Deseleccionamos los gráficos anteriormente seleccionados
            Dim cc_control As Object = Nothing

            ' The switch is on the previous group, not the new one, so the graphic and panel
            ' cleared here belong to the old selection.
            Select Case ParamentoActual.sNombreGrupoParamentos

                ' The first four groups share TPanel_Caracteristicas1; the following blocks map to
                ' panels 2, 3, 4, 5 and 6 in order, each group to exactly one graphic control.
                Case Tipo_Paramento_Peche.Fachada
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1
                    TPanel_Caracteristicas1.ocultar_des()
                Case Tipo_Paramento_Peche.Peche_hoiza
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2
                    TPanel_Caracteristicas1.ocultar_des()
                Case Tipo_Paramento_Peche.Forxado_cuberta
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3
                    TPanel_Caracteristicas1.ocultar_des()
                Case Tipo_Paramento_Peche.Forxado_peche_hoiza
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4
                    TPanel_Caracteristicas1.ocultar_des()

                ' Cuberta_inclinada, Cuberta_plana and Peche_cuberta share
                ' TPanel_Caracteristicas2.
                Case Tipo_Paramento_Peche.Cuberta_inclinada
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5
                    TPanel_Caracteristicas2.ocultar_des()
                Case Tipo_Paramento_Peche.Cuberta_plana
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6
                    TPanel_Caracteristicas2.ocultar_des()
                Case Tipo_Paramento_Peche.Peche_cuberta
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7
                    TPanel_Caracteristicas2.ocultar_des()


                ' The three Solo groups share TPanel_Caracteristicas3.
                Case Tipo_Paramento_Peche.Solo_en_contacto_terreo
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8
                    TPanel_Caracteristicas3.ocultar_des()
                Case Tipo_Paramento_Peche.Solo_en_contacto_solo
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9
                    TPanel_Caracteristicas3.ocultar_des()
                Case Tipo_Paramento_Peche.Solo_en_contacto_garaxe
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10
                    TPanel_Caracteristicas3.ocultar_des()

                Case Tipo_Paramento_Peche.Particion_interior_forxado
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11
                    TPanel_Caracteristicas4.ocultar_des()
                Case Tipo_Paramento_Peche.Particion_interior_vertical
                    ' From Particion_interior_vertical on, the graphics are the 5elem controls,
                    ' numbered again from 1, so the number in a control name does not follow the
                    ' enum order.
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1
                    TPanel_Caracteristicas4.ocultar_des()
                Case Tipo_Paramento_Peche.Particion_interior_horizontal_pav
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2
                    TPanel_Caracteristicas4.ocultar_des()

                ' Medianeria and Particion_interior_vertical0 share TPanel_Caracteristicas5, and
                ' Particion_interior_horizontal_cub alone uses panel 6.
                Case Tipo_Paramento_Peche.Medianeria
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3
                    TPanel_Caracteristicas5.ocultar_des()
                Case Tipo_Paramento_Peche.Particion_interior_vertical0
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4
                    TPanel_Caracteristicas5.ocultar_des()

                Case Tipo_Paramento_Peche.Particion_interior_horizontal_cub
                    cc_control = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5
                    TPanel_Caracteristicas6.ocultar_des()
            End Select
            ' If the previous group matches no case, cc_control stays Nothing and no deselect call
            ' is made.
            If Not cc_control Is Nothing Then
                ' cc_control is Object, so Deseleccionar is bound at run time against whichever
                ' control was picked; it receives the old index, which is why ParamentoActual must
                ' not be overwritten before this point.
                cc_control.Deseleccionar(ParamentoActual.iParamentoSeleccionado)
            End If

            ''-- Deseleccionamos los paneles de información de parámetros
            Select Case numeroPanelCaracteristicas
                ' Hides the panel for the incoming selection as well, so both old and new panels
                ' are hidden before cargarTextboxCaracteristicas fills it. Codes 3 and 32 both map
                ' to panel 3, 41 and 42 to panel 4; any other number hides nothing here.
                Case 1
                    TPanel_Caracteristicas1.ocultar_des()
                Case 2
                    TPanel_Caracteristicas2.ocultar_des()
                Case 3, 32
                    TPanel_Caracteristicas3.ocultar_des()
                Case 41, 42
                    TPanel_Caracteristicas4.ocultar_des()
                Case 5
                    TPanel_Caracteristicas5.ocultar_des()
                Case 6
                    TPanel_Caracteristicas6.ocultar_des()
            End Select
        End If
        ''-- Cambiamos las propiedades del peche actualmente seleccionado
        ParamentoActual.sNombreGrupoParamentos = nombre
        ' nombre and indice are assigned on every call, even when unchanged, and before
        ' cargarTextboxCaracteristicas runs, so that method sees the new selection if it reads
        ' ParamentoActual.
        ParamentoActual.iParamentoSeleccionado = indice

        ''-- Cargamos los valores del paramento seleccionado en el panel de caracterización
        cargarTextboxCaracteristicas(numeroPanelCaracteristicas, arrayParamentos)

    End Sub

#End Region

End Class
