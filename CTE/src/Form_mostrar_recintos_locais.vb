' Shows every recinto and every local as a checkable row in a side panel, tracks which rows the
' user ticks, and on acceptance turns each element into a Dotacion record with fire-protection
' states chosen by its use or classification. Assigning Recintos or Locais runs Cargar_datos,
' which clears the panel through Valeirar_control and rebuilds one row per element through
' Engadir_elemento. Each row's check event goes to Handler_evento_chequeado, which updates the
' boolean arrays kept in parallel with the two collections. Btn_aceptar_Click writes those arrays
' back into the elements' bChequeado flags, then sorts the generated Dotacion records into the
' checked and unchecked arrays read through the public properties.
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras
Imports formularios.funcions_avisos
Imports formularios.funcions_xerais
Public Class Form_mostrar_recintos_locais
    'Clase desenvolvida para xenerar o interface de coincidencia entre recintos/locais e os elementos dotacionales que necesitan
    '#######################################################################################################################

    #Region "Propiedades"

#Region "Obxetos"
    ' Dedicado a obxecto, recintos e locais
    Private _controis_elementos() As Control_locais_existentes_datos
    ''' <summary>
    ''' Collections whose contents are listed; both are read on every rebuild, whichever property
    ''' was assigned.
    ''' </summary>
    Private _recintos As Recintos_novos
    Private _locais As Tipo_locais

    ' Para controlar o estado dos elementos chequeados na actualidade
    Private _checkbox_locais() As Boolean
    ''' <summary>
    ''' Same as _checkbox_locais but index-aligned with _recintos.Recintos.
    ''' </summary>
    Private _checkbox_recintos() As Boolean
    ''' <summary>
    ''' Outputs built by Btn_aceptar_Click; stay Nothing when no element falls into the group.
    ''' </summary>
    Private _dotacions_chequeadas() As Dotacion
    Private _dotacions_non_chequeadas() As Dotacion
#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Index of the last created row, so -1 means no rows; Engadir_elemento increments it before
    ''' use and Valeirar_control resets it.
    ''' </summary>
    Private _num_elementos As Integer = -1 ' Para controlar a xeneracion de controis
    ''' <summary>
    ''' Becomes True when a row's check state really changes; nothing in this form sets it back to
    ''' False.
    ''' </summary>
    Private _modificado As Boolean = False ' Para controlar cando se modificou o estado dun elemento

#End Region

#End Region

    #Region "Eventos"

    ''' <summary>
    ''' Declares the notification with the form itself as argument.
    ''' </summary>
    Public Event Evento_modificado(ByVal c As Form_mostrar_recintos_locais)

#End Region

#Region "Interface + Constructor"

    ' ########################################################### INTERFACE

    ' Recintos
    Public Property Recintos() As Recintos_novos
        Get
            Return (_recintos)
        End Get
        Set(ByVal Value As Recintos_novos)
            ' Assigning triggers a full rebuild that also reads _locais, so the locais collection
            ' must be readable at this point as well.
            _recintos = Value
            Cargar_datos()
        End Set
    End Property
    ' Locais
    Public Property Locais() As Tipo_locais
        Get
            Return (_locais)
        End Get
        Set(ByVal Value As Tipo_locais)
            ' Rebuild also reads _recintos, so recintos must be readable when locais are assigned.
            _locais = Value
            Cargar_datos()
        End Set
    End Property

    ' Dotacions checkeadas e non_checkeadad
    Public Property Dotacions_checkeadas() As Dotacion()
        Get
            ' Value is replaced at the next Aceptar click, which clears and regenerates both
            ' arrays.
            Return (_dotacions_chequeadas)
        End Get
        Set(ByVal Value As Dotacion())
            _dotacions_chequeadas = Value
        End Set
    End Property

    ''' <summary>
    ''' Complement of Dotacions_checkeadas: every element not ticked at acceptance ends up here.
    ''' </summary>
    Public Property Dotacions_non_checkeadas() As Dotacion()
        Get
            Return (_dotacions_non_chequeadas)
        End Get
        Set(ByVal Value As Dotacion())
            _dotacions_non_chequeadas = Value
        End Set
    End Property

    ' Para controlar cando se modificou o estado dalgún elemento
    Public Property Modificado() As Boolean
        Get
            ' Lets the caller learn after the dialog closes whether any tick differs from the
            ' initial bChequeado values.
            Return (_modificado)
        End Get
        Set(ByVal Value As Boolean)
            _modificado = Value
        End Set
    End Property

    ' -----------------------------------------------------------------------

    Public Sub New()
        ' Chamada requirida pol deseñador 
        InitializeComponent()
        ' Añadir qualquer inicialización despois da chamada a InitializeComponent()
    End Sub

