' Turns the type text of a selected building element into the matching enclosure builder for
' create and edit, and routes clicks on the enclosure name labels to those edit functions. It also
' handles the condensation-panel refresh, a few visibility toggles and state saving. Each wrapper
' lowercases oParamento.sTipo, looks for a fixed substring in it, and from the match picks which
' builder runs and with which enum value. An empty or missing type shows a message and returns the
' default peche instead. The click handler reads the parameter array for the low or high load
' side, indexes it with ParamentoActual.iParamentoSeleccionado, and passes the result to
' actualiza_estructura_peches.
Imports Acceso_datos.Acceso_a_datos
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras


Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses can bind to their events. There is one label per
    ''' list on the baja side: two wall lists, one floor list and three opening lists.
    ''' </summary>
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_muros1_baja As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_muros2_baja As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_suelos_baja As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_huecos1_baja As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_huecos2_baja As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_cerramiento_seleccionado_huecos3_baja As System.Windows.Forms.LinkLabel

#Region " nómea de cerramientos "

#Region " funcions para crear cerramientos"
    ''' <summary>
    ''' obtén os datos para crear un cerramento de contacto coa va exterior
    ''' </summary>
    ''' <param name="oParamento">Datos do cerramento</param>
    ''' <param name="tipo_peche_exterior">Tipo de muro/cuberta</param>
    ''' <returns>Estructura dun cerramento</returns>
    Private Function cerramiento_contacto_aire_exterior(ByRef oParamento As paramentos_peches, _
                       ByVal tipo_peche_exterior As Tipos_de_datos.Enumerados.DB_HE_peche_aire_exterior) As peche

        ' Left unassigned on the early-exit path. In that case Exit Function returns the default
        ' value of peche.
        Dim cerramiento As peche
        Dim resultado As DialogResult = DialogResult.OK

        'pode se de tres cores +> con muro, con cuberta, con solo e como non habitable
        Dim elemento1 As String = "no habitable"

        ' A type is required before anything is built. Nothing and "" both lead to the message
        ' branch.
        If Not oParamento.sTipo Is Nothing And oParamento.sTipo <> "" And elemento1 <> "" Then
            ' The match is a case-insensitive substring test. For example, "Cubierta No Habitable"
            ' lowercases to "cubierta no habitable", which contains "no habitable", so the
            ' non-habitable builder runs. Any other type text goes to the façade builder.
            If LCase(oParamento.sTipo).IndexOf(LCase(elemento1)) >= 0 Then
                ' The non-habitable builder receives the whole parameter record together with the
                ' wall/roof kind. The façade builder on the other branch takes no arguments.
                cerramiento = crear_cerramiento_contacto_aire_exterior_no_hab(oParamento, tipo_peche_exterior)
            Else
                cerramiento = crear_cerramiento_contacto_aire_exterior_fachadas()
            End If
        Else
            ''samos do programa a aviso do que queremos facer
            Select Case tipo_peche_exterior
                ' The prompt depends on which element kind the caller was building. For solo no
                ' message is shown, but the function still exits with the default value.
                Case Enumerados.DB_HE_peche_aire_exterior.muro
                    mostrar_mensaje("Seleccione el tipo de muro", MsgBoxStyle.Information)
                Case Enumerados.DB_HE_peche_aire_exterior.cuberta
                    mostrar_mensaje("Seleccione el tipo de cubierta", MsgBoxStyle.Information)
                Case Enumerados.DB_HE_peche_aire_exterior.solo
            End Select

            ' Returns the default peche. Callers detect this through an empty nome, as the label
            ' click handler does.
            Exit Function
        End If
        Return cerramiento

    End Function

    ''' <summary>
    ''' obtén os datos para crear o cerramento en contacto co terreo
    ''' </summary>
    ''' <param name="oParamento">Tipo de peche</param>
    ''' <returns>estructura de datos</returns>
    Private Function cerramiento_suelo_contacto_terreno(ByRef oParamento As paramentos_peches) As peche
        Dim cerramiento_baixo_terreo_chan As peche

        ' The substring tests run in a set order. "exterior" is tested first, so a type that
        ' contains both "exterior" and "terreno" is treated as an exterior façade.
        Dim elemento As String = "exterior"

        If Not oParamento.sTipo Is Nothing And oParamento.sTipo <> "" And elemento <> "" Then
            Dim tipo_peche As Enumerados.DB_HE_peche_solos
            'o chan pode ser extricamente de fachada(solucion exterior) ou pode estar en contacto co terreo ,
            'alicerces, muro terreo, cuberta terrea..
            If LCase(oParamento.sTipo).IndexOf(LCase(elemento)) >= 0 Then
                tipo_peche = Enumerados.DB_HE_peche_solos.exterior
                ' An exterior floor is built like a façade. tipo_peche is set here but not passed
                ' on.
                cerramiento_baixo_terreo_chan = crear_cerramiento_contacto_aire_exterior_fachadas()
            Else
                'contacto co terreno
                elemento = "terreno"
                ' The "terreno" and "no habitable" tests are independent Ifs, not ElseIf. If the
                ' text holds both, the second one overwrites the first. For example, "suelo
                ' terreno no habitable" ends as no_habitable.
                If LCase(oParamento.sTipo).IndexOf(LCase(elemento)) >= 0 Then
                    tipo_peche = Enumerados.DB_HE_peche_solos.terreno
                    ' Ground and non-habitable floors both pass only the peche_solos part of the
                    ' record, plus the chosen floor kind.
                    cerramiento_baixo_terreo_chan = crear_cerramiento_suelo_contacto_terreno(oParamento.peche_solos, tipo_peche)
                End If

                'contacto co non-habitable
                elemento = "no habitable"
                If LCase(oParamento.sTipo).IndexOf(LCase(elemento)) >= 0 Then
                    tipo_peche = Enumerados.DB_HE_peche_solos.no_habitable
                    cerramiento_baixo_terreo_chan = crear_cerramiento_suelo_contacto_terreno(oParamento.peche_solos, tipo_peche)
                End If
            End If
        Else
            ' This literal prompt appears when no floor type is set. The function then returns the
            ' default peche.
            mostrar_mensaje("Seleccione el tipo de suelo", MsgBoxStyle.Information)
            Exit Function
        End If
        Return cerramiento_baixo_terreo_chan
    End Function

    ''' <summary>
    ''' Función que devolve a estructura dun cerramento en contacto coa terra,o a propia terra ou mediante muros
    ''' </summary>
    Private Function cerramiento_muro_contacto_terreno(ByRef oParamento As paramentos_peches) As peche

        Dim cerramiento As peche
        Dim tipo_peche_ As Enumerados.DB_HE_peche_contacto_terreo

        ' A wall against the ground has two variants. If the type mentions "cubierta" it is a wall
        ' with a roof in contact; otherwise it is a plain contact wall.
        Dim elemento As String = "cubierta"

        If Not oParamento.sTipo Is Nothing And oParamento.sTipo <> "" And elemento <> "" Then
            If LCase(oParamento.sTipo).IndexOf(LCase(elemento)) >= 0 Then
                tipo_peche_ = Enumerados.DB_HE_peche_contacto_terreo.muro_con_cuberta_en_contacto
            Else
                tipo_peche_ = Enumerados.DB_HE_peche_contacto_terreo.muro_contacto
            End If
            ' Only the peche_contacto_terreo part of the record is passed, along with the variant
            ' chosen above.
            cerramiento = crear_cerramiento_muro_contacto_terreno(oParamento.peche_contacto_terreo, tipo_peche_)
        Else
            ' This literal prompt appears when no ground-wall type is set. The default peche is
            ' returned.
            mostrar_mensaje("Seleccione el tipo de muro en contacto con el terreno", MsgBoxStyle.Information)
            Exit Function
        End If
        Return cerramiento

    End Function

