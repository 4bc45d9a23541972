' Keeps the control's element list (_elementos, with one editor control per entry in
' _controis_elementos at the same index) in step with the locais and recintos collections, and
' handles the UI events that edit it. Actualizar_locais and Actualizar_recintos each work in two
' phases: they refresh entries whose ID matches a source item through Actualizar_local or
' Actualizar_recinto, then they delete, one at a time, the entries whose ID no longer exists, and
' finally they call Actualizar_datos_dotacion. The link handler opens
' Form_mostrar_recintos_locais, adds the checked items that are not present yet, removes the
' unchecked ones, takes over the dialog's collections and raises a change event. Each combo-box
' handler writes its SelectedIndex into one field of the selected element, refreshes the data and
' sets _modificado.
Imports Tipos_de_datos


Partial Public Class Control_dotacions
    Inherits System.Windows.Forms.UserControl

#Region "Variables"

#End Region

#Region "Delegados e eventos"
#End Region

#Region "Procedementos privados"

    ''' <summary>
    ''' Brings the LOC and LRE entries in line with _locais.Locais: with no collection every such
    ''' entry is removed, otherwise matching entries are refreshed and orphaned ones are pruned.
    ''' </summary>
    Private Sub Actualizar_locais()
        Dim hai_cambios As Boolean
        Dim pos_eliminar As Integer
        Dim i, j As Integer
        ' A negative _num_elementos ends the method before any change, and
        ' Actualizar_datos_dotacion is skipped too.
        If _num_elementos < 0 Then Exit Sub

        If _locais.Locais Is Nothing Then
            Dim hay_locais_eliminados As Boolean
            ' The scan restarts from index 0 after each Eliminar_elemento call, so indexes are
            ' always read fresh from _elementos. The loop ends on a pass that finds no LOC or LRE
            ' entry.
            Do
                hay_locais_eliminados = False
                If Not _elementos Is Nothing Then
                    For i = 0 To _elementos.Length - 1
                        If _elementos(i).eTipo_dotacion = Enumerados.Tipo_dotacion.LOC Or _elementos(i).eTipo_dotacion = Enumerados.Tipo_dotacion.LRE Then
                            hay_locais_eliminados = True
                            Eliminar_elemento(i)
                            Exit For
                        End If
                    Next
                End If

            Loop While hay_locais_eliminados
        Else
            'Actualizando locais
            For i = 0 To _elementos.Length - 1
                ' Each LOC or LRE entry is matched to the first local with the same ID_local. An
                ' entry with no match is left unchanged here and is handled by the pruning loop
                ' below.
                If _elementos(i).eTipo_dotacion = Enumerados.Tipo_dotacion.LOC Or _elementos(i).eTipo_dotacion = Enumerados.Tipo_dotacion.LRE Then
                    For j = 0 To _locais.Locais.Length - 1
                        If _elementos(i).ID_local = _locais.Locais(j).ID_local Then
                            ' Actualizar_local copies the local's data and may switch the entry's
                            ' type, writing the result into both _elementos and the matching
                            ' control.
                            Actualizar_local(_locais.Locais(j), i)
                            Exit For
                        End If
                    Next
                End If
            Next
            'Eliminando locais borrados
            hai_cambios = False
            j = 0
            ' Each pass walks _elementos, finds the first entry whose ID_local is not -1 and
            ' matches no local, deletes it and starts over. A pass that finds none ends the loop.
            ' Example: ID_local values {3, -1, 7} with locais {3}: pass 1 deletes position 2 (ID
            ' 7), and pass 2 finds nothing and stops.
            Do
                pos_eliminar = -1
                j = 0
                hai_cambios = False
                If Not _elementos Is Nothing Then
                    For Each dot As Estructuras.Dotacion In _elementos
                        ' An ID_local of -1 marks an entry not tied to a local, and
                        ' Actualizar_recinto sets it on recinto entries, so those entries are
                        ' never pruned here.
                        If dot.ID_local <> -1 Then
                            ' hai_cambios serves here as a "found" flag for the current entry;
                            ' after the scan it is overwritten with whether a deletion happened.
                            hai_cambios = False
                            For Each loc As Estructuras.Tipo_local In _locais.Locais
                                If dot.ID_local = loc.ID_local Then
                                    hai_cambios = True
                                    Exit For
                                End If
                            Next
                            If Not hai_cambios Then
                                pos_eliminar = j
                                Exit For

                            End If
                        End If
                        ' j advances with the For Each, so pos_eliminar receives the array
                        ' position of the orphaned entry.
                        j += 1
                    Next
                End If
                ' The deletion runs only after the For Each has exited, so _elementos is never
                ' being enumerated while Eliminar_elemento works on it.
                If pos_eliminar > -1 Then
                    Eliminar_elemento(pos_eliminar)
                    hai_cambios = True
                Else : hai_cambios = False
                End If
            Loop While (hai_cambios)
        End If
        ' Reached on every path past the initial guard, after both the removal-only branch and the
        ' refresh-and-prune branch.
        Actualizar_datos_dotacion()
    End Sub

    ''' <summary>
    ''' Copies a local's name and use text into the entry at pos. When the local's classification
    ''' calls for a different eTipo_dotacion, it also switches the type and resets the use and all
    ''' state fields to that type's defaults. A pos of -1 or less is ignored.
    ''' </summary>
    Private Sub Actualizar_local(ByVal l As Estructuras.Tipo_local, ByVal pos As Integer)
        Dim dot As Estructuras.Dotacion
        If pos <= -1 Then Exit Sub
        ' dot is edited as a local copy and written back at the end to both _elementos(pos) and
        ' the control at the same position, which keeps the two consistent.
        dot = _elementos(pos)
        dot.sNome_dotacion = l.Nome_local
        dot.sTipo_dotacion = "Local"
        ' sUso_previsto takes the local's text first and is overwritten below only when the type
        ' changes.
        dot.sUso_previsto = l.sUso_local

        ' clasif_especial_alto_1 and clasif_especial_bajo_2 give LOC, and every other
        ' classification gives LRE. Defaults apply only on a type change, so an entry already of
        ' the target type keeps the state values the user set. Example: an LRE entry whose local
        ' becomes clasif_especial_bajo_2 turns LOC, with eExtintor_portatil Non and the other
        ' states Sen_datos.
        Select Case l.eClasificacion_local
            Case Enumerados.Clasificacion_local.clasif_especial_alto_1, Enumerados.Clasificacion_local.clasif_especial_bajo_2
                If dot.eTipo_dotacion <> Enumerados.Tipo_dotacion.LOC Then
                    dot.eTipo_dotacion = Enumerados.Tipo_dotacion.LOC
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.LOC_CRE_RIE_ESP_ALT
                    dot.sUso_previsto = "Locales de riesgo especial bajo o medio"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Non
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                End If
            Case Else
                ' In the LRE defaults only eBocas_de_incendio is Non and every other state is
                ' Sen_datos.
                If dot.eTipo_dotacion <> Enumerados.Tipo_dotacion.LRE Then
                    dot.eTipo_dotacion = Enumerados.Tipo_dotacion.LRE
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.LRE
                    dot.sUso_previsto = "Locales de riesgo especial alto"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Non
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                End If
        End Select

        ' An ID_recinto of -1 keeps this local entry out of the pruning in Actualizar_recintos,
        ' which skips -1.
        dot.ID_recinto = -1

        _elementos(pos) = dot
        ' _controis_elementos must be indexed in step with _elementos, because the control at pos
        ' is given the same updated value.
        _controis_elementos(pos).Dotacion = dot
    End Sub

    ''' <summary>
    ''' Same two-phase scheme as Actualizar_locais, applied to REC entries against
    ''' _recintos.Recintos and keyed by ID_recinto.
    ''' </summary>
    Private Sub Actualizar_recintos()
        Dim hai_cambios As Boolean
        Dim pos_eliminar As Integer
        Dim i, j As Integer
        If _num_elementos < 0 Then Exit Sub

        ' With no recintos collection, every REC entry is removed, one per pass, and the scan
        ' restarts after each deletion.
        If _recintos.Recintos Is Nothing Then

            Dim hay_recintos_eliminados As Boolean
            Do
                hay_recintos_eliminados = False

                If Not _elementos Is Nothing Then
                    For i = 0 To _elementos.Length - 1
                        If _elementos(i).eTipo_dotacion = Enumerados.Tipo_dotacion.REC Then
                            hay_recintos_eliminados = True
                            Eliminar_elemento(i)
                            Exit For
                        End If
                    Next
                End If

            Loop While hay_recintos_eliminados
        Else
            'Actualizando recintos
            For i = 0 To _elementos.Length - 1
                ' Each REC entry is refreshed from the first recinto with the same ID_recinto.
                ' Unmatched entries are left for the pruning loop.
                If _elementos(i).eTipo_dotacion = Enumerados.Tipo_dotacion.REC Then
                    For j = 0 To _recintos.Recintos.Length - 1
                        If _elementos(i).ID_recinto = _recintos.Recintos(j).ID_recinto Then
                            Actualizar_recinto(_recintos.Recintos(j), i)
                            Exit For
                        End If
                    Next
                End If
            Next
            'Eliminando recintos borrados
            hai_cambios = False
            j = 0

            ' Deletes, one per pass, the first entry whose ID_recinto is not -1 and is absent from
            ' the collection. Local entries carry ID_recinto -1 (set by Actualizar_local) and are
            ' skipped. Example: ID_recinto values {-1, 4, 9} with recintos {9}: position 1 is
            ' deleted, then the next pass finds nothing.
            Do
                pos_eliminar = -1
                j = 0
                hai_cambios = False
                If Not _elementos Is Nothing Then
                    For Each dot As Estructuras.Dotacion In _elementos
                        If dot.ID_recinto <> -1 Then
                            hai_cambios = False
                            For Each Rec As Estructuras.Recinto_novo In _recintos.Recintos
                                If dot.ID_recinto = Rec.ID_recinto Then
                                    hai_cambios = True
                                    Exit For
                                End If
                            Next
                            If Not hai_cambios Then
                                pos_eliminar = j
                                Exit For

                            End If
                        End If
                        j += 1
                    Next
                End If
                ' pos_eliminar is only ever -1 or a non-negative j, so this <> -1 test behaves
                ' like the > -1 test in Actualizar_locais.
                If pos_eliminar <> -1 Then
                    Eliminar_elemento(pos_eliminar)
                    hai_cambios = True
                Else : hai_cambios = False
                End If
            Loop While (hai_cambios)
        End If
        ' Runs after either branch, so the element data is refreshed once per call.
        Actualizar_datos_dotacion()
    End Sub

    ''' <summary>
    ''' Always copies the recinto's name and area into the entry at pos. The recinto's use picks a
    ''' target eUso_previsto, and the defaults for that use are applied only when it differs from
    ''' the current one, so states the user edited survive a refresh while the use stays the same.
    ''' eTipo_dotacion is not changed here.
    ''' </summary>
    Private Sub Actualizar_recinto(ByVal r As Estructuras.Recinto_novo, ByVal pos As Integer)
        Dim dot As Estructuras.Dotacion
        If pos <= -1 Then Exit Sub
        dot = _elementos(pos)
        dot.sNome_dotacion = r.Nome_recinto
        dot.dSuperficie = r.dRecinto_superficie

        ' Ningun and Outros share the General defaults under GEN. A use value matched by no Case
        ' leaves the use and states as they were. Example: a recinto changed from VIV to Comercial
        ' gets REC_COM, the text "Comercial", and every state Non except
        ' eSistema_deteccion_y_alarma, which is Sen_datos.
        Select Case r.eRecinto_uso
            Case Enumerados.recinto_tipo_de_uso.VIV
                If dot.eUso_previsto <> Enumerados.Usos_previstos_dotacion.REC_VIV Then
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.REC_VIV
                    dot.sUso_previsto = "Residencial vivienda"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Non
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Non
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Non
                End If
            Case Enumerados.recinto_tipo_de_uso.RPU
                If dot.eUso_previsto <> Enumerados.Usos_previstos_dotacion.REC_RES_PUB Then
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.REC_RES_PUB
                    dot.sUso_previsto = "Residencial publico"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Non
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Non
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Non
                End If
            Case Enumerados.recinto_tipo_de_uso.Aparcamento
                If dot.eUso_previsto <> Enumerados.Usos_previstos_dotacion.REC_AP_SU_S_2 Then
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.REC_AP_SU_S_2
                    dot.sUso_previsto = "Aparcamiento"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Non
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Non
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                End If
            Case Enumerados.recinto_tipo_de_uso.Administrativo
                If dot.eUso_previsto <> Enumerados.Usos_previstos_dotacion.REC_ADM Then
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.REC_ADM
                    dot.sUso_previsto = "Administrativo"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Non
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Non
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                End If
            Case Enumerados.recinto_tipo_de_uso.Docente
                If dot.eUso_previsto <> Enumerados.Usos_previstos_dotacion.REC_DOC Then
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.REC_DOC
                    dot.sUso_previsto = "Docente"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Non
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Non
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                End If
            Case Enumerados.recinto_tipo_de_uso.Comercial
                If dot.eUso_previsto <> Enumerados.Usos_previstos_dotacion.REC_COM Then
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.REC_COM
                    dot.sUso_previsto = "Comercial"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Non
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Non
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Non
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                End If
            Case Enumerados.recinto_tipo_de_uso.Publica_concurrencia
                If dot.eUso_previsto <> Enumerados.Usos_previstos_dotacion.REC_PUB_CON Then
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.REC_PUB_CON
                    dot.sUso_previsto = "Publica concurrencia"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Non
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Non
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                End If
            Case Enumerados.recinto_tipo_de_uso.General
                If dot.eUso_previsto <> Enumerados.Usos_previstos_dotacion.GEN Then
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.GEN
                    dot.sUso_previsto = "General"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Non
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Non
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                End If
            Case Enumerados.recinto_tipo_de_uso.Ningun, Enumerados.recinto_tipo_de_uso.Outros
                If dot.eUso_previsto <> Enumerados.Usos_previstos_dotacion.GEN Then
                    dot.eUso_previsto = Enumerados.Usos_previstos_dotacion.GEN
                    dot.sUso_previsto = "General"
                    dot.eAscensor_de_emergencia = Enumerados.Tipo_estado_dotacion.Non
                    dot.eBocas_de_incendio = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eColumna_seca = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eExtintor_portatil = Enumerados.Tipo_estado_dotacion.Non
                    dot.eHidrantes_exteriores = Enumerados.Tipo_estado_dotacion.Non
                    dot.eInstalacion_automatica_extincion = Enumerados.Tipo_estado_dotacion.Non
                    dot.eSistema_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion = Enumerados.Tipo_estado_dotacion.Sen_datos
                    dot.eSistema_deteccion_y_alarma = Enumerados.Tipo_estado_dotacion.Sen_datos
                End If
        End Select
        ' Set on every call, whether or not the use changed. ID_local -1 keeps the entry out of
        ' the local pruning in Actualizar_locais.
        dot.sTipo_dotacion = "Recinto"
        dot.ID_local = -1

        ' The write-back to both arrays makes the control show the new name, area and any reset
        ' states.
        _elementos(pos) = dot
        _controis_elementos(pos).Dotacion = dot
    End Sub



#End Region

#Region "Procedementos manexadores de eventos"

    ''' <summary>
    ''' Lets the user pick recintos and locais in a dialog, then merges the choices into _elementos.
    ''' Checked items not present are added and unchecked items present are removed, and only then
    ''' are the dialog's collections adopted.
    ''' </summary>
    Private Sub Lkl_engadir_recintos_locais_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_engadir_recintos_locais.LinkClicked
        Dim novo_elemento As Estructuras.Dotacion
        Dim F As Form_mostrar_recintos_locais
        ' When neither collection exists, a localized information message is shown and no dialog
        ' opens.
        If _recintos.Recintos Is Nothing And _locais.Locais Is Nothing Then
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("dotacion_sen_recintos_locais", _idioma, MsgBoxStyle.Information)
            Exit Sub
        End If
        F = New Form_mostrar_recintos_locais
        ' The Finally disposes the dialog on every path, including the early Exit Sub when nothing
        ' was modified.
        Try

        F.Recintos = _recintos
        F.Locais = _locais
        If F.ShowDialog = DialogResult.OK Then
            ' A cancelled or unmodified dialog leaves _elementos, _locais and _recintos unchanged
            ' and raises no event.
            If Not F.Modificado Then Exit Sub
            Dim dot_checkeadas() As Estructuras.Dotacion = F.Dotacions_checkeadas
            Dim dot_non_checkeadas() As Estructuras.Dotacion

            If Not dot_checkeadas Is Nothing Then

                ' With no elements yet, every checked item is added with no duplicate check.
                If _elementos Is Nothing Then
                    For Each novo_elemento In dot_checkeadas
                        Engadir_elemento(novo_elemento)
                    Next
                Else

                    Dim i As Integer
                    Dim elemento_existe As Integer
                    i = 0
                    ' A checked REC item is looked up by ID_recinto and a checked LOC or LRE item
                    ' by ID_local, and it is added only when nothing matches. Example: a checked
                    ' local with ID_local 5 is skipped if an entry with ID_local 5 exists. A
                    ' checked item of any other type matches nothing and is always added.
                    For Each dot_checkeada As Estructuras.Dotacion In dot_checkeadas
                        elemento_existe = -1
                        i = 0
                        For Each dot_original As Estructuras.Dotacion In _elementos
                            If dot_checkeada.eTipo_dotacion = Enumerados.Tipo_dotacion.REC Then
                                If dot_checkeada.ID_recinto = dot_original.ID_recinto Then
                                    elemento_existe = i
                                    Exit For
                                End If
                            ElseIf dot_checkeada.eTipo_dotacion = Enumerados.Tipo_dotacion.LOC Or dot_checkeada.eTipo_dotacion = Enumerados.Tipo_dotacion.LRE Then
                                If dot_checkeada.ID_local = dot_original.ID_local Then
                                    elemento_existe = i
                                    Exit For
                                End If
                            End If
                            ' i counts positions in step with the For Each, so elemento_existe
                            ' holds the index of the match.
                            i += 1
                        Next
                        If elemento_existe = -1 Then Engadir_elemento(dot_checkeada)
                    Next

                End If
            End If

            ' Each unchecked item removes at most its first matching element, searched in
            ' _elementos as it stands after the additions above and after earlier removals.
            dot_non_checkeadas = F.Dotacions_non_checkeadas
            If Not dot_non_checkeadas Is Nothing Then
                If Not _elementos Is Nothing Then
                    Dim j As Integer
                    Dim elemento_existe As Integer
                    j = 0
                    For Each dot_non_checkeada As Estructuras.Dotacion In dot_non_checkeadas
                        elemento_existe = -1
                        j = 0
                        If Not _elementos Is Nothing Then
                            For Each dot_original As Estructuras.Dotacion In _elementos
                                If dot_non_checkeada.eTipo_dotacion = Enumerados.Tipo_dotacion.REC Then
                                    If dot_non_checkeada.ID_recinto = dot_original.ID_recinto Then
                                        elemento_existe = j
                                        Exit For
                                    End If
                                ElseIf dot_non_checkeada.eTipo_dotacion = Enumerados.Tipo_dotacion.LOC Or dot_non_checkeada.eTipo_dotacion = Enumerados.Tipo_dotacion.LRE Then
                                    If dot_non_checkeada.ID_local = dot_original.ID_local Then
                                        elemento_existe = j
                                        Exit For
                                    End If
                                End If
                                j += 1
                            Next
                        End If
                        ' The removal happens after the inner For Each has finished, so the
                        ' enumeration of _elementos is already complete.
                        If elemento_existe <> -1 Then
                            Eliminar_elemento(elemento_existe)
                        End If
                    Next
                End If
            End If
            ' The dialog's collections replace the control's only after the add and remove steps,
            ' and then the event tells listeners that recintos or locais changed.
            _locais = F.Locais
            _recintos = F.Recintos
            RaiseEvent Evento_modificaronse_os_recintos_ou_os_locis(Me)
        End If
        Finally
            F.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' All the combo handlers share four guards: no elements, no selection, a selection above
    ''' _num_elementos, or a load in progress. The last guard keeps combos that are being filled
    ''' from an element from writing back and setting _modificado.
    ''' </summary>
    Private Sub Ccf_P01_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P01_01.SelectedIndexChanged
        If _elementos Is Nothing Then Exit Sub
        If _posicion_elemento_seleccionado <= -1 Then Exit Sub
        If _posicion_elemento_seleccionado > _num_elementos Then Exit Sub
        If _se_estan_cargando_elementos Then Exit Sub

        ' SelectedIndex is stored directly as the state value, so the item order in the combo must
        ' match the numeric values the state fields use.
        _elementos(_posicion_elemento_seleccionado).eExtintor_portatil = Ccf_P01_01.SelectedIndex

        ' The element is updated in place in the array, and the data is then refreshed before the
        ' control is flagged as modified.
        Actualizar_datos_dotacion()
        _modificado = True
    End Sub

    ''' <summary>
    ''' Stores the chosen index as eAscensor_de_emergencia of the selected element, under the same
    ''' guards.
    ''' </summary>
    Private Sub Ccf_P01_02_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P01_02.SelectedIndexChanged
        If _elementos Is Nothing Then Exit Sub
        If _posicion_elemento_seleccionado <= -1 Then Exit Sub
        If _posicion_elemento_seleccionado > _num_elementos Then Exit Sub
        If _se_estan_cargando_elementos Then Exit Sub

        _elementos(_posicion_elemento_seleccionado).eAscensor_de_emergencia = Ccf_P01_02.SelectedIndex

        Actualizar_datos_dotacion()
        _modificado = True
    End Sub

    ''' <summary>
    ''' Stores the chosen index as eHidrantes_exteriores of the selected element.
    ''' </summary>
    Private Sub Ccf_P01_03_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P01_03.SelectedIndexChanged
        If _elementos Is Nothing Then Exit Sub
        If _posicion_elemento_seleccionado <= -1 Then Exit Sub
        If _posicion_elemento_seleccionado > _num_elementos Then Exit Sub
        If _se_estan_cargando_elementos Then Exit Sub

        _elementos(_posicion_elemento_seleccionado).eHidrantes_exteriores = Ccf_P01_03.SelectedIndex

        Actualizar_datos_dotacion()
        _modificado = True
    End Sub

    ''' <summary>
    ''' Stores the chosen index as eInstalacion_automatica_extincion of the selected element.
    ''' </summary>
    Private Sub Ccf_P01_04_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P01_04.SelectedIndexChanged
        If _elementos Is Nothing Then Exit Sub
        If _posicion_elemento_seleccionado <= -1 Then Exit Sub
        If _posicion_elemento_seleccionado > _num_elementos Then Exit Sub
        If _se_estan_cargando_elementos Then Exit Sub

        _elementos(_posicion_elemento_seleccionado).eInstalacion_automatica_extincion = Ccf_P01_04.SelectedIndex

        Actualizar_datos_dotacion()
        _modificado = True
    End Sub

    ''' <summary>
    ''' Writes the same eExtintor_portatil field as Ccf_P01_01, so whichever of the two combos
    ''' changes last sets the value.
    ''' </summary>
    Private Sub Ccf_P02_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P02_01.SelectedIndexChanged
        If _elementos Is Nothing Then Exit Sub
        If _posicion_elemento_seleccionado <= -1 Then Exit Sub
        If _posicion_elemento_seleccionado > _num_elementos Then Exit Sub
        If _se_estan_cargando_elementos Then Exit Sub

        _elementos(_posicion_elemento_seleccionado).eExtintor_portatil = Ccf_P02_01.SelectedIndex

        Actualizar_datos_dotacion()
        _modificado = True
    End Sub

    ''' <summary>
    ''' Stores the chosen index as eBocas_de_incendio of the selected element.
    ''' </summary>
    Private Sub Ccf_P03_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P03_01.SelectedIndexChanged
        If _elementos Is Nothing Then Exit Sub
        If _posicion_elemento_seleccionado <= -1 Then Exit Sub
        If _posicion_elemento_seleccionado > _num_elementos Then Exit Sub
        If _se_estan_cargando_elementos Then Exit Sub

        _elementos(_posicion_elemento_seleccionado).eBocas_de_incendio = Ccf_P03_01.SelectedIndex

        Actualizar_datos_dotacion()
        _modificado = True
    End Sub

    ''' <summary>
    ''' Stores the chosen index as eColumna_seca of the selected element, then refreshes and marks
    ''' the control modified like the other handlers.
    ''' </summary>
    Private Sub Ccf_P04_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_P04_01.SelectedIndexChanged
        If _elementos Is Nothing Then Exit Sub
        If _posicion_elemento_seleccionado <= -1 Then Exit Sub
        If _posicion_elemento_seleccionado > _num_elementos Then Exit Sub
        If _se_estan_cargando_elementos Then Exit Sub

        _elementos(_posicion_elemento_seleccionado).eColumna_seca = Ccf_P04_01.SelectedIndex

        Actualizar_datos_dotacion()
        _modificado = True
    End Sub

#End Region

End Class
