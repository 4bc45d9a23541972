' Shows one child control per room that has at least one exit, stacked vertically in a panel, and
' keeps a parallel array of the room data so a child and its data share the same index. Assigning
' Recintos clears everything and adds the rooms one by one. Child events copy the edited length
' into the array, then re-raise an event carrying that index. Removal shifts later entries up,
' moves them up the panel and can renumber the room IDs. _numero_de_recintos is the last valid
' index (-1 when empty), and both arrays are kept at that length plus one.
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras
Imports Funciones
Imports formularios.Comunes
Imports Idiomas
Public Class Control_loxitudes_evacuacion

    Public Event Evento_cambiou_a_lonxitude_dun_recinto(ByVal c As Control_loxitudes_evacuacion, ByVal pos_recinto As Integer)
    Public Event Evento_cambiou_a_lonxitude_dos_percorridos_dun_recinto(ByVal c As Control_loxitudes_evacuacion, ByVal pos_recinto As Integer)

    Private _controles_recintos() As Control_lonxitude_evacuacion_datos
    ''' <summary>
    ''' Index of the selected child, or -1 when there are no rooms.
    ''' </summary>
    Public _posicion_control_seleccionado As Integer = -1
    ''' <summary>
    ''' Last used index, not a count: 2 means three rooms occupy indices 0 to 2.
    ''' </summary>
    Private _numero_de_recintos As Integer = -1
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = IdiomasUtilidades.Idiomas.espanol
    Private _estado_control As Boolean = True
    Private _recintos As Tipos_de_datos.Estructuras.Recintos_novos
    ''' <summary>
    ''' True only while the Recintos setter runs, so changes raised during loading neither set
    ''' Modificado nor reach the outer events.
    ''' </summary>
    Private _cargando_datos As Boolean = False
    Private _numero_de_saidas As Integer = 0
    Private _modificado As Boolean = False

    Public Property Recintos() As Tipos_de_datos.Estructuras.Recintos_novos
        Get
            Return _recintos
        End Get
        Set(ByVal recs As Tipos_de_datos.Estructuras.Recintos_novos)
            ' The flag brackets the whole load so every child added by Cargar_recintos is treated
            ' as loaded data, not a user edit.
            _cargando_datos = True
            Cargar_recintos(recs)
            _cargando_datos = False
        End Set
    End Property
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal i As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = i
        End Set
    End Property

    Public Property Desactivar_control() As Boolean
        Get
            Return _estado_control
        End Get
        Set(ByVal activo As Boolean)
            _estado_control = activo
        End Set
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal mod_bool As Boolean)
            _modificado = mod_bool
        End Set
    End Property
    '/////////////////////CARGAR RECINTOS//////////////////////////////////
    Private Sub Cargar_recintos(ByVal rs As Tipos_de_datos.Estructuras.Recintos_novos)

        ' Clearing first means loading always replaces the previous content instead of appending
        ' to it.
        Valeirar_control()
        If rs.Recintos Is Nothing Then Exit Sub

        For i As Integer = 0 To rs.Recintos.Length - 1
            ' Rooms with no exits are skipped, so indices here can differ from rs: exit counts 2,
            ' 0, 1 give index 0 for the first room and index 1 for the third.
            If rs.Recintos(i).iNumero_de_salidas > 0 Then
                Engadir_recinto(rs.Recintos(i))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Appends a room at the end of both arrays, creates its child, wires its events and places it
    ''' below the previous child.
    ''' </summary>
    Public Sub Engadir_recinto(ByVal r As Tipos_de_datos.Estructuras.Recinto_novo)
        _numero_de_recintos = _numero_de_recintos + 1

        ' After Valeirar_control both arrays are Nothing, so the first room allocates them and
        ' later rooms grow them with Preserve.
        If _numero_de_recintos = 0 Then
            ReDim _recintos.Recintos(_numero_de_recintos)
            ReDim _controles_recintos(_numero_de_recintos)
        Else
            ReDim Preserve _controles_recintos(_numero_de_recintos)
            ReDim Preserve _recintos.Recintos(_numero_de_recintos)
        End If
        Dim ptn As Point

        If _numero_de_recintos > 0 Then
            ' Stacks children with no gap: a previous child at Y=1 with height 40 puts this one at
            ' Y=41.
            ptn = New Point(0, _controles_recintos(_numero_de_recintos - 1).Location.Y + _controles_recintos(_numero_de_recintos - 1).Height)
        Else
            ptn = New Point(0, 1)
        End If

        _controles_recintos(_numero_de_recintos) = New Control_lonxitude_evacuacion_datos

        AddHandler _controles_recintos(_numero_de_recintos).Evento_Control_seleccionado, AddressOf Control_recinto_got_focus

        AddHandler _controles_recintos(_numero_de_recintos).Evento_Cambiou_a_lonxitude, AddressOf Handler_Cambiou_a_lonxitude
        AddHandler _controles_recintos(_numero_de_recintos).Evento_cambiou_a_lonxitude_dos_percorridos, AddressOf Handler_Cambiou_a_lonxitude_dos_percorridos

        _controles_recintos(_numero_de_recintos).idioma = _idioma

        Pnl_datos_recintos.Controls.Add(_controles_recintos(_numero_de_recintos))

        _controles_recintos(_numero_de_recintos).Location = ptn
        ' Posicion is set before Recinto, so any change event the child raises while taking its
        ' data already maps to a valid index.
        _controles_recintos(_numero_de_recintos).Posicion = _numero_de_recintos
        _controles_recintos(_numero_de_recintos).Recinto = r
        ' Filled after the child's Recinto, so the stored value is r even if a handler wrote a
        ' length into this slot first.
        _recintos.Recintos(_numero_de_recintos) = r
        ' The room just added becomes the selected one.
        _posicion_control_seleccionado = _numero_de_recintos
        _controles_recintos(_numero_de_recintos).Seleccionado = True

    End Sub

    'Handlers de recinto seleccionado
    Private Sub Handler_Cambiou_a_lonxitude(ByVal c_d As Control_lonxitude_evacuacion_datos)

        ' The child's Posicion is its index in both arrays; Eliminar_recinto keeps it current
        ' after shifting.
        Dim pos As Integer = c_d.Posicion

        If pos > -1 And pos < _controles_recintos.Length Then
            ' Only the project maximum length is copied; the rest of the stored room is left
            ' untouched.
            With _recintos.Recintos(pos)
                .dRecinto_lonxitude_max_proxecto = c_d.Recinto.dRecinto_lonxitude_max_proxecto
            End With
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_a_lonxitude_dun_recinto(Me, pos)
            End If
        End If

    End Sub

    'Handlers de recinto seleccionado
    Private Sub Handler_Cambiou_a_lonxitude_dos_percorridos(ByVal c_d As Control_lonxitude_evacuacion_datos)

        Dim pos As Integer = c_d.Posicion

        If pos > -1 And pos < _controles_recintos.Length Then
            ' Same pattern as the handler above, but for the maximum length of the two paths.
            With _recintos.Recintos(pos)
                .dRecinto_lonxitude_max_dos_recorridos_proxecto = c_d.Recinto.dRecinto_lonxitude_max_dos_recorridos_proxecto
            End With
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_a_lonxitude_dos_percorridos_dun_recinto(Me, pos)
            End If
        End If

    End Sub

    'Handlers de recinto seleccionado
    Private Sub Control_recinto_got_focus(ByVal c_d As Control_lonxitude_evacuacion_datos)

        ' Deselects every other child, so exactly the focused one stays selected.
        For i As Integer = 0 To _numero_de_recintos

            If i <> c_d.Posicion Then
                _controles_recintos(i).Seleccionado = False
            End If

        Next

        _posicion_control_seleccionado = c_d.Posicion

    End Sub

    Public Sub Valeirar_control()

        ' Each child is taken out of the panel and released before the array is dropped.
        If _controles_recintos IsNot Nothing Then
            For i As Integer = 0 To _controles_recintos.Length - 1
                Pnl_datos_recintos.Controls.Remove(_controles_recintos(i))
                Liberar_control_recinto(_controles_recintos(i))
            Next
        End If

        ' Restores the empty state that Engadir_recinto relies on to reallocate the arrays.
        _numero_de_recintos = -1
        _controles_recintos = Nothing
        _recintos.Recintos = Nothing
        _posicion_control_seleccionado = -1

    End Sub

    ''' <summary>
    ''' Detaches this control's handlers before Dispose, so a discarded child can no longer call
    ''' into this control.
    ''' </summary>
    Private Sub Liberar_control_recinto(ByVal c As Control_lonxitude_evacuacion_datos)
        RemoveHandler c.Evento_Control_seleccionado, AddressOf Control_recinto_got_focus
        RemoveHandler c.Evento_Cambiou_a_lonxitude, AddressOf Handler_Cambiou_a_lonxitude
        RemoveHandler c.Evento_cambiou_a_lonxitude_dos_percorridos, AddressOf Handler_Cambiou_a_lonxitude_dos_percorridos
        c.Dispose()
    End Sub


    ''' <summary>
    ''' Finds the room by ID, not by index. With actualizar_id, every ID above the removed one drops
    ''' by one: removing ID 3 from 1, 3, 5 gives 1, 4.
    ''' </summary>
    Public Sub Eliminar_recinto(ByVal id_recinto As Integer, ByVal actualizar_id As Boolean)

        If _controles_recintos Is Nothing Then Return

        Dim pos As Integer = -1

        For i As Integer = 0 To _controles_recintos.Length - 1
            If id_recinto = _recintos.Recintos(i).ID_recinto Then
                pos = i
                Exit For
            End If
        Next

        ' The renumbering happens even when no room matched id_recinto.
        If _numero_de_recintos > -1 And actualizar_id Then
            For i As Integer = 0 To _numero_de_recintos
                If id_recinto < _recintos.Recintos(i).ID_recinto Then
                    _recintos.Recintos(i).ID_recinto -= 1
                    _controles_recintos(i).ID_recinto -= 1
                End If
            Next
        End If


        If pos <= -1 Or pos >= _controles_recintos.Length Then Exit Sub

        ' The removed child's slot becomes the position of the first child shifted up.
        Dim ptn As Point = _controles_recintos(pos).Location

        Pnl_datos_recintos.Controls.Remove(_controles_recintos(pos))
        Liberar_control_recinto(_controles_recintos(pos))

        _numero_de_recintos -= 1

        If _numero_de_recintos > -1 Then

            ' Moves each later entry one slot down. Removing index 0 of three leaves
            ' _numero_de_recintos at 1: index 1 moves to 0 and index 2 moves to 1. ptn then
            ' advances by the height of the child just placed, which is still referenced at i+1.
            For i As Integer = pos To _numero_de_recintos
                _controles_recintos(i) = _controles_recintos(i + 1)
                _recintos.Recintos(i) = _recintos.Recintos(i + 1)
                _controles_recintos(i).Posicion = i
                _controles_recintos(i).Location = ptn
                ptn = New Point(ptn.X, ptn.Y + _controles_recintos(i + 1).Height)
            Next

            ' Trims the duplicate last element left by the shift.
            ReDim Preserve _controles_recintos(_numero_de_recintos)
            ReDim Preserve _recintos.Recintos(_numero_de_recintos)

            ' Focus goes to the child that took the removed slot, or to the new last child when
            ' the removed one was last.
            If pos <= _numero_de_recintos Then
                _controles_recintos(pos).Txt_nome_recinto.Focus()
            ElseIf _numero_de_recintos > -1 Then
                _controles_recintos(_numero_de_recintos).Txt_nome_recinto.Focus()
            End If
        Else
            ' The only room was removed, so everything is reset.
            Valeirar_control()
        End If

        Modificado = True

    End Sub

    ''' <summary>
    ''' pos_recinto is compared with each child's room ID. With no early exit, the last match wins.
    ''' </summary>
    Public Sub Modificar_o_nome_dun_recinto(ByVal rec As Tipos_de_datos.Estructuras.Recinto_novo, ByVal pos_recinto As Integer)

        If _controles_recintos Is Nothing Then Exit Sub

        Dim pos As Integer = -1

        For i As Integer = 0 To _controles_recintos.Length - 1

            '''Se o compoñente está presente ...
            If pos_recinto = _controles_recintos(i).Recinto.ID_recinto Then
                pos = i
            End If

        Next

        If pos <> -1 Then

            ' The name is written to both the stored data and the child's text box, keeping the
            ' two in step.
            _recintos.Recintos(pos).Nome_recinto = rec.Nome_recinto

            _controles_recintos(pos).Txt_nome_recinto.Text = rec.Nome_recinto

        End If

    End Sub

    'Confirma se o compoñente está presente
    Public Function Existe_recinto(ByVal id As Integer) As Boolean

        ' Matches on the ID held by each child, not on the stored array.
        If _controles_recintos IsNot Nothing Then

            For i As Integer = 0 To _controles_recintos.Length - 1

                '''Se o compoñente está presente ...
                If id = _controles_recintos(i).Recinto.ID_recinto Then
                    Return True
                End If

            Next

        End If

        Return False

    End Function

    ''' <summary>
    ''' Replaces the whole room in both the array and the child, found by ID. Unknown IDs are
    ''' ignored.
    ''' </summary>
    Public Sub Actualizar_datos_dun_recinto(ByVal rec As Tipos_de_datos.Estructuras.Recinto_novo)

        If _controles_recintos Is Nothing Then Exit Sub

        Dim pos As Integer = -1

        For i As Integer = 0 To _controles_recintos.Length - 1

            '''Se o compoñente está presente ...
            If rec.ID_recinto = _controles_recintos(i).Recinto.ID_recinto Then
                pos = i
            End If

        Next

        If pos <> -1 Then

            _recintos.Recintos(pos) = rec

            _controles_recintos(pos).Recinto = rec

        End If

    End Sub

End Class
