' Shows a set of rooms as a vertical stack of room controls in Pnl_recintos and, for the selected
' room, its exits as a second stack of exit controls in Pnl_datos_saidas. Selecting a room
' rebuilds the exit stack from that room's stored data. Edits raised by the child controls are
' copied back into _recintos and into the matching room control, the exit checks run again, and
' the control raises its own events carrying the room and exit positions. While _cargando_datos is
' set during loading, several handlers skip setting _modificado or raising their outward events.
' The counters hold the last valid index, or -1 when empty, so each must stay one less than the
' length of the array it tracks, and adding or removing exits assumes the exit controls mirror the
' selected room's exit array slot by slot.
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras


Public Class Control_saidas_recinto
#Region "DECLARACIÓN DE EVENTOS"
    ''' <summary>
    ''' Every event passes this control and the room's index in _recintos.Recintos. The exit events
    ''' also pass the exit's index in that room's exit array, which is the same as the exit
    ''' control's Posicion.
    ''' </summary>
    Public Event Evento_cambiou_o_nome_dunha_saida(ByVal c As Control_saidas_recinto, ByVal pos_recinto As Integer, ByVal pos_saida As Integer)
    Public Event Evento_cambiou_o_tipo_dunha_saida(ByVal c As Control_saidas_recinto, ByVal pos_recinto As Integer, ByVal pos_saida As Integer)
    ''' <summary>
    ''' Also carries the new bE_porta value, so handlers do not have to read it back from the data.
    ''' </summary>
    Public Event Evento_cambiou_a_porta_dunha_saida(ByVal c As Control_saidas_recinto, ByVal pos_recinto As Integer, ByVal pos_saida As Integer, ByVal valor As Boolean)
    Public Event Evento_cambiou_os_ocupantes_dunha_saida(ByVal c As Control_saidas_recinto, ByVal pos_recinto As Integer, ByVal pos_saida As Integer)
    Public Event Evento_Cambiou_bAltura_de_evacuacion_no_recinto(ByVal c As Control_saidas_recinto, ByVal pos_recinto As Integer)
    Public Event Evento_Cambiou_bSalvar_altura_de_2_m_no_recinto(ByVal c As Control_saidas_recinto, ByVal pos_recinto As Integer)
    ''' <summary>
    ''' Passes the selected room's index and its ID_recinto, both read before the new exit is
    ''' announced.
    ''' </summary>
    Public Event Evento_Engadiuse_unha_saida(ByVal c As Control_saidas_recinto, ByVal pos_r As Integer, ByVal id_r As Integer)
    ''' <summary>
    ''' id_s is the index the removed exit held before the later exits were shifted down to fill the
    ''' gap.
    ''' </summary>
    Public Event Evento_Eliminouse_unha_saida(ByVal c As Control_saidas_recinto, ByVal pos_r As Integer, ByVal id_r As Integer, ByVal id_s As Integer)
#End Region
#Region "DECLARACIÓN DE VARIABLES"
    'controis de saidas
    Private _controles_saidas() As Control_datos_saida_recinto
    ''' <summary>
    ''' Runs parallel to _recintos.Recintos: slot i holds the control for room i, and that control's
    ''' Posicion is set to i.
    ''' </summary>
    Private _controis_recintos() As Control_recinto_saidas_datos
    ''' <summary>
    ''' Index into _controles_saidas, with -1 meaning no exit is selected; it is reset to -1
    ''' whenever the exit stack is cleared.
    ''' </summary>
    Private _posicion_saida_seleccionada As Integer = -1
    ''' <summary>
    ''' Index of the room whose exits are shown; -1 when none. Most handlers write into this room
    ''' rather than into the room of the control that raised the event.
    ''' </summary>
    Private _posicion_recinto_seleccionado As Integer = -1
    ''' <summary>
    ''' Last valid index in _controles_saidas, not a count: -1 means empty and the exit count is
    ''' this value plus one.
    ''' </summary>
    Private _numero_de_saidas As Integer = -1
    ''' <summary>
    ''' Last valid index in _controis_recintos and _recintos.Recintos; -1 when there are no rooms.
    ''' </summary>
    Private _numero_de_recintos As Integer = -1
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = Idiomas.IdiomasUtilidades.Idiomas.espanol
    ''' <summary>
    ''' Only stored and returned through Desactivar_control; the setter also enables or disables the
    ''' add and remove links.
    ''' </summary>
    Private _estado_control As Boolean = True
    ''' <summary>
    ''' Holds the room and exit data the control edits. The Recintos getter returns it, so it
    ''' collects every change made through the child controls.
    ''' </summary>
    Private _recintos As Recintos_novos
    ''' <summary>
    ''' Raised during bulk loads so handlers can tell loaded values apart from user edits. Nested
    ''' loaders save the old value and restore it only when it was False.
    ''' </summary>
    Private _cargando_datos As Boolean = False
    ''' <summary>
    ''' Set by user actions such as adding or removing exits or rooms, and by room flag changes made
    ''' outside a load.
    ''' </summary>
    Private _modificado As Boolean = False
    ''' <summary>
    ''' When False, assigning Recintos leaves the control and its data untouched.
    ''' </summary>
    Public Cargar_controis As Boolean = True

