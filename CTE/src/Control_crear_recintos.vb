' A user control that edits a list of entries held in a Recintos_novos value, showing one
' Control_datos_crear_recinto row per entry stacked in Pnl_datos_recintos, with a row array and an
' entry array kept in step by index. Entries come in through Cargar_recintos or the add link, both
' via Engadir_recinto, and leave through Eliminar_recinto, which runs only when the owner calls it
' after the delete link raises its before-delete event. Row events reach handlers that copy the
' changed field from the row's Recinto into the stored entry, recompute totals or derived lengths,
' set Modificado and raise this control's own events. The _carga_de_datos flag keeps the
' person-count event quiet while data is loading.
Imports System.Windows.Forms
Imports System.ComponentModel
Public Class Control_crear_recintos
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Row controls, one per entry; index i here matches index i of _recintos.Recintos, and both
    ''' are set to Nothing together when the list is emptied.
    ''' </summary>
    Private _controles_recintos() As Control_datos_crear_recinto
    ''' <summary>
    ''' Index of the selected row, or -1 when none; set to the newest row on each addition and to
    ''' the focused row by Control_recinto_got_focus.
    ''' </summary>
    Private _posicion_recinto_seleccionado As Integer = -1
    ''' <summary>
    ''' Last valid index into both arrays, not a count: -1 means empty, so three entries hold 2
    ''' here, while the public Numero_de_recintos reports the array length, 3.
    ''' </summary>
    Private _numero_de_recintos As Integer = -1
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = Idiomas.IdiomasUtilidades.Idiomas.espanol
    ''' <summary>
    ''' Sum of the rows' person counts, rebuilt from zero by Calcular_Numero_Personas_dos_Recintos.
    ''' </summary>
    Private _total_recintos As Integer = 0
    ''' <summary>
    ''' Whether the add and delete links may be enabled; consulted again whenever rows are loaded or
    ''' added.
    ''' </summary>
    Private _estado_control As Boolean = True
    Private _recintos As Tipos_de_datos.Estructuras.Recintos_novos
    ''' <summary>
    ''' Set by user edits, additions and deletions; cleared only by assigning Recintos or through
    ''' the Modificado property.
    ''' </summary>
    Private _modificado As Boolean = False

    ''' <summary>
    ''' While True, Handler_Cambiou_Numero_de_persoas recalculates the total but neither marks the
    ''' control modified nor raises Evento_cambiou_o_total_de_persoas; it starts True, so this holds
    ''' until a load, an addition through the link or a deletion clears it.
    ''' </summary>
    Private _carga_de_datos As Boolean = True
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.Centro_comercial
    ''' <summary>
    ''' When False, assigning Recintos skips rebuilding the rows and entries but still clears
    ''' Modificado.
    ''' </summary>
    Public Cargar_controis As Boolean = True

    Public ReadOnly Property Total_recintos() As Integer
        Get
            Return _total_recintos
        End Get
    End Property

    Public Property Posicion_recinto_seleccionado() As Integer
        Get
            Return _posicion_recinto_seleccionado
        End Get
        Set(ByVal value As Integer)
            _posicion_recinto_seleccionado = value
        End Set
    End Property
    Public ReadOnly Property Numero_de_recintos() As Integer
        Get
            If Not _recintos.Recintos Is Nothing Then
                Return _recintos.Recintos.Length
            Else
                Return 0
            End If
        End Get
    End Property

    Public Property Recintos() As Tipos_de_datos.Estructuras.Recintos_novos
        Get
            Return _recintos
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Recintos_novos)
            ' The flag is raised before loading so row events fired while rows are built count as
            ' loading, and resetting Modificado afterwards discards any change those events
            ' recorded.
            _carga_de_datos = True
            If Me.Cargar_controis = True Then
                ' The value is not stored as given: Cargar_recintos empties the control and
                ' re-adds each entry, renumbering ID_recinto from 0, so only the entries array is
                ' rebuilt from value and Total_numero_de_persoas is recalculated.
                Me.Cargar_recintos(value)
            End If
            _modificado = False
            _carga_de_datos = False
        End Set
    End Property


    Public Event Evento_pulsou_Eliminar_Recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer)
    Public Event Evento_pulsou_Engadir_Recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer)
    Public Event Evento_cambiou_o_total_de_persoas(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer)
    ''' <summary>
    ''' Raised by the delete link before anything is removed; removal happens only if a handler then
    ''' calls Eliminar_recinto, which raises Evento_pulsou_Eliminar_Recinto.
    ''' </summary>
    Public Event Evento_antes_de_pulsar_Eliminar_Recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer)

    Public Event Evento_cambiou_a_superfie_minima(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer)
    Public Event Evento_cambiou_o_nome_dun_recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer)
    Public Event Evento_cambiou_o_tipo_de_uso_dun_recinto(ByVal c As Control_crear_recintos, ByVal pos_recinto As Integer)
    ''' <summary>
    ''' Chooses the default use and zone that Get_recinto_valeiro gives new blank entries; existing
    ''' entries are not changed.
    ''' </summary>
    Public Property Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Tipos_de_datos.Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            ' Stores the language and relabels the captions and every existing row through
            ' Cargar_idioma.
            Cargar_idioma(value)
        End Set
    End Property


    ''' <summary>
    ''' A value of True enables the add and delete links and False disables them; the stored value
    ''' also limits enabling in Cargar_recintos and Engadir_recinto.
    ''' </summary>
    Public Property Desactivar_control() As Boolean
        Get
            Return _estado_control
        End Get
        Set(ByVal value As Boolean)
            _estado_control = value
            Lkl_eliminar_recinto.Enabled = value
            Lkl_engadir_recinto.Enabled = value
        End Set
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
        End Set
    End Property

    ''' <summary>
    ''' Replaces all rows with those for rs, in order; the delete link starts disabled and
    ''' Engadir_recinto enables it once an entry is added, so an rs with no entries leaves deletion
    ''' disabled.
    ''' </summary>
    Public Sub Cargar_recintos(ByVal rs As Tipos_de_datos.Estructuras.Recintos_novos)
        Valeirar_control()
        Lkl_engadir_recinto.Enabled = _estado_control
        Lkl_eliminar_recinto.Enabled = False
        Try
            If Not rs.Recintos Is Nothing Then
                For i As Integer = 0 To rs.Recintos.Length - 1
                    Engadir_recinto(rs.Recintos(i))
                Next
            End If
        Catch ex As Exception
            ' If any entry fails to load, all rows, entries and the selection are cleared and
            ' deletion is disabled.
            Valeirar_control()
            _posicion_recinto_seleccionado = -1
            _controles_recintos = Nothing
            Lkl_eliminar_recinto.Enabled = False
        End Try

    End Sub
    ''' <summary>
    ''' Copies only the Saidas of r into the stored entry at pos; the row control is not touched,
    ''' and an empty list or a pos outside 0 to Length-1 does nothing.
    ''' </summary>
    Public Sub Engadir_saidas_a_recinto(ByVal r As Tipos_de_datos.Estructuras.Recinto_novo, ByVal pos As Integer)
        If Not _recintos.Recintos Is Nothing Then
            If pos > -1 And pos < _recintos.Recintos.Length Then
                _recintos.Recintos(pos).Saidas = r.Saidas
            End If

        End If
    End Sub
    ''' <summary>
    ''' Appends r as the new last entry and row: grows both arrays by one, stacks the row under the
    ''' previous one, wires its events, selects it, and recalculates the person total and the
    ''' entry's derived lengths.
    ''' </summary>
    Private Sub Engadir_recinto(ByVal r As Tipos_de_datos.Estructuras.Recinto_novo)
        Dim p1, p2 As Point
        _numero_de_recintos = _numero_de_recintos + 1
        ' The first entry needs a fresh array; later entries keep existing elements with ReDim
        ' Preserve.
        If _numero_de_recintos = 0 Then
            ReDim _controles_recintos(_numero_de_recintos)
            ReDim _recintos.Recintos(_numero_de_recintos)
        Else
            ReDim Preserve _controles_recintos(_numero_de_recintos)
            ReDim Preserve _recintos.Recintos(_numero_de_recintos)
        End If
        If _numero_de_recintos > 0 Then
            ' Each row starts where the previous one ends; with rows 40 pixels high the first sits
            ' at Y=1, the second at 41 and the third at 81.
            p2 = New Point(0, _controles_recintos(_numero_de_recintos - 1).Location.Y + _controles_recintos(_numero_de_recintos - 1).Height)
            p1 = p2
        Else
            p2 = New Point(0, 1)
            p1 = p2
        End If

        ' ID_recinto is set to the entry's index, so loaded entries are renumbered 0, 1, 2 in load
        ' order.
        r.ID_recinto = _numero_de_recintos
        _recintos.Recintos(_numero_de_recintos) = r

        _controles_recintos(_numero_de_recintos) = New Control_datos_crear_recinto
        ' Every row event is routed back to this control's handlers, which find the matching entry
        ' by the row's Posicion.
        AddHandler _controles_recintos(_numero_de_recintos).Evento_elemento_seleccionado, AddressOf Control_recinto_got_focus
        AddHandler _controles_recintos(_numero_de_recintos).Evento_cambiou_numero_de_persoas, AddressOf Handler_Cambiou_Numero_de_persoas
        AddHandler _controles_recintos(_numero_de_recintos).Evento_cambiou_a_superficie_do_recinto, AddressOf Handler_Cambiou_a_Superficie_dun_recinto
        AddHandler _controles_recintos(_numero_de_recintos).Evento_cambiou_a_zona_do_recinto, AddressOf Handler_Cambiou_a_zona_do_recinto
        AddHandler _controles_recintos(_numero_de_recintos).Evento_cambiou_o_m2_do_recinto, AddressOf Handler_Cambiou_o_m2_do_recinto
        AddHandler _controles_recintos(_numero_de_recintos).Evento_cambiou_o_nome_do_recinto, AddressOf Handler_Cambiou_o_nome_do_recinto
        AddHandler _controles_recintos(_numero_de_recintos).Evento_cambiou_o_tipo_de_uso_do_recinto, AddressOf Handler_Cambiou_o_tipo_de_uso_do_recinto

        _controles_recintos(_numero_de_recintos).Location = p1

        ' Posicion is the row's index in both arrays; every handler relies on it to pick the entry
        ' to update.
        _controles_recintos(_numero_de_recintos).Posicion = _numero_de_recintos
        Pnl_datos_recintos.Controls.Add(_controles_recintos(_numero_de_recintos))

        _controles_recintos(_numero_de_recintos).Recinto = r
        _controles_recintos(_numero_de_recintos).idioma = _idioma
        _posicion_recinto_seleccionado = _numero_de_recintos
        Calcular_Numero_Personas_dos_Recintos()
        ' Calcular_mini_uso takes the stored array element ByRef, so the derived fields are
        ' written straight into _recintos.Recintos.
        Calcular_mini_uso(_recintos.Recintos(_numero_de_recintos))
        _controles_recintos(_numero_de_recintos).Seleccionado = True
        ' Deletion becomes possible once a row exists, unless the control is disabled.
        Lkl_eliminar_recinto.Enabled = _estado_control
    End Sub

    ''' <summary>
    ''' Runs when a row reports it was selected: the header label shows message 421_02 or 421_01
    ''' according to the row's Calculo_por_asientos, every other row is deselected, and the row's
    ''' Posicion becomes the selection.
    ''' </summary>
    Private Sub Control_recinto_got_focus(ByVal c_d As Control_datos_crear_recinto)
        'RECORRO O BUCLE E DESELECCIONO OS ARQUIVOS QUE NON SEXAN AQUEL NO QUE
        'SE FIXOU O COMPOÑENTE
        If Not _recintos.Recintos Is Nothing Then
            If c_d.Calculo_por_asientos Then
                Lbl_ocu_in.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("421_02", Idioma)
            Else
                Lbl_ocu_in.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("421_01", Idioma)
            End If
            For i As Integer = 0 To _recintos.Recintos.Length - 1
                If i <> c_d.Posicion Then
                    _controles_recintos(i).Seleccionado = False
                End If
            Next
        End If
        _posicion_recinto_seleccionado = c_d.Posicion
    End Sub

    ''' <summary>
    ''' Builds a blank entry whose use and zone text depend on Tipo_de_obra; every branch uses zone
    ''' index 0, and types not listed get the first use (Cualquiera).
    ''' </summary>
    Private Function Get_recinto_valeiro(ByVal superficie As Double) As Tipos_de_datos.Estructuras.Recinto_novo

        Dim r As Tipos_de_datos.Estructuras.Recinto_novo
        r.Nome_recinto = ""
        Select Case _tipo_de_obra
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Centro_comercial, _
                Tipos_de_datos.Enumerados.Tipo_de_obras.Estacion_de_transporte, _
                Tipos_de_datos.Enumerados.Tipo_de_obras.Centros_de_traballo, _
                Tipos_de_datos.Enumerados.Tipo_de_obras.Exposicion_e_congresos, _
                Tipos_de_datos.Enumerados.Tipo_de_obras.Espectaculos_e_hosteleria
                r.eRecinto_uso = Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Pública_concurrencia
                r.sRecinto_uso = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_uso_2", _idioma)
                r.eRecinto_zona_de_actividade = 0
                r.sRecinto_zona_de_actividade = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_zona_2", _idioma)
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Sanitaria, _
                Tipos_de_datos.Enumerados.Tipo_de_obras.Residencias, _
                Tipos_de_datos.Enumerados.Tipo_de_obras.Hostaleria
                r.eRecinto_uso = Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Sanitaria
                r.sRecinto_uso = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_uso_6", _idioma)
                r.eRecinto_zona_de_actividade = 0
                r.sRecinto_zona_de_actividade = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_zona_10", _idioma)
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Residencial_vivendas
                r.eRecinto_uso = Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Residencial_vivendas
                r.sRecinto_uso = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_uso_3", _idioma)
                r.eRecinto_zona_de_actividade = 0
                r.sRecinto_zona_de_actividade = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_zona_3", _idioma)
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Recreativo_lecer
                r.eRecinto_uso = Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Parques_infantis
                r.sRecinto_uso = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_uso_8", _idioma)
                r.eRecinto_zona_de_actividade = 0
                r.sRecinto_zona_de_actividade = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_zona_19", _idioma)
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Culto
                r.eRecinto_uso = Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Reunión
                r.sRecinto_uso = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_uso_5", _idioma)
                r.eRecinto_zona_de_actividade = 0
                r.sRecinto_zona_de_actividade = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_zona_8", _idioma)
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Uso_docente_primario
                r.eRecinto_uso = Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Docente_primario
                r.sRecinto_uso = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_uso_7", _idioma)
                r.eRecinto_zona_de_actividade = 0
                r.sRecinto_zona_de_actividade = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_zona_14", _idioma)
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Industrial_Almacen
                r.eRecinto_uso = Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Oficinas
                r.sRecinto_uso = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_uso_4", _idioma)
                r.eRecinto_zona_de_actividade = 0
                r.sRecinto_zona_de_actividade = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_zona_6", _idioma)
            Case Else
                r.eRecinto_uso = Tipos_de_datos.Enumerados.recinto_tipo_de_uso.General
                r.sRecinto_uso = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_uso_1", _idioma)
                r.eRecinto_zona_de_actividade = 0
                r.sRecinto_zona_de_actividade = Idiomas.IdiomasUtilidades.cargar_mensaxe("recinto_zona_1", _idioma)
        End Select

        ' Defaults: no persons, dRecinto_m2_persoas of 1, the passed surface, and all four length
        ' fields at 25; Calcular_mini_uso changes the lengths only once iNumero_de_salidas is 1 or
        ' more.
        r.iRecinto_num_persoas = 0
        r.dRecinto_m2_persoas = 1
        r.dRecinto_superficie = superficie
        r.bAltura_de_evacuacion = True

        r.bSalvar_altura_de_2_m = True
        r.dRecinto_lonxitude_max_DBSI = 25
        r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
        r.dRecinto_lonxitude_max_dos_recorridos_proxecto = 25
        r.dRecinto_lonxitude_max_proxecto = 25
        r.iNumero_de_salidas = 0
        Dim o As Object = Nothing

        If o Is Nothing Then
            ' Saidas gets a fresh default instance built by reflection from its type, since o is
            ' still Nothing here.
            o = Activator.CreateInstance(GetType(Tipos_de_datos.Estructuras.Recinto_saidas))

        End If
        r.Saidas = CType(o, Tipos_de_datos.Estructuras.Recinto_saidas)
        ' The mini-use text starts at this fixed value; Calcular_mini_uso later replaces it,
        ' starting from the use text.
        r.sRecinto_mini_uso = "Caso general"
        r.bCalculo_por_asiento = False
        r.bChequeado = False
        Return r
    End Function

    Private Sub Lkl_engadir_recinto_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Lkl_engadir_recinto.LinkClicked
        ' A new entry starts with surface 0; Engadir_recinto makes it the selection, so the event
        ' and the focus call below both address the new row.
        Engadir_recinto(Get_recinto_valeiro(0))
        Lkl_eliminar_recinto.Enabled = True
        _modificado = True
        _carga_de_datos = False
        RaiseEvent Evento_pulsou_Engadir_Recinto(Me, _posicion_recinto_seleccionado)

        _controles_recintos(_posicion_recinto_seleccionado).Txt_nome_recinto.Focus()
    End Sub
    Private Sub Lkl_eliminar_recinto_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Lkl_eliminar_recinto.LinkClicked
        ' Only raises the before-delete event for a selection within the entry array; nothing is
        ' removed here.
        If Not (_recintos.Recintos Is Nothing) And _posicion_recinto_seleccionado > -1 Then
            If _posicion_recinto_seleccionado < _recintos.Recintos.Length Then
                RaiseEvent Evento_antes_de_pulsar_Eliminar_Recinto(Me, _posicion_recinto_seleccionado)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Removes the entry and row at pos, shifts later ones down one index, moves their rows up into
    ''' the freed space and raises Evento_pulsou_Eliminar_Recinto; a pos outside 0 to the last index
    ''' does nothing.
    ''' </summary>
    Public Sub Eliminar_recinto(ByVal pos As Integer)
        Dim p1, p2 As Point
        If _numero_de_recintos > -1 And pos > -1 And pos <= _numero_de_recintos Then
            ' The removed row's location becomes the slot for the next row.
            p1 = _controles_recintos(pos).Location
            Pnl_datos_recintos.Controls.Remove(_controles_recintos(pos))
            _controles_recintos(pos).Dispose()
            _numero_de_recintos = _numero_de_recintos - 1
            If _numero_de_recintos > -1 Then
                ' Example: removing pos 1 of three 40-pixel rows at Y=1, 41 and 81 leaves the last
                ' index at 1; the loop runs once, moving row 2 to index 1 at Y=41 before both
                ' arrays are trimmed to two elements.
                For i As Integer = pos To _numero_de_recintos

                    _controles_recintos(i) = _controles_recintos(i + 1)
                    ' Both the moved row and the moved entry have ID_recinto lowered by one, so
                    ' IDs that matched indices before still match afterwards.
                    _controles_recintos(i).ID_recinto -= 1
                    _recintos.Recintos(i + 1).ID_recinto -= 1
                    _recintos.Recintos(i) = _recintos.Recintos(i + 1)
                    _controles_recintos(i).Posicion = i
                    _controles_recintos(i).Location = p1
                    ' The next slot lies below this row; index i+1 still refers to the same row
                    ' here, so its height is the moved row's height.
                    p2 = New Point(p1.X, p1.Y + _controles_recintos(i + 1).Height)
                    p1 = p2
                Next i
                ReDim Preserve _controles_recintos(_numero_de_recintos)
                ReDim Preserve _recintos.Recintos(_numero_de_recintos)
            Else
                ' Removing the last remaining entry empties both arrays and clears the selection.
                _controles_recintos = Nothing
                _recintos.Recintos = Nothing
                _posicion_recinto_seleccionado = -1
            End If

            ' Focus goes to the row that took over pos, or to the new last row when pos was the
            ' end.
            If pos < _numero_de_recintos Then
                _controles_recintos(pos).Txt_nome_recinto.Focus()
            ElseIf _numero_de_recintos > -1 Then
                _controles_recintos(_numero_de_recintos).Txt_nome_recinto.Focus()
            End If
            If _numero_de_recintos = -1 Then
                Lkl_eliminar_recinto.Enabled = False
            Else
                Lkl_eliminar_recinto.Enabled = True
            End If
            ' The total is recalculated from the remaining rows, and the deletion counts as a
            ' change even right after a load.
            Calcular_Numero_Personas_dos_Recintos()
            _carga_de_datos = False
            Me.Modificado = True
            RaiseEvent Evento_pulsou_Eliminar_Recinto(Me, pos)
        End If
    End Sub
    ''' <summary>
    ''' Sums each row's Numero_de_personas over the entry array's length, so rows with 10, 25 and 0
    ''' give 35, shown in Txt_Total_recinto and stored in Total_numero_de_persoas; with no entries
    ''' it shows 0.
    ''' </summary>
    Private Sub Calcular_Numero_Personas_dos_Recintos()
        _total_recintos = 0
        If Not _recintos.Recintos Is Nothing Then
            For i As Integer = 0 To _recintos.Recintos.Length - 1
                _total_recintos = _total_recintos + _controles_recintos(i).Numero_de_personas
            Next
        End If
        Txt_Total_recinto.Text = CStr(_total_recintos)
        _recintos.Total_numero_de_persoas = _total_recintos
    End Sub

    ''' <summary>
    ''' Copies the person count from the row into its entry and refreshes the total; the owner is
    ''' told only outside loading.
    ''' </summary>
    Private Sub Handler_Cambiou_Numero_de_persoas(ByVal c_d As Control_datos_crear_recinto)
        Dim pos As Integer = c_d.Posicion

        If Not _recintos.Recintos Is Nothing Then
            If pos > -1 And pos < _recintos.Recintos.Length Then
                _recintos.Recintos(pos).iRecinto_num_persoas = _controles_recintos(pos).Recinto.iRecinto_num_persoas
            End If
            Calcular_Numero_Personas_dos_Recintos()
            If _carga_de_datos = False Then
                Me.Modificado = True
                RaiseEvent Evento_cambiou_o_total_de_persoas(Me, pos)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the row's surface in its entry, first from Superficie and then, for an index within
    ''' range, from the row's Recinto; Evento_cambiou_a_superfie_minima is raised even while
    ''' loading.
    ''' </summary>
    Private Sub Handler_Cambiou_a_Superficie_dun_recinto(ByVal d As Control_datos_crear_recinto)
        If Not _recintos.Recintos Is Nothing Then
            _recintos.Recintos(d.Posicion).dRecinto_superficie = d.Superficie
            Dim pos As Integer = d.Posicion
            If pos > -1 And pos <= _numero_de_recintos Then
                _recintos.Recintos(pos).dRecinto_superficie = _controles_recintos(pos).Recinto.dRecinto_superficie
            End If
            ' Here and in the handlers below, Modificado is raised only when the row itself
            ' reports a change.
            If d.Modificado Then
                Modificado = True
            End If
            RaiseEvent Evento_cambiou_a_superfie_minima(Me, pos)
        End If
    End Sub
    ''' <summary>
    ''' Copies the zone fields and bCalculo_por_asiento from the row, updates the header caption as
    ''' a selection does, and recomputes the derived lengths, since the zone decides the case chosen
    ''' for the Sanitaria use; no event is raised.
    ''' </summary>
    Private Sub Handler_Cambiou_a_zona_do_recinto(ByVal c As Control_datos_crear_recinto)

        Dim pos As Integer = c.Posicion

        If pos > -1 And pos <= _numero_de_recintos Then
            _recintos.Recintos(pos).eRecinto_zona_de_actividade = _controles_recintos(pos).Recinto.eRecinto_zona_de_actividade
            _recintos.Recintos(pos).sRecinto_zona_de_actividade = _controles_recintos(pos).Recinto.sRecinto_zona_de_actividade
            _recintos.Recintos(pos).bCalculo_por_asiento = _controles_recintos(pos).Recinto.bCalculo_por_asiento
        End If
        If c.Calculo_por_asientos Then
            Lbl_ocu_in.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("421_02", Idioma)
        Else
            Lbl_ocu_in.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("421_01", Idioma)
        End If
        Calcular_mini_uso(_recintos.Recintos(pos))
        If c.Modificado = True Then
            Modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Only the per-person area is copied; no total is recalculated and no event follows.
    ''' </summary>
    Private Sub Handler_Cambiou_o_m2_do_recinto(ByVal c As Control_datos_crear_recinto)
        Dim pos As Integer = c.Posicion

        If pos > -1 And pos <= _numero_de_recintos Then
            _recintos.Recintos(pos).dRecinto_m2_persoas = _controles_recintos(pos).Recinto.dRecinto_m2_persoas
        End If
        If c.Modificado = True Then
            Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the name into the entry and raises Evento_cambiou_o_nome_dun_recinto whether or not
    ''' loading is in progress.
    ''' </summary>
    Private Sub Handler_Cambiou_o_nome_do_recinto(ByVal c As Control_datos_crear_recinto)
        Dim pos As Integer = c.Posicion
        If pos > -1 And pos <= _numero_de_recintos Then
            _recintos.Recintos(pos).Nome_recinto = _controles_recintos(pos).Recinto.Nome_recinto
        End If
        If c.Modificado = True Then
            Modificado = True
        End If
        RaiseEvent Evento_cambiou_o_nome_dun_recinto(Me, pos)
    End Sub

    ''' <summary>
    ''' Copies the use fields, recomputes the derived lengths because they depend on eRecinto_uso,
    ''' and raises Evento_cambiou_o_tipo_de_uso_dun_recinto.
    ''' </summary>
    Private Sub Handler_Cambiou_o_tipo_de_uso_do_recinto(ByVal c As Control_datos_crear_recinto)
        Dim pos As Integer = c.Posicion
        If pos > -1 And pos <= _numero_de_recintos Then
            _recintos.Recintos(pos).eRecinto_uso = _controles_recintos(pos).Recinto.eRecinto_uso
            _recintos.Recintos(pos).sRecinto_uso = _controles_recintos(pos).Recinto.sRecinto_uso
        End If
        Calcular_mini_uso(_recintos.Recintos(pos))
        If c.Modificado = True Then
            Modificado = True
        End If
        RaiseEvent Evento_cambiou_o_tipo_de_uso_dun_recinto(Me, pos)
    End Sub

    ''' <summary>
    ''' Stores the language for later rows and blank entries, relabels the captions and passes the
    ''' language to each existing row; the loop is skipped when _numero_de_recintos is -1.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        _idioma = idioma
        Me.Lbl_m2_persona.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("421", idioma)
        Lbl_Numero_Personas.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(422, idioma)
        Lbl_Superficie.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(420, idioma)
        Lbl_Zona.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(419, idioma)
        Lbl_nome_recinto.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("titulo_nome_recinto", idioma)
        Lkl_engadir_recinto.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(310, idioma)
        Lkl_eliminar_recinto.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(309, idioma)
        For i As Integer = 0 To _numero_de_recintos
            _controles_recintos(i).idioma = idioma
        Next
    End Sub

    ''' <summary>
    ''' Removes and disposes every row, then resets the index, entries and selection to empty and
    ''' recalculates the total to 0; Modificado is left unchanged.
    ''' </summary>
    Public Sub Valeirar_control()
        'Se recogemos isto dos controles danos problemas, poque
        'ao cargar a culturación formulário, o evento de deseleccion do primeiro
        'recinto, modifica algúns datos
        If Not _controles_recintos Is Nothing Then
            For i As Integer = 0 To _controles_recintos.Length - 1
                Pnl_datos_recintos.Controls.Remove(_controles_recintos(i))
                If Not _controles_recintos(i) Is Nothing Then _controles_recintos(i).Dispose()
            Next
        End If

        _numero_de_recintos = -1
        _controles_recintos = Nothing
        _recintos.Recintos = Nothing
        _posicion_recinto_seleccionado = -1
        Calcular_Numero_Personas_dos_Recintos()
    End Sub
    ''' <summary>
    ''' Copies the use text into sRecinto_mini_uso, then sets the mini-use text and the DBSI length
    ''' fields from iNumero_de_salidas, eRecinto_uso and, for Sanitaria,
    ''' eRecinto_zona_de_actividade; when iNumero_de_salidas is 0 or less only the text is set.
    ''' </summary>
    Public Sub Calcular_mini_uso(ByRef r As Tipos_de_datos.Estructuras.Recinto_novo)

        r.sRecinto_mini_uso = r.sRecinto_uso
        ' With one, only dRecinto_lonxitude_max_DBSI is set: Oficinas gets 35 and keeps its use
        ' text, Sanitaria in zone 2 gets Enseñanza primaria and 30, and unlisted uses fall back to
        ' Caso general with 25.
        If r.iNumero_de_salidas = 1 Then
            Select Case r.eRecinto_uso
                Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Sanitaria
                    Select Case r.eRecinto_zona_de_actividade
                        Case 2
                            r.sRecinto_mini_uso = "Enseñanza primaria"
                            r.dRecinto_lonxitude_max_DBSI = 30
                        Case 3
                            r.sRecinto_mini_uso = "Escuela infantil"
                            r.dRecinto_lonxitude_max_DBSI = 30
                        Case Else
                            r.sRecinto_mini_uso = "Caso general"
                            r.dRecinto_lonxitude_max_DBSI = 25
                    End Select
                Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Oficinas
                    r.dRecinto_lonxitude_max_DBSI = 35
                Case Else
                    r.sRecinto_mini_uso = "Caso general"
                    r.dRecinto_lonxitude_max_DBSI = 25

            End Select
        ElseIf r.iNumero_de_salidas > 1 Then
            Select Case r.eRecinto_uso
                Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Sanitaria
                    Select Case r.eRecinto_zona_de_actividade
                        Case 2
                            r.sRecinto_mini_uso = "Enseñanza primaria"
                            r.dRecinto_lonxitude_max_DBSI = 30
                            r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                        Case 3
                            r.sRecinto_mini_uso = "Escuela infantil"
                            r.dRecinto_lonxitude_max_DBSI = 30
                            r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                        Case Else
                            r.sRecinto_mini_uso = "Caso general"
                            r.dRecinto_lonxitude_max_DBSI = 50
                            r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                    End Select
                Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Oficinas
                    r.dRecinto_lonxitude_max_DBSI = 50
                    r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 35
                Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Pública_concurrencia
                    r.dRecinto_lonxitude_max_DBSI = 35
                    r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                Case Tipos_de_datos.Enumerados.recinto_tipo_de_uso.Residencial_vivendas
                    r.dRecinto_lonxitude_max_DBSI = 35
                    r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25
                Case Else
                    r.sRecinto_mini_uso = "Caso general"
                    r.dRecinto_lonxitude_max_DBSI = 50
                    r.dRecinto_lonxitude_max_dos_recorridos_DBSI = 25

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Shows a modal window with the RTF resource named DB_SI_usos_previstos plus the language's
    ''' extension, titled by message 341, and disposes it once it closes.
    ''' </summary>
    Private Sub lkl_usos_previstos_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lkl_usos_previstos.LinkClicked

        Dim v As controles.Form_Informacion_Rtf = _
        New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        v.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe(341, _idioma)
        v.Titulo = v.titulo_formulario
        v.pe_de_paxina = ""
        v.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_usos_previstos" & _
        Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        v.ShowDialog()
        v.Dispose()

    End Sub
End Class
