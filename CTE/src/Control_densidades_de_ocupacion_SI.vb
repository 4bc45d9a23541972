' Shows a vertical list of control_datos_densidade rows, one per occupancy density entry, and
' keeps a parallel Estructuras array of their data plus a total of people shown in
' Txt_Total_Sector. Rows are created by Cargar_densidade, from the Densidades_de_ocupacion setter
' or the add link, and removed by the delete link or Valeirar_control. The row array, the data
' array and _numero_de_densidades must change together. Each row's Posicion must equal its index,
' because the handlers use it to find the data slot. Child row events pass through private
' handlers that copy row data into the array, recompute the total and raise this control's own
' events.
Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos

Public Class Control_densidades_de_ocupacion_SI
    'variables publicas
    Public Event Cambiou_a_superfie_minima(ByVal c As Control_densidades_de_ocupacion_SI)
    Public Event Cambiou_o_total_de_persoas(ByVal c As Control_densidades_de_ocupacion_SI)
    Public Event Evento_houbo_cambios(ByVal c As Control_densidades_de_ocupacion_SI)
    Public Event Pulsou_Eliminar_Uso(ByVal c As Control_densidades_de_ocupacion_SI)
    Public Event Pulsou_Engadir_Uso(ByVal c As Control_densidades_de_ocupacion_SI)

    'variables propias

    Private _controles_densidades_de_ocupacion() As control_datos_densidade
    ''' <summary>
    ''' Index of the selected row, or -1 when none is selected; the delete link uses it directly as
    ''' an array index.
    ''' </summary>
    Private _posicion_densidade_seleccionada As Integer = -1
    Private _numero_de_densidades As Integer = 0
    Private _densidades_de_ocupacion As Estructuras.Densidades_de_ocupacion


    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = 0
    ''' <summary>
    ''' True while no rows exist; the delete link decides its Enabled state from this flag.
    ''' </summary>
    Private _vacio As Boolean = True
    Private _estado_control As Boolean = True
    ''' <summary>
    ''' Cached sum of Numero_de_personas over all rows, rebuilt by Calcular_Numero_Personas.
    ''' </summary>
    Private _numero_de_persoas As Integer = 0

    Public Property Densidades_de_ocupacion() As Estructuras.Densidades_de_ocupacion
        Get
            Return _densidades_de_ocupacion
        End Get
        Set(ByVal valor As Estructuras.Densidades_de_ocupacion)
            _densidades_de_ocupacion = valor
            ' When the incoming array is Nothing, the value is stored but the rows already on
            ' screen are left as they are.
            If Not _densidades_de_ocupacion.Densidades_de_ocupacion Is Nothing Then
                ' The count is read before clearing, because Cargar_densidade rebuilds the field's
                ' array from length one as each entry is added; entries are therefore read from
                ' valor rather than from the field.
                Dim numero_de_densidades As Integer = _densidades_de_ocupacion.Densidades_de_ocupacion.Length
                Valeirar_control()
                For Sup As Integer = 0 To numero_de_densidades - 1
                    Engadir_densidade(valor.Densidades_de_ocupacion(Sup))
                Next
            End If
        End Set
    End Property
    Public Property Posicion_densidade_seleccionada() As Integer
        Get
            Return _posicion_densidade_seleccionada
        End Get
        Set(ByVal valor As Integer)
            _posicion_densidade_seleccionada = valor
        End Set
    End Property
    Public Property Numero_de_densidades() As Integer
        Get
            Return _numero_de_densidades
        End Get
        Set(ByVal valor As Integer)
            _numero_de_densidades = valor
        End Set
    End Property
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal valor As Idiomas.IdiomasUtilidades.Idiomas)
            Cargar_idioma(valor)
        End Set
    End Property
    Public Property Desactivar_control() As Boolean
        Get
            Return _estado_control
        End Get
        Set(ByVal value As Boolean)
            _estado_control = value
            LinkLabel_Engadir_Densidade.Enabled = value
            LinkLabel_Eliminar_Densidade.Enabled = value
        End Set
    End Property

    Public ReadOnly Property Numero_de_persoas() As Integer
        Get
            Return _numero_de_persoas
        End Get
    End Property
    ''' <summary>
    ''' Appends one row, growing both arrays by one, then stacks it under the previous row, selects
    ''' it, focuses it and refreshes the total.
    ''' </summary>
    Private Sub Cargar_densidade(ByVal d As Estructuras.Densidade_de_ocupacion)
        _numero_de_densidades = _numero_de_densidades + 1


        ' The first entry uses a plain ReDim, which discards anything left in the data array;
        ' later entries use ReDim Preserve on both arrays in one statement so they stay the same
        ' length.
        If _numero_de_densidades = 1 Then
            ReDim _controles_densidades_de_ocupacion(_numero_de_densidades - 1)
            ReDim _densidades_de_ocupacion.Densidades_de_ocupacion(_numero_de_densidades - 1)
        Else
            ReDim Preserve _controles_densidades_de_ocupacion(_numero_de_densidades - 1), _densidades_de_ocupacion.Densidades_de_ocupacion(_numero_de_densidades - 1)
        End If
        Dim posicion_anterior As Point
        Dim posicion_actual As Point
        If _numero_de_densidades > 1 Then
            ' Each row starts where the previous one ends. With rows 30 high, the first sits at
            ' y=1, the second at y=31 and the third at y=61.
            posicion_actual = New Point(0, _controles_densidades_de_ocupacion(_numero_de_densidades - 2).Location.Y + _controles_densidades_de_ocupacion(_numero_de_densidades - 2).Height)
            posicion_anterior = posicion_actual

        Else
            posicion_actual = New Point(0, 1)
            posicion_anterior = posicion_actual
        End If
        _controles_densidades_de_ocupacion(_numero_de_densidades - 1) = New control_datos_densidade
        ' These three handlers must be removed again in Liberar_control_densidade, or the released
        ' row would keep this control referenced.
        AddHandler _controles_densidades_de_ocupacion(_numero_de_densidades - 1).Densidade_got_focus, AddressOf Control_densidade_got_focus
        AddHandler _controles_densidades_de_ocupacion(_numero_de_densidades - 1).Cambiou_Numero_de_persoas, AddressOf Handler_Cambiou_Numero_de_persoas
        AddHandler _controles_densidades_de_ocupacion(_numero_de_densidades - 1).Cambiou_a_superficie, AddressOf Handler_Cambiou_a_Superficie_dunha_densidade
        ' The language is set before the row is added to the panel, so it shows translated text
        ' from the start.
        _controles_densidades_de_ocupacion(_numero_de_densidades - 1).idioma = _idioma


        Pnl_datos_densidades.Controls.Add(_controles_densidades_de_ocupacion(_numero_de_densidades - 1))

        _controles_densidades_de_ocupacion(_numero_de_densidades - 1).Location = posicion_anterior

        ' Posicion is the back-reference the handlers use to find this row's slot in the data
        ' array.
        _controles_densidades_de_ocupacion(_numero_de_densidades - 1).Posicion = _numero_de_densidades - 1

        _controles_densidades_de_ocupacion(_numero_de_densidades - 1).Densidade_de_ocupacion = d
        _densidades_de_ocupacion.Densidades_de_ocupacion(_numero_de_densidades - 1) = d

        _posicion_densidade_seleccionada = _numero_de_densidades - 1
        _vacio = False
        Calcular_Numero_Personas()
        _controles_densidades_de_ocupacion(_numero_de_densidades - 1).Focus()
    End Sub
    Private Sub Engadir_densidade(ByVal densidade As Estructuras.Densidade_de_ocupacion)
        Cargar_densidade(densidade)
    End Sub
    ''' <summary>
    ''' Must be called for every row taken off the panel, so its events no longer reach this control
    ''' after Dispose.
    ''' </summary>
    Private Sub Liberar_control_densidade(ByVal c As control_datos_densidade)
        RemoveHandler c.Densidade_got_focus, AddressOf Control_densidade_got_focus
        RemoveHandler c.Cambiou_Numero_de_persoas, AddressOf Handler_Cambiou_Numero_de_persoas
        RemoveHandler c.Cambiou_a_superficie, AddressOf Handler_Cambiou_a_Superficie_dunha_densidade
        c.Dispose()
    End Sub
    ''' <summary>
    ''' Keeps a single selection: every other row is cleared, and the focused row's Posicion becomes
    ''' the selected index.
    ''' </summary>
    Private Sub Control_densidade_got_focus(ByVal c_d As control_datos_densidade)
        For sup As Integer = 0 To _numero_de_densidades - 1
            If sup <> c_d.Posicion Then
                _controles_densidades_de_ocupacion(sup).Seleccionado = False
            End If
        Next
        _posicion_densidade_seleccionada = c_d.Posicion
    End Sub
    ''' <summary>
    ''' Builds a default entry of administrative or office use, with its use and zone texts in the
    ''' current language. It is marked vacio unless a positive surface is passed; the add link
    ''' passes none, so new rows start as vacio.
    ''' </summary>
    Private Function get_densidade_vacia(Optional ByVal superficie As Double = 0) As Estructuras.Densidade_de_ocupacion

        get_densidade_vacia.tipo_uso = Enumerados.tipos_de_usos.Servicio_Administrativo_Y_De_Gestion_De_Edificios_U_Oficinas_En_General
        get_densidade_vacia.superfice = superficie
        get_densidade_vacia.uso = control_datos_densidade.Get_Texto_Uso(get_densidade_vacia.tipo_uso, _idioma)
        get_densidade_vacia.zona = control_datos_densidade.Get_Texto_Zona(get_densidade_vacia.tipo_uso, _idioma)
        If superficie > 0 Then
            get_densidade_vacia.vacio = False
        Else
            get_densidade_vacia.vacio = True
        End If
    End Function


    Private Sub LinkLabel_Engadir_Densidade_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Engadir_Densidade.LinkClicked
        Engadir_densidade(get_densidade_vacia())
        LinkLabel_Eliminar_Densidade.Enabled = True
        ' Within this class, only the Desactivar_control setter turns the add link back on.
        LinkLabel_Engadir_Densidade.Enabled = False
        RaiseEvent Pulsou_Engadir_Uso(Me)
    End Sub
    Private Sub LinkLabel_Eliminar_Densidade_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_Densidade.LinkClicked
        ' Runs only when a row is selected, so the -1 sentinel is never used as an index.
        If _numero_de_densidades > 0 And _posicion_densidade_seleccionada > -1 Then
            Dim posicion_anterior As Point = _controles_densidades_de_ocupacion(_posicion_densidade_seleccionada).Location
            Pnl_datos_densidades.Controls.Remove(_controles_densidades_de_ocupacion(_posicion_densidade_seleccionada))
            Liberar_control_densidade(_controles_densidades_de_ocupacion(_posicion_densidade_seleccionada))
            _numero_de_densidades = _numero_de_densidades - 1
            If _numero_de_densidades = 0 Then _vacio = True
            If _numero_de_densidades > 0 Then
                Dim posicion_actual As Point
                ' Shifts every later row and its data up one slot, renumbers Posicion and moves
                ' each row into the gap. Example: rows at y=1, 31 and 61, each 30 high, with index
                ' 0 deleted: the old row 1 moves to y=1 and the old row 2 to y=31.
                For sup As Integer = _posicion_densidade_seleccionada To _numero_de_densidades - 1
                    _controles_densidades_de_ocupacion(sup) = _controles_densidades_de_ocupacion(sup + 1)
                    _densidades_de_ocupacion.Densidades_de_ocupacion(sup) = _densidades_de_ocupacion.Densidades_de_ocupacion(sup + 1)
                    _controles_densidades_de_ocupacion(sup).Posicion = sup
                    _controles_densidades_de_ocupacion(sup).Location = posicion_anterior
                    posicion_actual = New Point(posicion_anterior.X, posicion_anterior.Y + _controles_densidades_de_ocupacion(sup + 1).Height)
                    posicion_anterior = posicion_actual
                Next
                ' Drops the last slot, which after the shift holds a duplicate of the row before
                ' it.
                ReDim Preserve _controles_densidades_de_ocupacion(_numero_de_densidades - 1), _densidades_de_ocupacion.Densidades_de_ocupacion(_numero_de_densidades - 1)
            Else
                _controles_densidades_de_ocupacion = Nothing
                _densidades_de_ocupacion = New Estructuras.Densidades_de_ocupacion
                _posicion_densidade_seleccionada = -1
                _vacio = True
            End If
            ' Focus goes to the row that took the deleted row's index, or to the new last row.
            ' Example: deleting index 0 of 3 focuses the new index 0; deleting index 2 of 3
            ' focuses index 1. With no rows left, selection is -1 and nothing is focused.
            If _posicion_densidade_seleccionada < _numero_de_densidades - 1 Then
                _controles_densidades_de_ocupacion(_posicion_densidade_seleccionada).Focus()
            ElseIf _numero_de_densidades > 0 Then
                _controles_densidades_de_ocupacion(_numero_de_densidades - 1).Focus()
            End If
            If _vacio Then
                LinkLabel_Eliminar_Densidade.Enabled = False
            Else
                LinkLabel_Eliminar_Densidade.Enabled = True
            End If

            Calcular_Numero_Personas()
            RaiseEvent Pulsou_Eliminar_Uso(Me)
        End If
    End Sub
    ''' <summary>
    ''' Sums the live row controls, not the stored structures, and writes the result to
    ''' Txt_Total_Sector; with no rows the total is 0.
    ''' </summary>
    Private Sub Calcular_Numero_Personas()
        _numero_de_persoas = 0
        If _numero_de_densidades > 0 Then
            For Sup As Integer = 0 To _numero_de_densidades - 1
                _numero_de_persoas = _numero_de_persoas + _controles_densidades_de_ocupacion(Sup).Numero_de_personas
            Next
        End If
        Txt_Total_Sector.Text = CStr(_numero_de_persoas)
    End Sub
    Private Sub Handler_Cambiou_Numero_de_persoas(ByVal c_d As control_datos_densidade)
        Dim p As Integer = c_d.Posicion
        ' Copies the row's whole structure into its slot only when Posicion is within range, then
        ' refreshes the total and raises the event even if no slot was updated.
        If p > -1 And p < _numero_de_densidades Then _densidades_de_ocupacion.Densidades_de_ocupacion(p) = _controles_densidades_de_ocupacion(p).Densidade_de_ocupacion
        Calcular_Numero_Personas()
        RaiseEvent Cambiou_o_total_de_persoas(Me)
    End Sub
    Private Sub Handler_Cambiou_a_Superficie_dunha_densidade(ByVal d As control_datos_densidade)
        If _numero_de_densidades > 0 Then
            ' Updates only the surface field of the matching slot. The guard checks only that rows
            ' exist, so it relies on d.Posicion being a valid index.
            _densidades_de_ocupacion.Densidades_de_ocupacion(d.Posicion).superfice = d.Superficie
            RaiseEvent Cambiou_a_superfie_minima(Me)
        End If
    End Sub

    ''' <summary>
    ''' Stores the language first, so later rows and default entries use it; label texts come from
    ''' numbered messages through cargar_mensaxe, and each existing row is switched as well.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        _idioma = idioma
        Me.Lbl_m2_persona.Text = cargar_mensaxe(CStr(421), idioma)
        Me.Lbl_Numero_Personas.Text = cargar_mensaxe(CStr(422), idioma)
        Me.Lbl_Superficie.Text = cargar_mensaxe(CStr(420), idioma)
        Me.Lbl_Tipo_de_Uso.Text = cargar_mensaxe(CStr(418), idioma)
        Me.Lbl_Total_persoas_obra.Text = cargar_mensaxe(CStr(423), idioma)
        Me.Lbl_Zona.Text = cargar_mensaxe(CStr(419), idioma)
        Me.LinkLabel_Engadir_Densidade.Text = cargar_mensaxe(CStr(424), idioma)
        Me.LinkLabel_Eliminar_Densidade.Text = cargar_mensaxe(CStr(425), idioma)
        For Sup As Integer = 0 To _numero_de_densidades - 1
            _controles_densidades_de_ocupacion(Sup).idioma = idioma
        Next
    End Sub
    Private Sub Handler_Cambiou_datos_densidade(ByVal ctrl_densidade As control_datos_densidade)
        Dim p As Integer = ctrl_densidade.Posicion
        ' Same copy-back as the people-count handler, but it raises Evento_houbo_cambios and does
        ' not recompute the total.
        If p > -1 And p < _numero_de_densidades Then _densidades_de_ocupacion.Densidades_de_ocupacion(p) = _controles_densidades_de_ocupacion(p).Densidade_de_ocupacion
        RaiseEvent Evento_houbo_cambios(Me)
    End Sub
    ''' <summary>
    ''' Removes and releases every row and resets the count, selection and total text. The stored
    ''' data structure and _numero_de_persoas are not touched; the next Cargar_densidade reallocates
    ''' the data array from length one and recomputes the total.
    ''' </summary>
    Public Sub Valeirar_control()
        For sup As Integer = 0 To _numero_de_densidades - 1
            Pnl_datos_densidades.Controls.Remove(_controles_densidades_de_ocupacion(sup))
            Liberar_control_densidade(_controles_densidades_de_ocupacion(sup))
        Next
        _numero_de_densidades = 0
        _controles_densidades_de_ocupacion = Nothing
        _posicion_densidade_seleccionada = -1
        _vacio = True
        Txt_Total_Sector.Text = "0"
    End Sub

End Class