#End Region
#Region "PROPIEDADES"
    ''' <summary>
    ''' Obtén a posicion do recinto seleccionado no control
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Posicion_saida_seleccionado() As Integer
        Get
            Return _posicion_saida_seleccionada
        End Get
    End Property

    ''' <summary>
    ''' Obtén a posicion do recinto seleccionado no control
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Posicion_recinto_seleccionado() As Integer
        Get
            Return _posicion_recinto_seleccionado
        End Get
    End Property

    ''' <summary>
    ''' Obtén e establece os recintos e as suas saidas
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Recintos() As Recintos_novos
        Get
            ' Returns the control's own data, including every edit made since the last load.
            Return _recintos
        End Get
        Set(ByVal value As Recintos_novos)
            ' The value is never stored directly: Valeirar_control_recintos clears
            ' _recintos.Recintos and Cargar_recintos rebuilds it room by room through
            ' Engadir_recinto. The flag stops the handlers from treating that rebuild as a user
            ' change.
            _cargando_datos = True
            If Cargar_controis Then
                Valeirar_control_recintos()
                Cargar_recintos(value)
            End If
            _cargando_datos = False
        End Set
    End Property

    ''' <summary>
    ''' Establece o idioma no que se pintan os controis
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
            ' Reloads both information panels from the language-specific resources.
            Cargar_idioma(_idioma)
        End Set
    End Property

    ''' <summary>
    ''' Establece ou obtén se o control se pode modificar, para evitar que o usuario os modifique sin seleccionar un proxecto, ou calquera outro caso que se considere
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property Desactivar_control() As Boolean
        Get
            Return _estado_control
        End Get
        Set(ByVal value As Boolean)
            _estado_control = value
            ' Only the two links are affected; the child controls stay editable.
            Lkl_eliminar.Enabled = value
            Lkl_engadir.Enabled = value
        End Set
    End Property


    ''' <summary>
    ''' Obten e establece se se modificaron datos no control
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
        End Set
    End Property

    ''' <summary>
    ''' obten as saidas do recinto seleccionado
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Saidas() As Recinto_saidas
        Get
            ' Returns a new empty Recinto_saidas when no rooms are loaded or the selection is out
            ' of range, so callers only ever get the exits of the selected room.
            If _recintos.Recintos IsNot Nothing Then
                If _posicion_recinto_seleccionado > -1 And _posicion_recinto_seleccionado < _recintos.Recintos.Length Then
                    Return _recintos.Recintos(_posicion_recinto_seleccionado).Saidas
                Else
                    Return New Recinto_saidas
                End If
            Else
                Return New Recinto_saidas
            End If
        End Get
        Set(ByVal value As Recinto_saidas)

        End Set
    End Property