#End Region


    ' Carga de datos dende os obxetos pasados polo usuario
    Private Sub Cargar_datos()
        ' --------------------------------------------------------------- NB
        ' Pódese implementar este programa cunha o obtexto temporal. Non fixo porque que non tiña tempo suficiente e funciona perfectamente tal e tómo está.
        Dim ind As Integer = 0
        ' Clearing first removes the previous rows and resets the counter to -1; without it the
        ' new rows would be stacked below the old ones and appended to the old array.
        Valeirar_control()

        ' ### RECINTOS ###############################################################################################################
        ' Recintos
        If _recintos.Recintos IsNot Nothing Then
            ' ind walks in step with the For Each so that slot ind of the state array belongs to
            ' element ind of the collection.
            ind = 0
            ' Sized to the collection so the handler and Btn_aceptar_Click can index it with the
            ' collection's own index; an empty collection gives a zero-length array.
            ReDim _checkbox_recintos(_recintos.Recintos.Length - 1)
            For Each recinto As Recinto_novo In _recintos.Recintos
                ' Type 0 tells Handler_evento_chequeado to look the row up among the recintos.
                Engadir_elemento(recinto.Nome_recinto, 0, recinto.bChequeado, recinto.ID_recinto) ' Tipo = 0 para o recinto
                _checkbox_recintos(ind) = recinto.bChequeado
                ind = ind + 1
            Next
        End If

 
        ' ### LOCAIS ###############################################################################################################
        ' Locais
        If _locais.Locais IsNot Nothing Then
            ' Restarts at 0 because the locais state array is separate from the recintos one, even
            ' though their rows share one control array.
            ind = 0
            ReDim _checkbox_locais(_locais.Locais.Length - 1)
            For Each local As Tipo_local In _locais.Locais
                ' Type 1 routes the row's check events to the locais search.
                Engadir_elemento(local.Nome_local, 1, local.bChequeado, local.ID_local) ' Tipo = 1 para o local
                _checkbox_locais(ind) = local.bChequeado
                ind = ind + 1
            Next
        End If
    End Sub

    ''' <summary>
    ''' Creates one row control, appends it to _controis_elementos and to the panel, places it under
    ''' the previous row and hooks its check event.
    ''' </summary>
    Private Sub Engadir_elemento(ByVal nome As String, ByVal tipo As Integer, ByVal ckb As Boolean, ByVal id As Integer)
        ' Rutina para engadir o control de datos recintos locais ao panel lateral
        _num_elementos = _num_elementos + 1
        ' Xenero o array de controis en funcion do numero de elementos precisos
        If _num_elementos = 0 Then
            ' First row after a clear: array is Nothing, so a fresh one-slot array is created.
            ReDim _controis_elementos(_num_elementos)
        Else
            ' Later rows grow the array by one slot, keeping the controls already created.
            ReDim Preserve _controis_elementos(_num_elementos)
        End If

        ' Xeneroo novo control
        _controis_elementos(_num_elementos) = New Control_locais_existentes_datos
        ' Name, type, initial tick and ID are stored on the control, and the handler reads type
        ' and ID back from it to find the matching element.
        _controis_elementos(_num_elementos).Nome_elemento = nome
        _controis_elementos(_num_elementos).Tipo_elemento = tipo
        _controis_elementos(_num_elementos).Chequeado = ckb
        _controis_elementos(_num_elementos).ID = id

        ' Localización do elemento
        Dim posicion As Point
        If _num_elementos > 0 Then
            ' Rows stack with no gap: the first sits at Y = 1; with rows 30 high the next ones go
            ' to 1 + 30 = 31 and 31 + 30 = 61.
            posicion = New Point(0, _controis_elementos(_num_elementos - 1).Location.Y + _controis_elementos(_num_elementos - 1).Height)
        Else
            ' First row placed just below the panel's top edge.
            posicion = New Point(0, 1)
        End If

        ' Engado o control
        Panel_elementos.Controls.Add(_controis_elementos(_num_elementos))
        _controis_elementos(_num_elementos).Location = posicion

        ' Engado a cor dos controis
        _controis_elementos(_num_elementos).Color_No_Seleccionado = Color.White
        _controis_elementos(_num_elementos).Color_Seleccionado = Color.FromArgb(92, 120, 143)

        ' Engado a subrutina para controlar cando se lanza o evento chequeado
        AddHandler _controis_elementos(_num_elementos).Evento_chequeado, AddressOf Handler_evento_chequeado
    End Sub

    ' Subrutina para controlar cando se check / uncheck calquera elemento
    Private Sub Handler_evento_chequeado(ByVal c As Control_locais_existentes_datos)
        Dim j As Integer = c.Posicion
        Dim i, m, n As Integer

        ' Comprobacións
        If _controis_elementos IsNot Nothing Then
            ' Type was set in Engadir_elemento: 0 for recintos and 1 for locais.
            Select Case c.Tipo_elemento
                ' Recintos
                Case 0
                    ' Lookup is by ID rather than by row position, because locais rows come after
                    ' all recintos rows and their row index does not match their index in
                    ' _locais.Locais.
                    For i = 0 To _recintos.Recintos.Length - 1
                        If c.ID = _recintos.Recintos(i).ID_recinto Then
                            ' Only a real change marks the form as modified; re-reporting the
                            ' stored state leaves Modificado alone.
                            If _checkbox_recintos(i) <> c.Chequeado Then
                                _checkbox_recintos(i) = c.Chequeado
                                _modificado = True
                            End If
                            ' Stops at the first match, so with duplicate IDs only the first
                            ' element with that ID has its state updated.
                            Exit For
                        End If
                    Next
                    ' Locais
                Case 1
                    ' Same ID search over the locais, using the state array aligned with
                    ' _locais.Locais.
                    For i = 0 To _locais.Locais.Length - 1
                        If c.ID = _locais.Locais(i).ID_local Then
                            If _checkbox_locais(i) <> c.Chequeado Then
                                _checkbox_locais(i) = c.Chequeado
                                _modificado = True
                            End If
                            Exit For
                        End If
                    Next
            End Select
        End If
    End Sub

    ' Subrutina para valeirar os distintos controis do formulario
    Private Sub Valeirar_control()
        Dim i As Integer

        ' Comprobacións
        If _controis_elementos IsNot Nothing Then
            ' Runs up to _num_elementos, which always equals the last valid index of
            ' _controis_elementos.
            For i = 0 To _num_elementos
                Panel_elementos.Controls.Remove(_controis_elementos(i))
                ' Unhooking before Dispose stops the discarded control from calling back into this
                ' form.
                RemoveHandler _controis_elementos(i).Evento_chequeado, AddressOf Handler_evento_chequeado
                _controis_elementos(i).Dispose()
            Next i
            ' Back to -1 and Nothing so the next Engadir_elemento takes the fresh-array branch.
            _num_elementos = -1
            _controis_elementos = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Commits the ticks to the elements, builds one Dotacion per element and closes the dialog
    ''' with OK.
    ''' </summary>
    Private Sub Btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_aceptar.Click
        ' j and k are the last filled indexes of the checked and unchecked arrays; -1 means empty,
        ' and both run on from the recintos loop into the locais loop.
        Dim j As Integer = -1
        Dim k As Integer = -1
        Dim z As Integer = 0

        ' A single Dotacion is filled again for every element before being stored in one of the
        ' arrays.
        Dim dotacion As New Dotacion

        ' Cleared so each acceptance regenerates both lists from the current ticks instead of
        ' appending to an earlier result.
        _dotacions_chequeadas = Nothing
        _dotacions_non_chequeadas = Nothing

        ' Recintos
        If _recintos.Recintos IsNot Nothing Then
            ' z always equals i here, since both start at 0 and step together.
            z = 0
            For i As Integer = 0 To _recintos.Recintos.Length - 1
                ' Writing through the array index updates the element held in the collection; the
                ' loops below read these new values to sort the elements.
                _recintos.Recintos(i).bChequeado = _checkbox_recintos(z)
                z = z + 1
            Next i
        End If

        ' Locais
        If _locais.Locais IsNot Nothing Then
            z = 0
            For i As Integer = 0 To _locais.Locais.Length - 1
                _locais.Locais(i).bChequeado = _checkbox_locais(z)
                z = z + 1
            Next i
        End If

        ' Recintos
        If _recintos.Recintos IsNot Nothing Then
            ' Runs after the write-back, so bChequeado here is the tick the user left on screen.
            For Each recinto As Recinto_novo In _recintos.Recintos
                ' Evacuation heights always start at 0; the surface is taken from the recinto.
                dotacion.dAltura_de_evacuacion_ascendente = 0
                dotacion.dAltura_de_evacuacion_descendente = 0
                dotacion.dSuperficie = recinto.dRecinto_superficie

                ' Segundo o uso modificamos a dotacion. // NB sujeito a futuras revisions.
                Select Case recinto.eRecinto_uso
                    Case recinto_tipo_de_uso.Residencial_viviendas_reges_por_1978_estatal
                        dotacion.eUso_previsto = Usos_previstos_dotacion.Residencial_vivienda
                        dotacion.sUso_previsto = "Residencial vivienda"
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.Facultativa
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eColumna_seca = Tipo_estado_dotacion.Facultativa
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.Facultativa
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.Facultativa

                    Case recinto_tipo_de_uso.Residencial_publico_Residencia_vivienda_hospedaxe_internado_G2
                        dotacion.eUso_previsto = Usos_previstos_dotacion.Residencial_publico
                        dotacion.sUso_previsto = "Residencial publico"
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.Facultativa
                        dotacion.eColumna_seca = Tipo_estado_dotacion.Facultativa
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.Facultativa
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.Facultativa

                    Case recinto_tipo_de_uso.Aparcamiento_alternativo
                        dotacion.eUso_previsto = Usos_previstos_dotacion.Aparcamiento
                        dotacion.sUso_previsto = "Aparcamiento"
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.Facultativa
                        dotacion.eColumna_seca = Tipo_estado_dotacion.Facultativa
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.Facultativa
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.No_se_especifica

                    Case recinto_tipo_de_uso.Administrativo
                        dotacion.eUso_previsto = Usos_previstos_dotacion.Administrativo
                        dotacion.sUso_previsto = "Administrativo"
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.Facultativa
                        dotacion.eColumna_seca = Tipo_estado_dotacion.Facultativa
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.Facultativa
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.No_se_especifica

                    Case recinto_tipo_de_uso.Docente
                        dotacion.eUso_previsto = Usos_previstos_dotacion.Docente
                        dotacion.sUso_previsto = "Docente"
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.Facultativa
                        dotacion.eColumna_seca = Tipo_estado_dotacion.Facultativa
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.Facultativa
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.No_se_especifica

                    Case recinto_tipo_de_uso.Comercial
                        dotacion.eUso_previsto = Usos_previstos_dotacion.Comercial
                        dotacion.sUso_previsto = "Comercial"
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.Facultativa
                        dotacion.eColumna_seca = Tipo_estado_dotacion.Facultativa
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.Facultativa
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.Facultativa
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.No_se_especifica

                    Case recinto_tipo_de_uso.Publica_concurrencia_estacions_transporte
                        dotacion.eUso_previsto = Usos_previstos_dotacion.Publica_concurrencia
                        dotacion.sUso_previsto = "Publica concurrencia"
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.Facultativa
                        dotacion.eColumna_seca = Tipo_estado_dotacion.Facultativa
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.Facultativa
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.No_se_especifica

                    Case recinto_tipo_de_uso.General
                        dotacion.eUso_previsto = Usos_previstos_dotacion.General
                        dotacion.sUso_previsto = "General"
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.Facultativa
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eColumna_seca = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.Facultativa
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.Facultativa
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.No_se_especifica

                    ' These two uses get exactly the same values as General.
                    Case recinto_tipo_de_uso.ND, recinto_tipo_de_uso.Publica_concurrencia_Outros_excepto_comercial 'o resto a GENERAL 
                        dotacion.eUso_previsto = Usos_previstos_dotacion.General
                        dotacion.sUso_previsto = "General"
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.Facultativa
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eColumna_seca = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.Facultativa
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.Facultativa
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.Facultativa
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.No_se_especifica

                End Select
                ' -------------------------------------------------#########
                dotacion.sTipo_dotacion = "Recinto"
                dotacion.eTipo_dotacion = Tipo_dotacion.Recinto
                dotacion.sNome_dotacion = recinto.Nome_recinto
                dotacion.ID_recinto = recinto.ID_recinto
                ' -1 marks that this record has no local; local records use -1 for ID_recinto the
                ' same way.
                dotacion.ID_local = -1

                ' Aniado ao array correspondente
                If recinto.bChequeado = True Then
                    ' Grows by one per stored item: the first ticked recinto makes j = 0 and a
                    ' one-slot array, the second makes j = 1 and keeps slot 0.
                    j = j + 1
                    If j = 0 Then
                        ReDim _dotacions_chequeadas(j)
                    Else
                        ReDim Preserve _dotacions_chequeadas(j)
                    End If
                    _dotacions_chequeadas(j) = dotacion
                Else
                    k = k + 1
                    If k = 0 Then
                        ReDim _dotacions_non_chequeadas(k)
                    Else
                        ReDim Preserve _dotacions_non_chequeadas(k)
                    End If
                    _dotacions_non_chequeadas(k) = dotacion
                End If
            Next recinto
        End If

        ' Locais
        If _locais.Locais IsNot Nothing Then
            ' Locais records are appended after the recintos ones, because j and k keep the values
            ' left by the recintos loop.
            For Each local As Tipo_local In _locais.Locais
                dotacion.dAltura_de_evacuacion_ascendente = 0
                dotacion.dAltura_de_evacuacion_descendente = 0
                ' Locais always carry a surface of 0 and zero evacuation heights.
                dotacion.dSuperficie = 0
                dotacion.sTipo_dotacion = "Local"

                ' Segundo o uso modificamos a dotacion. // NB sujeito a futuras revisions.
                Select Case local.eClasificacion_local
                    ' Public-concurrency locales and O_outros are treated as low or medium risk,
                    ' with only the portable extinguisher marked Facultativa.
                    Case Clasificacion_local.Local_de_publica_concurrencia, Clasificacion_local.O_outros
                        dotacion.sUso_previsto = "Locales de riesgo especial bajo o medio"
                        dotacion.eTipo_dotacion = Tipo_dotacion.Locales_de_riesgo_especial_baixo_ou_medio
                        dotacion.eUso_previsto = Usos_previstos_dotacion.Locales_de_reisgo_especial_bujo_ou_medio
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eColumna_seca = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.Facultativa
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.No_se_especifica

                    ' Every other classification is treated as high risk, with only fire hoses
                    ' marked Facultativa.
                    Case Else

                        dotacion.eTipo_dotacion = Tipo_dotacion.Locales_de_riesgo_especial_alto
                        dotacion.sUso_previsto = "Locales de riesgo especial alto"
                        dotacion.eUso_previsto = Usos_previstos_dotacion.Locales_de_riesgo_especial_alto
                        dotacion.eAscensor_de_emergencia = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eBocas_de_incendio = Tipo_estado_dotacion.Facultativa
                        dotacion.eColumna_seca = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eExtintor_portatil = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eHidrantes_exteriores = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eInstalacion_automatica_extincion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_alarma = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion = Tipo_estado_dotacion.No_se_especifica
                        dotacion.eSistema_deteccion_y_alarma = Tipo_estado_dotacion.No_se_especifica

                End Select

                dotacion.sNome_dotacion = local.Nome_local
                dotacion.ID_local = local.ID_local
                dotacion.ID_recinto = -1

                ' Aniado ao array correspondente
                If local.bChequeado = True Then
                    ' Example: with two ticked recintos j is already 1, so the first ticked local
                    ' lands at index 2.
                    j = j + 1
                    If j = 0 Then
                        ReDim _dotacions_chequeadas(j)
                    Else
                        ReDim Preserve _dotacions_chequeadas(j)
                    End If
                    _dotacions_chequeadas(j) = dotacion
                Else
                    k = k + 1
                    If k = 0 Then
                        ReDim _dotacions_non_chequeadas(k)
                    Else
                        ReDim Preserve _dotacions_non_chequeadas(k)
                    End If
                    _dotacions_non_chequeadas(k) = dotacion
                End If
            Next local
        End If

        ' Setting DialogResult closes a form shown with ShowDialog and returns OK to the caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Closes with Cancel without copying the ticks into the elements or rebuilding the Dotacion
    ''' arrays, although the internal state arrays and Modificado keep any changes made.
    ''' </summary>
    Private Sub Btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancelar.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