#End Region

#End Region

#Region "tratados da lista"

    ''' <summary>
    ''' Función que edita cerramento en contacto coa va exterior
    ''' </summary>
    ''' <param name="oParamento">Datos do paramento</param>
    ''' <param name="nome_peche">Nome do cerramento</param>
    ''' <param name="tipo_aire_exterior">Tipo de muro/cuberta</param>
    ''' <returns>Estructura xerada</returns>
    Private Function editar_cerramiento_contacto_aire_exterior(ByRef oParamento As paramentos_peches, _
                                        ByVal nome_peche As String, _
                                        ByVal tipo_aire_exterior As Tipos_de_datos.Enumerados.DB_HE_peche_aire_exterior) As peche

        ' Uses the same substring dispatch as the create path. Unlike create, the non-habitable
        ' branch passes peche_solos instead of the whole record, and the façade branch passes the
        ' enclosure name being edited.
        Dim cerramiento As peche
        Dim elemento As String = "no habitable"

        If Not oParamento.sTipo Is Nothing And oParamento.sTipo <> "" And elemento <> "" Then
            If LCase(oParamento.sTipo).IndexOf(LCase(elemento)) >= 0 Then
                cerramiento = editar_cerramiento_contacto_aire_exterior_no_hab(oParamento.peche_solos, tipo_aire_exterior)
            Else
                ' nome_peche comes from the clicked label's Text. The façade editor therefore
                ' locates the existing enclosure by its displayed name.
                cerramiento = editar_cerramiento_contacto_aire_exterior_fachada(nome_peche)
            End If

        Else
            ' The edit-side messages pass an identifier-like string with True, where the create
            ' side passes literal text. solo again shows nothing.
            Select Case tipo_aire_exterior
                Case Enumerados.DB_HE_peche_aire_exterior.muro
                    mostrar_mensaje("DB_HE_tipo_muro", True, MsgBoxStyle.Information)
                Case Enumerados.DB_HE_peche_aire_exterior.cuberta
                    mostrar_mensaje("DB_HE_tipo_cubierta", True, MsgBoxStyle.Information)
                Case Enumerados.DB_HE_peche_aire_exterior.solo
            End Select
            ' Exits with the default peche. The caller then sees an empty nome and does not flag a
            ' change.
            Exit Function
        End If
        Return cerramiento

    End Function

    ''' <summary>
    ''' Función que devolve a estructura dun cerramento en contacto coa terra,o a propia terra ou mediante muros
    ''' </summary>
    Private Function editar_cerramiento_muro_contacto_terreno(ByRef oParamento As paramentos_peches) As peche

        Dim cerramiento As peche
        Dim tipo_peche As Enumerados.DB_HE_peche_contacto_terreo

        Dim elemento As String = "cubierta"

        ' Mirrors cerramiento_muro_contacto_terreno. The same "cubierta" test picks the variant,
        ' but the work goes to the edit routine instead of the create routine.
        If Not oParamento.sTipo Is Nothing And oParamento.sTipo <> "" And elemento <> "" Then
            If LCase(oParamento.sTipo).IndexOf(LCase(elemento)) >= 0 Then
                tipo_peche = Enumerados.DB_HE_peche_contacto_terreo.muro_con_cuberta_en_contacto
            Else
                tipo_peche = Enumerados.DB_HE_peche_contacto_terreo.muro_contacto
            End If
            cerramiento = edicion_cerramiento_muro_contacto_terreno(oParamento.peche_contacto_terreo, tipo_peche)
        Else
            ' This prompt uses an identifier string when no ground-wall type is selected.
            mostrar_mensaje("DB_HE_tipo_muro_terreno", True, MsgBoxStyle.Information)
            Exit Function
        End If
        Return cerramiento

    End Function

    ''' <summary>
    ''' obten os datos para editar un cerramento de chan
    ''' </summary>
    ''' <param name="oParamento">Datos do cerramento</param>
    ''' <returns>Estructura de datos</returns>
    Private Function editar_cerramiento_suelo_contacto_terreno(ByRef oParamento As paramentos_peches) As peche
        Dim cerramiento_baixo_terreo_chan As peche

        Dim elemento As String = "exterior"

        If Not oParamento.sTipo Is Nothing And oParamento.sTipo <> "" And elemento <> "" Then
            Dim tipo_peche As Enumerados.DB_HE_peche_solos
            'o chan pode ser extricamente de fachada(solucion exterior) ou pode estar en contacto co terreo ,
            'alicerces, muro terreo, cuberta terrea..
            If LCase(oParamento.sTipo).IndexOf(LCase(elemento)) >= 0 Then
                tipo_peche = Enumerados.DB_HE_peche_solos.exterior
                cerramiento_baixo_terreo_chan = editar_cerramiento_contacto_aire_exterior_fachada(oParamento.sNomePeche)
            Else

                elemento = "terreno"

                'contacto co terreno
                If LCase(oParamento.sTipo).IndexOf(LCase(elemento)) >= 0 Then
                    tipo_peche = Enumerados.DB_HE_peche_solos.terreno
                    cerramiento_baixo_terreo_chan = edicion_cerramiento_suelo_contacto_terreno(oParamento.peche_solos, tipo_peche)
                End If

                elemento = "no habitable"

                'contacto co non-habitable
                If LCase(oParamento.sTipo).IndexOf(LCase(elemento)) >= 0 Then
                    tipo_peche = Enumerados.DB_HE_peche_solos.no_habitable
                    cerramiento_baixo_terreo_chan = edicion_cerramiento_suelo_contacto_terreno(oParamento.peche_solos, tipo_peche)
                End If
            End If

        Else
            ' Shown when the floor type is empty. The default peche is returned.
            mostrar_mensaje("DB_HE_tipo_suelo_terreno", True, MsgBoxStyle.Information)
            Exit Function
        End If
        Return cerramiento_baixo_terreo_chan
    End Function

    ''' <summary>
    ''' abrese a páxina de edicion
    ''' </summary>
    Private Sub lb_nome_peche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles lb_nome_peche_1_baja.Click, _
    lb_nome_peche_2_baja.Click, lb_nome_peche_3_baja.Click, lb_nome_peche_3b_baja.Click, _
    lb_nome_peche_4_baja.Click, lb_nome_peche_4b_baja.Click, _
    lb_nome_peche_5_baja.Click, lb_nome_peche_1_alta.Click, lb_nome_peche_2_alta.Click, _
    lb_nome_peche_3_alta.Click, lb_nome_peche_3b_alta.Click, lb_nome_peche_4b_alta.Click, _
    lb_nome_peche_6_alta.Click, lb_nome_peche_6_baja.Click, lb_nome_peche_4_alta.Click, lb_nome_peche_5_alta.Click

        ' Stays at its default when no branch assigns it. The nome check further down then leaves
        ' bool_cambio untouched.
        Dim peche_i_cerramento As peche
        ' Starts at 0. It is given to editar_cerramiento_huecos only in the openings case, and
        ' then to actualiza_estructura_peches in every case.
        Dim multiplicador As Double = 0
        Dim datos_paramento() As paramentos_peches
        ' Assigned only for the _3_ labels in the wall case, where it becomes cuberta. For labels
        ' _1_ and _2_ it keeps the enum's default value.
        Dim tipo_aire_exterior As Enumerados.DB_HE_peche_aire_exterior

        ''obtén o tipo de peche
        Select Case Obter_Tipo_peche_creacion()
            Case Enumerados.DB_HE_Tipo_Peche_creacion.muro_baixa
                ' sender is Object, so .name and .Text are late-bound. These cases compare against
                ' the exact control names.
                Select Case sender.name
                    Case "lb_nome_peche_1_baja", "lb_nome_peche_2_baja"
                        ' Labels named _baja read the low-load parameter set. Labels named _alta
                        ' use ObtenDatosParamentos_AltaCarga.
                        datos_paramento = ObtenDatosParamentos()
                    Case "lb_nome_peche_3_baja"
                        datos_paramento = ObtenDatosParamentos()
                        tipo_aire_exterior = Enumerados.DB_HE_peche_aire_exterior.cuberta
                    Case "lb_nome_peche_1_alta", "lb_nome_peche_2_alta"
                        datos_paramento = ObtenDatosParamentos_AltaCarga()
                    Case "lb_nome_peche_3_alta"
                        datos_paramento = ObtenDatosParamentos_AltaCarga()
                        tipo_aire_exterior = Enumerados.DB_HE_peche_aire_exterior.cuberta
                End Select
                ' The selected parameter is taken by ParamentoActual.iParamentoSeleccionado. The
                ' label's text serves as the enclosure name.
                peche_i_cerramento = editar_cerramiento_contacto_aire_exterior(datos_paramento(ParamentoActual.iParamentoSeleccionado), sender.Text, tipo_aire_exterior)
            Case Enumerados.DB_HE_Tipo_Peche_creacion.suelo_baixa
                Select Case sender.name
                    Case "lb_nome_peche_3_baja"
                        datos_paramento = ObtenDatosParamentos()
                        peche_i_cerramento = editar_cerramiento_suelo_contacto_terreno(datos_paramento(ParamentoActual.iParamentoSeleccionado))
                    ' In floor mode the high-load floor label is lb_nome_peche_3b_alta, while on
                    ' the low-load side it is lb_nome_peche_3_baja.
                    Case "lb_nome_peche_3b_alta"
                        datos_paramento = ObtenDatosParamentos_AltaCarga()
                        peche_i_cerramento = editar_cerramiento_suelo_contacto_terreno(datos_paramento(ParamentoActual.iParamentoSeleccionado))
                End Select
            Case Enumerados.DB_HE_Tipo_Peche_creacion.muro_encontacto_terreo_baixa
                Select Case sender.name
                    Case "lb_nome_peche_2_baja"
                        datos_paramento = ObtenDatosParamentos()
                        peche_i_cerramento = editar_cerramiento_muro_contacto_terreno(datos_paramento(ParamentoActual.iParamentoSeleccionado))
                    Case "lb_nome_peche_2_alta"
                        datos_paramento = ObtenDatosParamentos_AltaCarga()
                        peche_i_cerramento = editar_cerramiento_muro_contacto_terreno(datos_paramento(ParamentoActual.iParamentoSeleccionado))
                End Select
            Case Enumerados.DB_HE_Tipo_Peche_creacion.huecos
                Select Case sender.name
                    Case "lb_nome_peche_4_baja", "lb_nome_peche_5_baja", "lb_nome_peche_6_baja", "lb_nome_peche_3b_baja"
                        datos_paramento = ObtenDatosParamentos()
                        ' These labels edit openings with the last flag False. The _4b_ labels
                        ' below pass True to the same routine.
                        peche_i_cerramento = editar_cerramiento_huecos(datos_paramento(ParamentoActual.iParamentoSeleccionado).peches_ocos, multiplicador, False)

                    Case "lb_nome_peche_4b_baja"
                        datos_paramento = ObtenDatosParamentos()
                        peche_i_cerramento = editar_cerramiento_huecos(datos_paramento(ParamentoActual.iParamentoSeleccionado).peches_ocos, multiplicador, True)

                    Case "lb_nome_peche_4_alta", "lb_nome_peche_5_alta", "lb_nome_peche_6_alta", "lb_nome_peche_3_alta"
                        datos_paramento = ObtenDatosParamentos_AltaCarga()
                        peche_i_cerramento = editar_cerramiento_huecos(datos_paramento(ParamentoActual.iParamentoSeleccionado).peches_ocos, multiplicador, False)

                    Case "lb_nome_peche_4b_alta"
                        datos_paramento = ObtenDatosParamentos_AltaCarga()
                        peche_i_cerramento = editar_cerramiento_huecos(datos_paramento(ParamentoActual.iParamentoSeleccionado).peches_ocos, multiplicador, True)
                End Select
        End Select


        ' A change is recorded only when the edit produced a named enclosure. An empty nome covers
        ' both cancelled edits and the early exits above.
        If peche_i_cerramento.nome <> "" Then
            ''indicamos que houbo un cambio
            bool_cambio = True
        End If

        ' Called even when nothing was edited. It receives the result, the clicked label and the
        ' multiplicador.
        actualiza_estructura_peches(peche_i_cerramento, sender, multiplicador)

    End Sub