#End Region
#Region "CARGAR"
    ''' <summary>
    ''' Cargar_idioma
    ''' </summary>
    ''' <param name="idioma_actual"></param>
    ''' <remarks></remarks>
    Private Sub Cargar_idioma(ByVal idioma_actual As Idiomas.IdiomasUtilidades.Idiomas)
        ' For each information control, looks up the resource path by key and language and passes
        ' it with an empty title and text. rtf starts as the same empty string as titulo.
        Dim texto, ruta, titulo, rtf As String
        'obter a ruta co resource onde está gardado o arquivo
        ruta = Idiomas.IdiomasUtilidades.leer_arquivo_resx("info_saidas_recintos_01", _idioma, "DB_SI_rtfs", False)
        titulo = ""
        rtf = titulo
        texto = ""
        Control_informacion_01.Cargar_RTF(ruta, RichTextBoxStreamType.RichText, titulo, texto, rtf, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        'obter a ruta co resource onde está gardado o arquivo
        ruta = Idiomas.IdiomasUtilidades.leer_arquivo_resx("info_saidas_recintos_02", _idioma, "DB_SI_rtfs", False)
        titulo = ""
        rtf = titulo
        texto = ""
        Control_informacion_02.Cargar_RTF(ruta, RichTextBoxStreamType.RichText, titulo, texto, rtf, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

#End Region
#Region "RECINTOS"
    ''' <summary>
    ''' Cargar recintos no control
    ''' </summary>
    ''' <param name="rs">Estructura cun conxunto de recintos para cargar no control</param>
    ''' <remarks></remarks>
    Public Sub Cargar_recintos(ByVal rs As Recintos_novos)
        ' A room set with no array adds nothing. Every room goes through Engadir_recinto, so the
        ' last room added ends up as the selected one.
        If rs.Recintos IsNot Nothing Then
            For Each recinto In rs.Recintos
                Engadir_recinto(recinto)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Engade un recinto aos recintos do control 
    ''' </summary>
    ''' <param name="r"></param>
    ''' <remarks></remarks>
    Public Sub Engadir_recinto(ByVal r As Recinto_novo)
        Dim loc_control_recinto As Point
        ' The counter is raised first so it becomes the new slot's index. Index 0 uses a plain
        ' ReDim because the arrays are Nothing after a clear; later slots use ReDim Preserve and
        ' are placed right below the previous control. For example, a first control at (0,1) that
        ' is 40 high puts the second at (0,41).
        _numero_de_recintos += 1
        If _numero_de_recintos > 0 Then
            ReDim Preserve _controis_recintos(_numero_de_recintos)
            ReDim Preserve _recintos.Recintos(_numero_de_recintos)
            loc_control_recinto = New Point(0, _controis_recintos(_numero_de_recintos - 1).Location.Y + _controis_recintos(_numero_de_recintos - 1).Height)
        Else
            ReDim _controis_recintos(_numero_de_recintos)
            ReDim _recintos.Recintos(_numero_de_recintos)
            loc_control_recinto = New Point(0, 1)
        End If
        'engadir control de recinto
        _controis_recintos(_numero_de_recintos) = New Control_recinto_saidas_datos
        'situalo no panel de recintos
        Me.Pnl_recintos.Controls.Add(_controis_recintos(_numero_de_recintos))
        'situalo no lugar indicado
        _controis_recintos(_numero_de_recintos).Location = loc_control_recinto
        'pasarlle a posicion no recinto
        _controis_recintos(_numero_de_recintos).Posicion = _numero_de_recintos
        'definir este control como o seleccionado
        _posicion_recinto_seleccionado = _numero_de_recintos
        'asignarlle os manejadores adecuados
        AddHandler _controis_recintos(_numero_de_recintos).Evento_cambiou_ccf_01, AddressOf Handler_Cambiou_bSalvar_altura_de_2_m_no_recinto
        AddHandler _controis_recintos(_numero_de_recintos).Evento_cambiou_ccf_02, AddressOf Handler_Cambiou_bAltura_de_evacuacion_no_recinto
        AddHandler _controis_recintos(_numero_de_recintos).Evento_elemento_seleccionado, AddressOf Seleccionouse_un_recinto
        'Set local control values
        _recintos.Recintos(_numero_de_recintos) = r
        _controis_recintos(_numero_de_recintos).Recinto = r
        _controis_recintos(_numero_de_recintos).idioma = _idioma
        'seleccionar o control
        _controis_recintos(_numero_de_recintos).Seleccionado = True
        _controis_recintos(_numero_de_recintos).Txt_nome_recinto.Focus()
        ' Runs the exit checks for the new room, which is now the selected one, so its warning
        ' control starts out correct.
        Comprobar_os_datos_das_saidas_do_recinto()
    End Sub

    ''' <summary>
    ''' Elimina un recinto do control 
    ''' </summary>
    ''' <param name="pos_recinto"></param>
    ''' <remarks></remarks>
    Public Sub Eliminar_recinto(ByVal pos_recinto As Integer)
        ' Valid positions are 0 to _numero_de_recintos. Every later control and room moves down
        ' one slot and takes over the location of the one before it.
        If pos_recinto > -1 And pos_recinto <= _numero_de_recintos Then
            ' The removed control's location is kept so the first shifted control takes exactly
            ' its place.
            Dim loc_control_recinto As Point = _controis_recintos(pos_recinto).Location
            'eliminar o control ao que se lle pide
            Pnl_recintos.Controls.Remove(Me._controis_recintos(pos_recinto))
            'comprobar o número de saídas
            _numero_de_recintos -= 1
            'recolocar as saídas
            If _numero_de_recintos > -1 Then
                For i = pos_recinto To _numero_de_recintos
                    'recolocar o control no seu lugar , IDs e controis
                    Me._controis_recintos(i) = _controis_recintos(i + 1)
                    ' Each shifted room's ID_recinto is lowered by one, both in the control and in
                    ' the data.
                    _controis_recintos(i).ID_recinto -= 1
                    _recintos.Recintos(i + 1).ID_recinto -= 1
                    _recintos.Recintos(i) = _recintos.Recintos(i + 1)
                    _controis_recintos(i).Posicion = i
                    _controis_recintos(i).Location = loc_control_recinto
                    ' Slot i+1 still holds the same control just copied into slot i, so its height
                    ' gives the next Y position.
                    loc_control_recinto = New Point(loc_control_recinto.X, loc_control_recinto.Y + _controis_recintos(i + 1).Height)
                Next
                ReDim Preserve Me._controis_recintos(_numero_de_recintos)
                ReDim Preserve _recintos.Recintos(_numero_de_recintos)
            Else
                ' Removing the last room leaves the counter at -1, so everything is cleared
                ' instead of shifted.
                Valeirar_control_recintos()
            End If
            ' When the removed room was the selected one, or no rooms are left, the exit stack is
            ' cleared and nothing is selected. When the removed room came before the selected one,
            ' the index drops by one so it still points at the same room.
            If pos_recinto = _posicion_recinto_seleccionado Or _numero_de_recintos = -1 Then
                Valeirar_control_saidas()
                TransPanel.ocultar_des()
                TransPanel.Visible = False
                _posicion_recinto_seleccionado = -1
            ElseIf pos_recinto < _posicion_recinto_seleccionado Then
                _posicion_recinto_seleccionado -= 1
            End If
            ' Focus moves to the control that now fills the removed slot, or to the last control
            ' when the removed room was at the end.
            If pos_recinto < _numero_de_recintos Then
                _controis_recintos(pos_recinto).Txt_nome_recinto.Focus()
            ElseIf _numero_de_recintos > -1 Then
                _controis_recintos(_numero_de_recintos).Txt_nome_recinto.Focus()
            End If
            ' Set through the property even if a load is in progress.
            Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Metodo usado para sacar un recinto
    ''' </summary>
    ''' <param name="c"></param>
    ''' <remarks></remarks>
    Private Sub Seleccionouse_un_recinto(ByVal c As Control_recinto_saidas_datos)
        'guardar os datos
        Dim estado As Boolean
        ' The child's Posicion is its index in both parallel arrays.
        _posicion_recinto_seleccionado = c.Posicion
        ' The current flag is saved so that a selection made during an outer load does not clear
        ' that load's flag.
        estado = _cargando_datos
        'deseleccionar os demais recintos
        For i = 0 To Me._numero_de_recintos
            ' Only the clicked room stays marked as selected.
            If i <> c.Posicion Then Me._controis_recintos(i).Seleccionado = False
        Next
        If _posicion_recinto_seleccionado > -1 And _posicion_recinto_seleccionado < _recintos.Recintos.Length Then
            _cargando_datos = True
            TransPanel.ocultar_des()
            TransPanel.Visible = False
            TransPanel.mostrar_des()
            TransPanel.Visible = True
            Lbl_nom_recinto.Text = _recintos.Recintos(_posicion_recinto_seleccionado).Nome_recinto
            ' Rebuilds the exit controls from the stored room, with the label above showing the
            ' room's name.
            Cargar_saidas(_recintos.Recintos(_posicion_recinto_seleccionado))
            ' The flag is put back to False only if it was False on entry.
            If Not estado Then _cargando_datos = False
        End If
    End Sub

    ''' <summary>
    ''' Xestiona o cambio no recinto 
    ''' </summary>
    ''' <param name="c"></param>
    ''' <remarks></remarks>
    Private Sub Handler_Cambiou_bAltura_de_evacuacion_no_recinto(ByVal c As Control_recinto_saidas_datos)
        ' Writes into the room at _posicion_recinto_seleccionado, not at c.Posicion, so the
        ' control raising the event is taken to be the selected one.
        _recintos.Recintos(_posicion_recinto_seleccionado).bAltura_de_evacuacion = c.Recinto.bAltura_de_evacuacion
        Comprobar_os_datos_das_saidas_do_recinto()
        ' The change is marked as a modification only outside a load, but the outward event is
        ' raised in both cases.
        If Not Me._cargando_datos Then Me._modificado = True
        RaiseEvent Evento_Cambiou_bAltura_de_evacuacion_no_recinto(Me, _posicion_recinto_seleccionado)
    End Sub

    ''' <summary>
    ''' Xestiona o cambio no recinto 
    ''' </summary>
    ''' <param name="c"></param>
    ''' <remarks></remarks>
    Private Sub Handler_Cambiou_bSalvar_altura_de_2_m_no_recinto(ByVal c As Control_recinto_saidas_datos)
        ' Same pattern as the evacuation-height handler: copy the flag into the selected room,
        ' re-check, mark the change outside a load, then raise the event.
        _recintos.Recintos(_posicion_recinto_seleccionado).bSalvar_altura_de_2_m = c.Recinto.bSalvar_altura_de_2_m
        Comprobar_os_datos_das_saidas_do_recinto()
        If Not Me._cargando_datos Then Me._modificado = True
        RaiseEvent Evento_Cambiou_bSalvar_altura_de_2_m_no_recinto(Me, _posicion_recinto_seleccionado)
    End Sub

    ''' <summary>
    ''' Valeirar o control de recintos
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Valeirar_control_recintos()
        ' The room controls are taken out of the panel but not disposed, and the exit stack is
        ' left as it is. Once the data array is Nothing and the counter is -1, the next
        ' Engadir_recinto starts from slot 0.
        If Me._controis_recintos IsNot Nothing Then
            For i = 0 To Me._controis_recintos.Length - 1
                Pnl_recintos.Controls.Remove(Me._controis_recintos(i))
            Next
        End If
        TransPanel.ocultar_des()
        TransPanel.Visible = False
        _recintos.Recintos = Nothing
        _numero_de_recintos = -1
        _posicion_recinto_seleccionado = -1
        _controis_recintos = Nothing
    End Sub

    ''' <summary>
    ''' Asigna un nome de uso minimo en funcion do tipo de uso do recinto
    ''' </summary>
    ''' <param name="r"></param>
    ''' <remarks></remarks>
    Public Sub Calcular_mini_uso(ByRef r As Recinto_novo)
        'establubir o mini uso
        r.sRecinto_mini_uso = r.sRecinto_uso
        ' One exit: only dRecinto_lonxitude_max_DBSI is set, and
        ' dRecinto_lonxitude_max_dos_recorridos_DBSI keeps its old value. For example, a Docente
        ' room in zona primaria gets "Enseñanza primaria" and 30.
        If r.iNumero_de_salidas = 1 Then
            Select Case r.eRecinto_uso
                Case recinto_tipo_de_uso.Docente
                    Select Case r.eRecinto_zona_de_actividade
                        Case recinto_zona_actividade.primaria
                            r.sRecinto_mini_uso = "Enseñanza primaria"
                            r.dRecinto_lonxitude_max_DBSI = 30
                        Case recinto_zona_actividade.escuela_infantil
                            r.sRecinto_mini_uso = "Escuela infantil"
                            r.dRecinto_lonxitude_max_DBSI = 30
                        Case Else
                            r.sRecinto_mini_uso = "Caso general"
                            r.dRecinto_lonxitude_max_DBSI = 25
                    End Select
                ' Keeps the copied usage name and only sets the length, to 35.
                Case recinto_tipo_de_uso.Residencial_publico
                    r.dRecinto_lonxitude_max_DBSI = 35
                Case Else
                    'a todos os recintos que non estean definidos.
                    r.sRecinto_mini_uso = "Caso general"
                    r.dRecinto_lonxitude_max_DBSI = 25
            End Select
        ElseIf r.iNumero_de_salidas > 1 Then
            Select Case r.eRecinto_uso
                Case recinto_tipo_de_uso.Docente
                    Select Case r.eRecinto_zona_de_actividade
                        Case recinto_zona_actividade.primaria
                            r.sRecinto_mini_uso = "Enseñanza primaria"
                            r.dRecinto_lonxitude_max_DBSI = 30
                            r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                        Case recinto_zona_actividade.escuela_infantil
                            r.sRecinto_mini_uso = "Escuela infantil"
                            r.dRecinto_lonxitude_max_DBSI = 30
                            r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                        Case Else
                            r.sRecinto_mini_uso = "Caso general"
                            r.dRecinto_lonxitude_max_DBSI = 50
                            r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                    End Select
                ' These three uses keep the copied usage name and only set the two lengths.
                Case recinto_tipo_de_uso.Residencial_publico
                    r.dRecinto_lonxitude_max_DBSI = 50
                    r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 35
                Case recinto_tipo_de_uso.Residencial_vivenda
                    r.dRecinto_lonxitude_max_DBSI = 35
                    r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                Case recinto_tipo_de_uso.Pblc_concdta
                    r.dRecinto_lonxitude_max_DBSI = 35
                    r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                Case Else
                    'a todos os recintos que non estean definidos.
                    r.sRecinto_mini_uso = "Caso general"
                    r.dRecinto_lonxitude_max_DBSI = 50
                    r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
            End Select
        End If
    End Sub
#End Region
#Region "SAIDAS"
    ''' <summary>
    ''' Carga as saidas no control
    ''' </summary>
    ''' <param name="r"></param>
    ''' <remarks></remarks>
    Private Sub Cargar_saidas(ByVal r As Recinto_novo)
        ' The flag is saved and raised so the exit handlers triggered while the controls are
        ' rebuilt raise no outward events.
        Dim estado As Boolean = _cargando_datos
        _cargando_datos = True
        Valeirar_control_saidas()
        If r.Saidas.saidas IsNot Nothing Then
            For i = 0 To r.Saidas.saidas.Length - 1
                ' Each exit passes through Engadir_saida, which numbers it by its index and makes
                ' it the selected control.
                Engadir_saida(r.Saidas.saidas(i))
            Next
        End If
        Comprobar_os_datos_das_saidas_do_recinto()
        ' The total is taken from the rebuilt exit controls, not from r.
        Txt_Total_recinto.Text = Calcular_o_numero_de_persoas_das_saidas()
        If Not estado Then _cargando_datos = False
    End Sub

    ''' <summary>
    ''' Engade unha saida ao control
    ''' </summary>
    ''' <param name="s">saida a engadir</param>
    ''' <remarks></remarks>
    Private Sub Engadir_saida(ByVal s As Recinto_saida)
        ' Nothing is added unless a valid room is selected. The new control's index is also the
        ' exit's index in that room's exit array, and every handler relies on that match.
        Dim pos As Integer = _posicion_recinto_seleccionado
        Dim loc_control_recinto As Point

        If pos > -1 And pos < _recintos.Recintos.Length Then
            'engadir a saida
            _numero_de_saidas += 1
            ' Index 0 needs a fresh ReDim because the array is Nothing after
            ' Valeirar_control_saidas; later indexes keep the existing controls.
            If _numero_de_saidas = 0 Then
                ReDim Me._controles_saidas(_numero_de_saidas)
            Else
                ReDim Preserve Me._controles_saidas(_numero_de_saidas)
            End If

            'Buscar o novo punto de inicio para a saida
            If _numero_de_saidas > 0 Then
                ' Each exit is stacked directly under the previous exit control's bottom edge; the
                ' first starts at Y = 1.
                loc_control_recinto = New Point(0, Me._controles_saidas(_numero_de_saidas - 1).Location.Y + Me._controles_saidas(_numero_de_saidas - 1).Height)
            Else
                loc_control_recinto = New Point(0, 1)
            End If
            ' Id_saida is set to the slot index before the exit is handed to the control.
            s.Id_saida = _numero_de_saidas
            'engadir control de recinto
            Me._controles_saidas(_numero_de_saidas) = New Control_datos_saida_recinto
            'situalo no panel de saidas
            Me.Pnl_datos_saidas.Controls.Add(Me._controles_saidas(_numero_de_saidas))
            'situalo no lugar indicado
            Me._controles_saidas(_numero_de_saidas).Location = loc_control_recinto
            'pasarlle a posicion no recinto
            Me._controles_saidas(_numero_de_saidas).Posicion = _numero_de_saidas
            'asignarlle os manejadores adecuados
            AddHandler Me._controles_saidas(_numero_de_saidas).Evento_Cambiou_o_tipo_da_saida, AddressOf Handler_cambiou_o_tipo_dunha_saida
            AddHandler Me._controles_saidas(_numero_de_saidas).Evento_Cambiou_o_nome_da_saida, AddressOf Handler_cambiou_o_nome_dunha_saida
            AddHandler Me._controles_saidas(_numero_de_saidas).Evento_Cambiou_os_ocupantes_da_saida, AddressOf Handler_cambiou_os_ocupantes_dunha_saida
            ' Handler_Saida_seleccionada uses the control's Posicion to deselect all the other
            ' exits.
            AddHandler Me._controles_saidas(_numero_de_saidas).Evento_elemento_seleccionado, AddressOf Handler_Saida_seleccionada
            AddHandler Me._controles_saidas(_numero_de_saidas).Evento_Cambiou_porta_da_saida, AddressOf Handler_cambiou_a_porta_dunha_saida

            ' The exit data is assigned after the handlers are wired, so events raised by this
            ' assignment reach them.
            Me._controles_saidas(_numero_de_saidas).Saida = s
            Me._controles_saidas(_numero_de_saidas).idioma = _idioma
            'seleccionar o control
            Me._controles_saidas(_numero_de_saidas).Seleccionado = True
            Me._controles_saidas(_numero_de_saidas).Txt_nome_saida.Focus()
            ' With at least one exit present, the remove link is enabled again.
            Lkl_eliminar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Manexa a saida seleccionada
    ''' </summary>
    ''' <param name="c">control da saida</param>
    ''' <remarks></remarks>
    Private Sub Handler_Saida_seleccionada(ByVal c As Control_datos_saida_recinto)
        'seleccionala visualmente
        _posicion_saida_seleccionada = c.Posicion
        If _controles_saidas IsNot Nothing Then
            If _posicion_saida_seleccionada > -1 And _posicion_saida_seleccionada < _controles_saidas.Length Then
                'facer que soamente este seleccionada a saida seleccionada
                For i = 0 To _controles_saidas.Length - 1
                    ' Every other exit control is cleared so that only the clicked one is shown as
                    ' selected.
                    If i <> c.Posicion Then Me._controles_saidas(i).Seleccionado = False
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Manexa o cambio no número de persoas
    ''' </summary>
    ''' <param name="c"></param>
    ''' <remarks></remarks>
    Private Sub Handler_cambiou_os_ocupantes_dunha_saida(ByVal c As Control_datos_saida_recinto)
        ' The room index and the exit index are both checked against the stored arrays before
        ' anything is written.
        Dim pos_r = _posicion_recinto_seleccionado
        If pos_r > -1 And pos_r < _recintos.Recintos.Length Then
            Dim pos_s = c.Posicion
            If pos_s > -1 And pos_s < _recintos.Recintos(pos_r).Saidas.saidas.Length Then
                'cambiar o número de persoas no proxecto
                _recintos.Recintos(pos_r).Saidas.saidas(pos_s).iSaida_ocupantes = c.Saida.iSaida_ocupantes
                'cambiamolo tamén nos recintos do control
                Me._controis_recintos(pos_r).Saidas.saidas(pos_s).iSaida_ocupantes = c.Saida.iSaida_ocupantes
                ' The total and the occupancy warnings are refreshed before the event is raised,
                ' so listeners see the updated state.
                Txt_Total_recinto.Text = Calcular_o_numero_de_persoas_das_saidas()
                Comprobar_os_datos_das_saidas_do_recinto()
                ' No event is raised while data is loading, because those values come from the
                ' data rather than from the user.
                If Not _cargando_datos Then RaiseEvent Evento_cambiou_os_ocupantes_dunha_saida(Me, pos_r, pos_s)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Manexa o cambio de nome na saida ,
    ''' propaga o evento para os seus propietarios
    ''' </summary>
    ''' <param name="c"></param>
    ''' <remarks></remarks>
    Private Sub Handler_cambiou_o_nome_dunha_saida(ByVal c As Control_datos_saida_recinto)
        Dim pos_r = _posicion_recinto_seleccionado
        If pos_r > -1 And pos_r < _recintos.Recintos.Length Then
            Dim pos_s = c.Posicion
            If pos_s > -1 And pos_s < _recintos.Recintos(pos_r).Saidas.saidas.Length Then
                ' Same two-copy update as for occupants. Name changes do not touch the warnings,
                ' so no re-check runs here.
                _recintos.Recintos(pos_r).Saidas.saidas(pos_s).sSaida_nome = c.Saida.sSaida_nome
                'cambiámolo tamén nos controis de recintos
                Me._controis_recintos(pos_r).Saidas.saidas(pos_s).sSaida_nome = c.Saida.sSaida_nome
                If Not _cargando_datos Then RaiseEvent Evento_cambiou_o_nome_dunha_saida(Me, pos_r, pos_s)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Manexa o cambio de tipo na saida ,
    ''' propaga o evento para os seus propietarios
    ''' </summary>
    ''' <param name="c"></param>
    ''' <remarks></remarks>
    Private Sub Handler_cambiou_o_tipo_dunha_saida(ByVal c As Control_datos_saida_recinto)
        Dim pos_r = _posicion_recinto_seleccionado
        If pos_r > -1 And pos_r < _recintos.Recintos.Length Then
            Dim pos_s = c.Posicion
            If pos_s > -1 And pos_s < _recintos.Recintos(pos_r).Saidas.saidas.Length Then
                ' Both the text and the enum form of the type are copied, because the type can
                ' affect the warnings and the re-check below.
                _recintos.Recintos(pos_r).Saidas.saidas(pos_s).sSaida_tipo = c.Saida.sSaida_tipo
                _recintos.Recintos(pos_r).Saidas.saidas(pos_s).eSaida_tipo = c.Saida.eSaida_tipo
                'cambiámolo tamén nos controis de recintos
                Me._controis_recintos(pos_r).Saidas.saidas(pos_s).sSaida_tipo = c.Saida.sSaida_tipo
                Me._controis_recintos(pos_r).Saidas.saidas(pos_s).eSaida_tipo = c.Saida.eSaida_tipo
                Comprobar_os_datos_das_saidas_do_recinto()
                If Not _cargando_datos Then RaiseEvent Evento_cambiou_o_tipo_dunha_saida(Me, pos_r, pos_s)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Manexa o cambio de porta na saida ,
    ''' propaga o evento para os seus propietarios
    ''' </summary>
    ''' <param name="c"></param>
    ''' <remarks></remarks>
    Private Sub Handler_cambiou_a_porta_dunha_saida(ByVal c As Control_datos_saida_recinto)
        Dim pos_r = _posicion_recinto_seleccionado
        If pos_r > -1 And pos_r < _recintos.Recintos.Length Then
            Dim pos_s = c.Posicion
            If pos_s > -1 And pos_s < _recintos.Recintos(pos_r).Saidas.saidas.Length Then
                ' The door flag goes into both copies, and the new value is also passed along with
                ' the outward event.
                _recintos.Recintos(pos_r).Saidas.saidas(pos_s).bE_porta = c.Saida.bE_porta
                'cambiámolo tamén nos controis de recintos
                Me._controis_recintos(pos_r).Saidas.saidas(pos_s).bE_porta = c.Saida.bE_porta
                Comprobar_os_datos_das_saidas_do_recinto()
                If Not _cargando_datos Then RaiseEvent Evento_cambiou_a_porta_dunha_saida(Me, pos_r, pos_s, c.Saida.bE_porta)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Comproba que as saídas definidas teñan un número suficiente de salidas
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Comprobar_os_datos_das_saidas_do_recinto()
        ' Works out two warnings for the selected room. Control_advertencia_03 appears when the
        ' exits' occupants add up to less than the room's expected occupancy. The room control's
        ' Control_advertencia_01 covers a missing exit or a single exit that is not enough. The 03
        ' text is then merged into 01 so that the room shows both.
        Dim tmp_saida_ocupantes_totais As Integer
        Dim ocupantes_total As Boolean = False
        ' The message is cleared up front; later code uses an empty message to mean the 03 check
        ' passed.
        Control_advertencia_03.mensaxe = ""
        If _recintos.Recintos IsNot Nothing Then
            If _posicion_recinto_seleccionado > -1 And _posicion_recinto_seleccionado < _recintos.Recintos.Length Then
                'comprobar o total das saidas
                If _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas IsNot Nothing Then
                    tmp_saida_ocupantes_totais = 0
                    For j = 0 To _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas.Length - 1
                        ' Adds up the stored occupants. For example, a room of 120 people with
                        ' exits of 50 and 60 totals 110, which is below 120, so the warning shows.
                        tmp_saida_ocupantes_totais += _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas(j).iSaida_ocupantes
                    Next
                    ' The test uses >=, so a total exactly equal to the room's people passes.
                    If tmp_saida_ocupantes_totais >= _recintos.Recintos(_posicion_recinto_seleccionado).iRecinto_num_persoas Then ocupantes_total = True
                    If ocupantes_total Then
                        Control_advertencia_03.Visible = False
                    Else
                        Control_advertencia_03.Visible = True
                        Control_advertencia_03.mensaxe = "ADVERTENCIA: 'La ocupación no puede ser inferior a la ocupación prevista'"
                    End If
                Else
                    Control_advertencia_03.Visible = False
                End If
                'reset the value
                _controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.mensaxe = ""
                ' With no exit array, the missing-exit text is shown and the merge below is
                ' skipped, leaving 03 hidden with an empty message.
                If _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas Is Nothing Then
                    Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = True
                    Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.mensaxe = "ADVERTENCIA: Hay que definir al menos una salida por recinto."
                Else
                    ' A length of 0 from an empty array falls into the same branch as a single
                    ' exit.
                    Select Case _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas.Length
                        Case Is <= 1
                            ' Without bAltura_de_evacuacion, a single exit is always flagged,
                            ' whatever the occupancy.
                            If Not _recintos.Recintos(_posicion_recinto_seleccionado).bAltura_de_evacuacion Then
                                Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = True
                                Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.mensaxe = "ADVERTENCIA: 'Con esta ocupación será necesaria más de una salida'."
                            Else
                                Select Case _recintos.Recintos(_posicion_recinto_seleccionado).eRecinto_uso
                                    Case recinto_tipo_de_uso.Residencial_vivenda
                                        ' Residencial_vivenda allows a single exit up to 500
                                        ' people; 501 or more triggers the warning.
                                        If _recintos.Recintos(_posicion_recinto_seleccionado).iRecinto_num_persoas > 500 Then
                                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = True
                                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.mensaxe = "ADVERTENCIA: 'Con esta ocupación será necesaria más de una salida'."
                                        Else
                                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = False
                                        End If
                                    Case recinto_tipo_de_uso.Docente
                                        'pa o uso docente primaria e infantil soo pode ter unha saida
                                        Select Case _recintos.Recintos(_posicion_recinto_seleccionado).eRecinto_zona_de_actividade
                                            ' Docente rooms in primaria or escuela_infantil are
                                            ' flagged above 50 people, while other Docente zones
                                            ' are never flagged here.
                                            Case recinto_zona_actividade.primaria, recinto_zona_actividade.escuela_infantil
                                                If _recintos.Recintos(_posicion_recinto_seleccionado).iRecinto_num_persoas > 50 Then
                                                    Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = True
                                                    Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.mensaxe = "ADVERTENCIA: 'Con esta ocupación será necesaria más de una salida'."
                                                Else
                                                    Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = False
                                                End If
                                            Case Else
                                                Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = False
                                        End Select


                                    Case Else
                                        ' For other uses, more than 50 people is flagged when
                                        ' bSalvar_altura_de_2_m is set, and more than 100 is
                                        ' flagged either way. For example, 80 people with the flag
                                        ' off shows no warning, while 120 people always shows one.
                                        If _recintos.Recintos(_posicion_recinto_seleccionado).iRecinto_num_persoas > 50 And _recintos.Recintos(_posicion_recinto_seleccionado).bSalvar_altura_de_2_m Then
                                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = True
                                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.mensaxe = "ADVERTENCIA: 'Con esta ocupación será necesaria más de una salida'."
                                        ElseIf _recintos.Recintos(_posicion_recinto_seleccionado).iRecinto_num_persoas > 100 Then
                                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = True
                                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.mensaxe = "ADVERTENCIA: 'Con esta ocupación será necesaria más de una salida'."
                                        Else
                                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = False
                                        End If
                                End Select
                            End If
                        ' Two or more exits never trigger the single-exit warning.
                        Case Else
                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = False
                    End Select
                    'estabflecer o mensaxe final conxunto(mau, master. moi mau)
                    If Control_advertencia_03.mensaxe <> "" Then
                        If Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible Then
                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.mensaxe &= Environment.NewLine & Control_advertencia_03.mensaxe
                        Else
                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.Visible = True
                            Me._controis_recintos(_posicion_recinto_seleccionado).Control_advertencia_01.mensaxe = Control_advertencia_03.mensaxe
                        End If
                    End If
                End If
            End If
        End If
        ' Runs even when no room is selected; with no exit controls the total is 0.
        Txt_Total_recinto.Text = Calcular_o_numero_de_persoas_das_saidas()

    End Sub

    ''' <summary>
    ''' Obten unha saida territorio
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get_saida_valeira(ByVal num_persoas As Integer) As Recinto_saida
        ' Builds a generic exit with no door whose occupants and expected occupancy both equal
        ' num_persoas. A room's first new exit therefore covers all of its people: a room of 40
        ' gives an exit of 40, which clears the occupancy warning.
        Dim s As New Tipos_de_datos.Estructuras.Recinto_saida
        s.sSaida_nome = ""
        s.sSaida_tipo = "Salida de recinto"
        s.iSaida_ocupacion_prevista = num_persoas
        s.eSaida_tipo = recinto_tipo_saida.Generico
        s.iSaida_ocupantes = num_persoas
        s.iSaida_ocupacion_prevista = num_persoas
        s.bE_porta = False
        Return s
    End Function

    ''' <summary>
    ''' Engadir unha saida
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Lkl_engadir_saida_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_engadir.LinkClicked
        'comprobar o número de saidas
        If _recintos.Recintos IsNot Nothing Then
            If _posicion_recinto_seleccionado > -1 And _posicion_recinto_seleccionado < _recintos.Recintos.Length Then

                ' tam is the next free exit index, taken from the control's counter. This assumes
                ' the exit controls match the selected room's exit array in length. For example, 2
                ' exit controls (counter 1) give tam 2, an array of length 3 and
                ' iNumero_de_salidas 3.
                Dim tam As Integer = _numero_de_saidas + 1
                Dim idr As Integer = _recintos.Recintos(_posicion_recinto_seleccionado).ID_recinto
                Dim s As Tipos_de_datos.Estructuras.Recinto_saida
                'redimensionar o array de recintos
                If tam > 0 Then
                    ReDim Preserve _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas(tam)
                Else
                    ReDim _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas(tam)
                End If
                'engadir a saida a o recinto
                s = Me.Get_saida_valeira(CInt(_recintos.Recintos(_posicion_recinto_seleccionado).iRecinto_num_persoas))
                _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas(tam) = s
                _recintos.Recintos(_posicion_recinto_seleccionado).iNumero_de_salidas = tam + 1
                Engadir_saida(s)
                ' The room control gets the updated exit set, so its copy also holds the new exit.
                _controis_recintos(_posicion_recinto_seleccionado).Saidas = _recintos.Recintos(_posicion_recinto_seleccionado).Saidas
                ' The exit count has changed, so the usage name and the lengths are worked out
                ' again.
                Calcular_mini_uso(_recintos.Recintos(_posicion_recinto_seleccionado))
                Comprobar_os_datos_das_saidas_do_recinto()
                ' Set directly, and the event is raised whether or not data is loading.
                _modificado = True
                RaiseEvent Evento_Engadiuse_unha_saida(Me, _posicion_recinto_seleccionado, idr)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Eliminar unha saida
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Lkl_eliminar_saida_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_eliminar.LinkClicked

        ' Only acts when an exit is selected and its index is in 0 to _numero_de_saidas.
        Dim pos = _posicion_saida_seleccionada
        If pos > -1 And pos <= _numero_de_saidas Then
            Dim loc_control_recinto As Point = _controles_saidas(pos).Location
            ' The room ID is read before any array is changed, so it can be passed with the event
            ' at the end.
            Dim idr As Integer = _recintos.Recintos(_posicion_recinto_seleccionado).ID_recinto

            'eliminar o control ao que se lle pide
            Pnl_datos_saidas.Controls.Remove(Me._controles_saidas(pos))
            'comprobar o número de saídas
            _numero_de_saidas -= 1
            'recolocar as saídas
            If _numero_de_saidas > -1 Then
                ' Worked case: with exits 0 to 2 and pos 0, the counter becomes 1, the loop moves
                ' 1 into 0 and 2 into 1, and both arrays are trimmed to length 2.
                For i = pos To _numero_de_saidas
                    'recolocar o control no seu lugar , IDs e controis
                    Me._controles_saidas(i) = _controles_saidas(i + 1)
                    Me._controles_saidas(i).Posicion = i
                    ' The stored exit in each slot is rebuilt from the shifted control's Saida, so
                    ' the data follows the controls.
                    _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas(i) = _controles_saidas(i + 1).Saida
                    _controles_saidas(i).Location = loc_control_recinto
                    ' Slot i+1 still holds the control just moved into slot i, so its height sets
                    ' the next Y position.
                    loc_control_recinto = New Point(loc_control_recinto.X, loc_control_recinto.Y + _controles_saidas(i + 1).Height)
                Next
                'volver redimensiona-los arrays
                ReDim Preserve Me._controles_saidas(_numero_de_saidas)
                ReDim Preserve _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas(_numero_de_saidas)
                _controis_recintos(_posicion_recinto_seleccionado).Saidas = _recintos.Recintos(_posicion_recinto_seleccionado).Saidas
            Else
                'valeirarlle o array de saidas
                'en caso de non ter nada
                Valeirar_control_saidas()
                _recintos.Recintos(_posicion_recinto_seleccionado).Saidas.saidas = Nothing
                _controis_recintos(_posicion_recinto_seleccionado).Saidas = New Tipos_de_datos.Estructuras.Recinto_saidas
            End If
            ' The stored count is the new counter plus one, which is 0 when the last exit was
            ' removed.
            _recintos.Recintos(_posicion_recinto_seleccionado).iNumero_de_salidas = _numero_de_saidas + 1
            ' Focus moves to the exit now in the removed slot, or to the last exit when the
            ' removed one was at the end.
            If pos <= _numero_de_saidas And pos > -1 Then
                _controles_saidas(pos).Txt_nome_saida.Focus()
            ElseIf _numero_de_saidas > -1 Then
                _controles_saidas(_numero_de_saidas).Txt_nome_saida.Focus()
            End If
            ' The remove link is disabled once no exit controls are left.
            If _controles_saidas Is Nothing Then
                Lkl_eliminar.Enabled = False
            Else
                Lkl_eliminar.Enabled = True
            End If
            Calcular_mini_uso(_recintos.Recintos(_posicion_recinto_seleccionado))
            Comprobar_os_datos_das_saidas_do_recinto()
            _modificado = True
            ' pos is the removed exit's former index.
            RaiseEvent Evento_Eliminouse_unha_saida(Me, _posicion_recinto_seleccionado, idr, pos)
        End If
    End Sub

    ''' <summary>
    ''' Calcula o número de persoas entre todas as saidas
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Calcular_o_numero_de_persoas_das_saidas() As Double
        ' Sums occupants from the exit controls' Saida rather than from _recintos, so it reflects
        ' what is on screen; with no controls it returns 0. Callers assign the Double to a Text
        ' property through implicit conversion.
        Dim total As Double = 0
        If _controles_saidas IsNot Nothing Then
            For i = 0 To Me._controles_saidas.Length - 1
                total += Me._controles_saidas(i).Saida.iSaida_ocupantes
            Next
        End If
        Return total
    End Function

    ''' <summary>
    ''' Valeirar o control de saidas
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Valeirar_control_saidas()
        ' The Contains check is needed because the removal path may already have taken the control
        ' out of the panel. Each control is then disposed either way.
        If Me._controles_saidas IsNot Nothing Then
            For i = 0 To Me._controles_saidas.Length - 1
                'eliminar o control ao que se lle pide
                If Me.Pnl_datos_saidas.Contains(Me._controles_saidas(i)) Then Pnl_datos_saidas.Controls.Remove(Me._controles_saidas(i))
                Me._controles_saidas(i).Dispose()
            Next
        End If
        ' The counter, the array and the exit selection go back to their empty state, so the next
        ' Engadir_saida starts at index 0.
        _numero_de_saidas = -1
        _controles_saidas = Nothing
        _posicion_saida_seleccionada = -1
        Txt_Total_recinto.Text = "0"
    End Sub