#End Region

#Region " control das condensacions"

    ''' <summary>
    ''' Checks an enclosure name against the eight condensation panels for the given load. Low load
    ''' checks the baixa1 to baixa8 panels, high load checks the alta1 to alta8 panels, and any
    ''' other carga value does nothing.
    ''' </summary>
    Private Sub comproba_condensacions(ByVal nome_peche As String, ByVal carga As Enumerados.Tipo_carga_Termica)
        If carga = Enumerados.Tipo_carga_Termica.baixa Then
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_baixa1, _
                                                Enumerados.Tipo_carga_Termica.baixa)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_baixa2, _
                                                Enumerados.Tipo_carga_Termica.baixa)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_baixa3, _
                                                Enumerados.Tipo_carga_Termica.baixa)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_baixa4, _
                                                Enumerados.Tipo_carga_Termica.baixa)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_baixa5, _
                                                Enumerados.Tipo_carga_Termica.baixa)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_baixa6, _
                                                Enumerados.Tipo_carga_Termica.baixa)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_baixa7, _
                                                Enumerados.Tipo_carga_Termica.baixa)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_baixa8, _
                                                Enumerados.Tipo_carga_Termica.baixa)
        ElseIf carga = Enumerados.Tipo_carga_Termica.alta Then
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_alta1, _
                                                Enumerados.Tipo_carga_Termica.alta)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_alta2, _
                                                Enumerados.Tipo_carga_Termica.alta)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_alta3, _
                                                Enumerados.Tipo_carga_Termica.alta)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_alta4, _
                                                Enumerados.Tipo_carga_Termica.alta)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_alta5, _
                                                Enumerados.Tipo_carga_Termica.alta)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_alta6, _
                                                Enumerados.Tipo_carga_Termica.alta)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_alta7, _
                                                Enumerados.Tipo_carga_Termica.alta)
            comproba_nomePeche_en_Condensacions(nome_peche, Control_DB_HE_ficha_condensaciones_paramentos_alta8, _
                                                Enumerados.Tipo_carga_Termica.alta)
        End If
    End Sub

    Private Sub comproba_nomePeche_en_Condensacions(ByVal nome_tipopeche As String, _
                                                    ByVal controlcondensacion As controles.control_DB_HE_ficha_condensaciones_paramentos, _
                                                    ByVal carga As Enumerados.Tipo_carga_Termica)
        ' A panel with no type assigned has its pressures cleared with False and is skipped. Each
        ' empty panel is reset on every call.
        If controlcondensacion.Tipo = "" Then
            controlcondensacion.borrar_presions(False) : Exit Sub
        End If
        ' The comparison is exact, so only panels whose Tipo equals the enclosure name are
        ' refreshed. The search starts from 0.
        If nome_tipopeche = controlcondensacion.Tipo Then
            busca_peche_con_nome_Tipo(nome_tipopeche, 0, controlcondensacion, carga)
        End If
    End Sub

    Private Sub radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.CheckedChanged
        ' The antilegionella text box is visible exactly while this radio button is checked.
        If sender.Checked Then
            RichTb_noprefabricada_tratamiento_antilegionela.Visible = True
        Else
            RichTb_noprefabricada_tratamiento_antilegionela.Visible = False
        End If
    End Sub

    Private Sub radio_sistema_acumulacion_solar_metodos_antilegionela_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_sistema_acumulacion_solar_metodos_antilegionela.CheckedChanged
        ' The same visibility rule applies for the prefabricated accumulation system.
        If sender.Checked Then
            RichTb_metodo_antilegionela.Visible = True
        Else
            RichTb_metodo_antilegionela.Visible = False
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Both radio buttons share one handler, so a change to either re-evaluates the panel.
    ''' </summary>
    Private Sub checked_vasos_expansion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    radio_componentes_vasos_expansion_cerrados_transferencia_si.CheckedChanged, radio_componentes_vasos_expansion_cerrados_si.CheckedChanged
        ' The panel is shown only when both the closed-vessel option and the transfer option are
        ' checked. Any other combination hides it.
        If radio_componentes_vasos_expansion_cerrados_si.Checked Then
            If radio_componentes_vasos_expansion_cerrados_transferencia_si.Checked Then
                TransPanel127.mostrar_des()

            Else
                TransPanel127.ocultar_des()
            End If
        Else
            TransPanel127.ocultar_des()
        End If
    End Sub

    Private Sub btn_Rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Rematar.Click
        ' All finishing work is delegated to Rematando_datos.
        Rematando_datos()
    End Sub

    Private Sub grabar_estado(ByVal id_estado As Integer)
        ' The state is stored through the shared routine. It receives the form id, the current
        ' language as an integer, the requested state id and the form's connection.
        Global.funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), id_estado, oconn_P)
        ' The event is raised only after the save call returns, so listeners receive "memoria"
        ' after the state is written.
        RaiseEvent evento_estado("memoria")
    End Sub

End Class