#End Region
#Region "MODIFICAR DATOS EXTERNOS"
    ''' <summary>
    ''' modificar o nome do recinto
    ''' </summary>
    ''' <param name="rec">Novo recinto que substitue ao anterior</param>
    ''' <param name="pos_recinto">Posicion do recinto a modificar</param>
    ''' <remarks>unicamento se debería cambia-lo nome do recinto, outra cosa trataríase como un recinto novo</remarks>
    Public Sub Modificar_o_nome_dun_recinto(ByVal rec As Recinto_novo, ByVal pos_recinto As Integer)
        ' Only Nome_recinto is taken from rec; its other fields are ignored. Invalid positions, or
        ' having no rooms at all, do nothing.
        If _recintos.Recintos IsNot Nothing Then
            If pos_recinto > -1 And pos_recinto < _recintos.Recintos.Length Then
                'gardalo no proxecto
                _recintos.Recintos(pos_recinto).Nome_recinto = rec.Nome_recinto
                'cambiar o dato na interface
                _controis_recintos(pos_recinto).Txt_nome_recinto.Text = rec.Nome_recinto
            End If
        End If
    End Sub

    ''' <summary>
    ''' Modifica o número de persoas nun recinto
    ''' </summary>
    ''' <param name="rec">Nome do recinto a modificar</param>
    ''' <param name="pos_recinto">Posicion do recinto a modificar</param>
    ''' <remarks></remarks>
    Public Sub Actualizar_numero_de_persoas_dun_recinto(ByVal rec As Recinto_novo, ByVal pos_recinto As Integer)
        ' Only iRecinto_num_persoas is copied from rec, into the data and into the room control's
        ' text box.
        If _recintos.Recintos IsNot Nothing Then
            If pos_recinto > -1 And pos_recinto < _recintos.Recintos.Length Then
                'gardalo no proxecto
                _recintos.Recintos(pos_recinto).iRecinto_num_persoas = rec.iRecinto_num_persoas
                'cambiar o dato na interface
                _controis_recintos(pos_recinto).Txt_num_personas.Text = rec.iRecinto_num_persoas
                ' The check works on the selected room, so the warnings change here only when
                ' pos_recinto is the selected one.
                Comprobar_os_datos_das_saidas_do_recinto()
            End If
        End If
    End Sub

#End Region

End Class
