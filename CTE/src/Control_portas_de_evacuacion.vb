' Keeps a list of evacuation doors as stacked rows in a scrolling panel, with combo boxes and a
' check box that edit the selected door's room, door type, opening device and opening direction.
' Assigning Portas_de_evacuacion rebuilds the rows and selects the first door. Each edit writes
' into the held door array, recomputes the door's person band and whether it meets the rule, marks
' the control modified and raises Evento_houbo_trocos_nunha_porta_de_evacuacion. The room list is
' passed in through the three room methods, and a door's occupancy is its room's person count
' rounded up. While the control fills its own widgets, _cargando is True so the change handlers
' neither write back nor raise events; nested fillers save and restore it.
Imports Tipos_de_datos

''' <summary>
''' The evacuation doors (DB-SI 3, 6): one Control_porta_de_evacuacion_datos row per door, and for
''' the selected door the room it serves, its occupancy (the room's persons), the kind of door,
''' its opening device and whether it opens in the direction of evacuation. A door for more than
''' 50 persons meets the rule only when it is a pivoting door opening in the direction of
''' evacuation.
''' </summary>
Public Class Control_portas_de_evacuacion
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised after a door is recalculated by an edit, an addition or a change in its room's
    ''' persons, carrying the door as it then stands.
    ''' </summary>
    Public Event Evento_houbo_trocos_nunha_porta_de_evacuacion(ByVal c As Control_portas_de_evacuacion, ByVal p As Estructuras.Porta_de_evacuacion)
    ''' <summary>
    ''' Raised for a door removed by the delete link or because its room was deleted.
    ''' </summary>
    Public Event Evento_Eliminar_porta_de_evacuacion(ByVal c As Control_portas_de_evacuacion, ByVal p As Estructuras.Porta_de_evacuacion)

    Friend Pnl_portas As New Panel
    Friend WithEvents Lkl_engadir As New LinkLabel
    Friend WithEvents Lkl_eliminar As New LinkLabel
    Friend WithEvents Cbx_recinto As New ComboBox
    Friend Lbl_ocupacion As New Label
    Friend WithEvents Cbx_tipo_de_porta As New ComboBox
    Friend WithEvents Cbx_manobra As New ComboBox
    Friend WithEvents Ckb_abre_no_sentido As New CheckBox
    Friend Lbl_cumpre As New Label
    ''' <summary>
    ''' One row per door, where row i shows door i. It is Nothing while there are no doors.
    ''' </summary>
    Private _controis() As Control_porta_de_evacuacion_datos
    Private _portas As Estructuras.Portas_de_evacuacion
    Private _recintos As New List(Of Estructuras.Recinto_novo)
    ''' <summary>
    ''' -1 means no door is selected, and Mostrar_detalle then disables the editors.
    ''' </summary>
    Private _posicion As Integer = -1
    Private _modificouse As Boolean = False
    Private _cargando As Boolean = False
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _tipo_de_obra As Enumerados.Tipo_de_obras

    Public Sub New()
        Pnl_portas.Name = "Pnl_portas"
        Lkl_engadir.Name = "Lkl_engadir"
        Lkl_eliminar.Name = "Lkl_eliminar"
        Cbx_recinto.Name = "Cbx_recinto"
        Lbl_ocupacion.Name = "Lbl_ocupacion"
        Cbx_tipo_de_porta.Name = "Cbx_tipo_de_porta"
        Cbx_manobra.Name = "Cbx_manobra"
        Ckb_abre_no_sentido.Name = "Ckb_abre_no_sentido"
        Lbl_cumpre.Name = "Lbl_cumpre"
        Me.Size = New Size(796, 345)
        Pnl_portas.SetBounds(0, 0, 300, 310)
        Pnl_portas.AutoScroll = True
        Lkl_engadir.SetBounds(0, 318, 140, 20)
        Lkl_eliminar.SetBounds(150, 318, 140, 20)
        Cbx_recinto.SetBounds(310, 0, 300, 22)
        Cbx_recinto.DropDownStyle = ComboBoxStyle.DropDownList
        Lbl_ocupacion.SetBounds(310, 30, 300, 20)
        Cbx_tipo_de_porta.SetBounds(310, 56, 300, 22)
        Cbx_tipo_de_porta.DropDownStyle = ComboBoxStyle.DropDownList
        Cbx_manobra.SetBounds(310, 86, 300, 22)
        Cbx_manobra.DropDownStyle = ComboBoxStyle.DropDownList
        Ckb_abre_no_sentido.SetBounds(310, 116, 300, 22)
        Lbl_cumpre.SetBounds(310, 146, 300, 20)
        Me.Controls.AddRange(New Control() {Pnl_portas, Lkl_engadir, Lkl_eliminar, Cbx_recinto, Lbl_ocupacion, Cbx_tipo_de_porta, Cbx_manobra, Ckb_abre_no_sentido, Lbl_cumpre})
        ' Routing through the Idioma setter fills the captions and the type and manoeuvre lists,
        ' which are empty until then.
        Idioma = _idioma
    End Sub

    Public Property Portas_de_evacuacion() As Estructuras.Portas_de_evacuacion
        Get
            Return _portas
        End Get
        Set(ByVal value As Estructuras.Portas_de_evacuacion)
            ' Loading stays on during the rebuild so the new rows' name events and the detail
            ' refresh write nothing back. The selection is reset so no old index outlives a
            ' shorter list.
            _cargando = True
            If _controis IsNot Nothing Then
                For Each c As Control_porta_de_evacuacion_datos In _controis
                    Pnl_portas.Controls.Remove(c)
                Next
            End If
            _controis = Nothing
            _posicion = -1
            _portas = value
            If _portas.portas_de_evacuacion IsNot Nothing Then
                For i As Integer = 0 To _portas.portas_de_evacuacion.Length - 1
                    ' Positions are renumbered to the array index so row and door agree; after
                    ' door 1 of three is removed, the former door 2 becomes 1.
                    _portas.portas_de_evacuacion(i).Posicion = i
                    Engadir_fila(i)
                Next
                ' With no doors, _posicion stays -1 and Mostrar_detalle clears and disables the
                ' editors.
                If _portas.portas_de_evacuacion.Length > 0 Then Seleccionar(0)
            End If
            Mostrar_detalle()
            _cargando = False
        End Set
    End Property

    Public ReadOnly Property Posicion_porta_de_evacuacion_seleccionada() As Integer
        Get
            Return _posicion
        End Get
    End Property

    Public Property Modificouse() As Boolean
        Get
            Return _modificouse
        End Get
        Set(ByVal value As Boolean)
            _modificouse = value
        End Set
    End Property

    ''' <summary>
    ''' Only the row panel is hidden; the editors keep their state.
    ''' </summary>
    Public Property Mostrar_portas_de_evacuacion() As Boolean
        Get
            Return Pnl_portas.Visible
        End Get
        Set(ByVal value As Boolean)
            Pnl_portas.Visible = value
        End Set
    End Property

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
            ' The captions and the lists' words in the language; the selected door is shown again in them.
            Lkl_engadir.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("310", value)
            Lkl_eliminar.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("309", value)
            Ckb_abre_no_sentido.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("porta_abre_no_sentido", value)
            ' The handlers ignore any selection change that clearing and refilling the lists
            ' causes.
            _cargando = True
            Cbx_tipo_de_porta.Items.Clear()
            ' The selected index is cast straight to Portas_de_evacuacion_tipo_de_porta, so this
            ' order must follow that enum's values.
            Cbx_tipo_de_porta.Items.AddRange({Idiomas.IdiomasUtilidades.cargar_mensaxe("porta_abatible", value), Idiomas.IdiomasUtilidades.cargar_mensaxe("porta_corredeira", value)})
            Cbx_manobra.Items.Clear()
            ' GetValues yields the values in ascending order, so item index matches the enum value
            ' that the manoeuvre handler casts it back to.
            For Each m As Enumerados.Portas_de_evacuacion_tipo_de_manobra In [Enum].GetValues(GetType(Enumerados.Portas_de_evacuacion_tipo_de_manobra))
                Cbx_manobra.Items.Add(Texto_manobra(m, value))
            Next
            _cargando = False
            Mostrar_detalle()
        End Set
    End Property

    ''' <summary>
    ''' A manoeuvre's words in a language, as the document prints them: the emergency push button's are message 354.
    ''' </summary>
    Public Shared Function Texto_manobra(ByVal m As Enumerados.Portas_de_evacuacion_tipo_de_manobra, ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas) As String
        ' Every other manoeuvre reads a resource from the textos_xml file. Choose is 1-based,
        ' hence m + 1: value 0 takes the first key suffix.
        If m = Enumerados.Portas_de_evacuacion_tipo_de_manobra.Pole_de_emerxencia Then Return Idiomas.IdiomasUtilidades.cargar_mensaxe("354", idioma)
        Return Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_" & Choose(m + 1, "09", "12", "14", "16", "18", "20"), idioma, "textos_xml")
    End Function

    Public Property Tipo_de_obra() As Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

#Region "Recintos"
    ''' <summary>
    ''' The rooms a door may serve; pos is the room's place in recintos.
    ''' </summary>
    Public Sub Engadir_recinto(ByVal recintos As Estructuras.Recintos_novos, ByVal pos As Integer)
        ' The whole room list is reloaded from recintos; the doors' room indices are left
        ' unchanged.
        Cargar_recintos(recintos)
    End Sub

    ''' <summary>
    ''' The doors of a deleted room go with it; doors of the rooms after it follow their room.
    ''' </summary>
    Public Sub Eliminar_recinto(ByVal recintos As Estructuras.Recintos_novos, ByVal pos As Integer)
        If _portas.portas_de_evacuacion IsNot Nothing Then
            Dim quedan As New List(Of Estructuras.Porta_de_evacuacion)
            For Each p As Estructuras.Porta_de_evacuacion In _portas.portas_de_evacuacion
                ' Deleting room 2 drops its doors, moves doors of room 3 to 2 and leaves room 1's
                ' doors alone. Each dropped door is announced before the list is rebuilt.
                If p.iID_recinto = pos Then
                    RaiseEvent Evento_Eliminar_porta_de_evacuacion(Me, p)
                Else
                    If p.iID_recinto > pos Then p.iID_recinto -= 1
                    quedan.Add(p)
                End If
            Next
            Dim ps As Estructuras.Portas_de_evacuacion = _portas
            ' Nothing rather than an empty array, matching the Nothing checks used throughout.
            If quedan.Count > 0 Then ps.portas_de_evacuacion = quedan.ToArray() Else ps.portas_de_evacuacion = Nothing
            ' Assigning through the property rebuilds the rows and selects the first door again.
            Portas_de_evacuacion = ps
        End If
        ' Reloading the rooms afterwards refreshes the detail against the new room list.
        Cargar_recintos(recintos)
    End Sub

    Public Sub Actualizar_ocupacion_por_cambios_nun_recinto(ByVal recintos As Estructuras.Recintos_novos, ByVal pos As Integer)
        Cargar_recintos(recintos)
        If _portas.portas_de_evacuacion Is Nothing Then Exit Sub
        For i As Integer = 0 To _portas.portas_de_evacuacion.Length - 1
            If _portas.portas_de_evacuacion(i).iID_recinto = pos Then
                ' Fractional persons round up, so 12.3 becomes 13. The event is raised per door,
                ' but the modified flag is not set here.
                _portas.portas_de_evacuacion(i).iOcupacion = CInt(Math.Ceiling(recintos.Recintos(pos).iRecinto_num_persoas))
                Calcular(i)
                RaiseEvent Evento_houbo_trocos_nunha_porta_de_evacuacion(Me, _portas.portas_de_evacuacion(i))
            End If
        Next
        Mostrar_detalle()
    End Sub

    ''' <summary>
    ''' The caller's _cargando value is restored rather than cleared, since this may run inside a
    ''' load.
    ''' </summary>
    Private Sub Cargar_recintos(ByVal recintos As Estructuras.Recintos_novos)
        Dim cargando As Boolean = _cargando
        _cargando = True
        _recintos.Clear()
        Cbx_recinto.Items.Clear()
        If recintos.Recintos IsNot Nothing Then
            For Each r As Estructuras.Recinto_novo In recintos.Recintos
                _recintos.Add(r)
                Cbx_recinto.Items.Add(r.Nome_recinto)
            Next
        End If
        _cargando = cargando
        Mostrar_detalle()
    End Sub
#End Region

    ' The number of persons and the rule follow from the occupancy and the answers.
    Private Sub Calcular(ByVal i As Integer)
        With _portas.portas_de_evacuacion(i)
            ' Each band's upper limit is inclusive: 50 gives persoas_ata_50, 75 gives
            ' persoas_ata_100, and 201 gives persoas_ata_200_mais.
            Select Case .iOcupacion
                Case Is <= 50
                    .eNum_persoas_porta_de_evacuacion = Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_50
                Case Is <= 100
                    .eNum_persoas_porta_de_evacuacion = Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_100
                Case Is <= 200
                    .eNum_persoas_porta_de_evacuacion = Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_200
                Case Else
                    .eNum_persoas_porta_de_evacuacion = Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_200_mais
            End Select
            .sNum_persoas_porta_de_evacuacion = CStr(.iOcupacion)
            ' 40 persons always meets the rule. 60 persons meets it only as a pivoting door that
            ' opens in the direction of evacuation; a sliding door fails.
            .bCumpre_requisitos = .iOcupacion <= 50 OrElse _
                (.eTipo_porta_de_evacuacion = Enumerados.Portas_de_evacuacion_tipo_de_porta.Pivotantes And .bAbre_no_sentido_da_evacuacion)
        End With
    End Sub

    Private Sub Engadir_fila(ByVal i As Integer)
        ' The first call makes one slot and later calls grow to index i, so rows must be added in
        ' order 0, 1, 2 and so on.
        If _controis Is Nothing Then ReDim _controis(0) Else ReDim Preserve _controis(i)
        Dim c As New Control_porta_de_evacuacion_datos
        c.Posicion = i
        c.Nome_da_porta_de_evacuacion = _portas.portas_de_evacuacion(i).Nome_porta_de_evacuacion
        Pnl_portas.Controls.Add(c)
        ' Each row sits directly under the previous one, and the first row starts at y 1.
        If i > 0 Then c.Location = New Point(0, _controis(i - 1).Location.Y + _controis(i - 1).Height) Else c.Location = New Point(0, 1)
        AddHandler c.Porta_de_evacuacion_seleccionada, AddressOf Fila_seleccionada
        AddHandler c.Evento_houbo_trocos_na_porta_de_evacuacion, AddressOf Cambiou_o_nome
        _controis(i) = c
    End Sub

    Private Sub Seleccionar(ByVal pos As Integer)
        _posicion = pos
        _portas.Posicion_porta_seleccionada = pos
        ' Only the row at pos is highlighted. The rows must already exist, since _controis is read
        ' without a Nothing check.
        For i As Integer = 0 To _controis.Length - 1
            _controis(i).Seleccionado = (i = pos)
        Next
        Mostrar_detalle()
    End Sub

    Private Sub Fila_seleccionada(ByVal c As Control_porta_de_evacuacion_datos)
        ' Clicking the row that is already selected does nothing.
        If c.Posicion <> _posicion Then Seleccionar(c.Posicion)
    End Sub

    Private Sub Cambiou_o_nome(ByVal c As Control_porta_de_evacuacion_datos)
        If _cargando Then Exit Sub
        _portas.portas_de_evacuacion(c.Posicion).Nome_porta_de_evacuacion = c.Nome_da_porta_de_evacuacion
        Houbo_trocos(c.Posicion)
    End Sub

    Private Sub Houbo_trocos(ByVal i As Integer)
        Calcular(i)
        ' The door is recalculated before it is displayed so the rule label is current. The event
        ' comes last so listeners see the final values.
        _modificouse = True
        Mostrar_detalle()
        RaiseEvent Evento_houbo_trocos_nunha_porta_de_evacuacion(Me, _portas.portas_de_evacuacion(i))
    End Sub

    Private Sub Mostrar_detalle()
        ' The bounds check keeps a stale position from indexing past the door array.
        Dim hai As Boolean = _posicion > -1 AndAlso _portas.portas_de_evacuacion IsNot Nothing AndAlso _posicion < _portas.portas_de_evacuacion.Length
        Cbx_recinto.Enabled = hai
        Cbx_tipo_de_porta.Enabled = hai
        Cbx_manobra.Enabled = hai
        Ckb_abre_no_sentido.Enabled = hai
        If Not hai Then
            Lbl_ocupacion.Text = ""
            Lbl_cumpre.Text = ""
            Exit Sub
        End If
        ' Setting the editors fires their change handlers, which this flag turns into no-ops.
        Dim cargando As Boolean = _cargando
        _cargando = True
        With _portas.portas_de_evacuacion(_posicion)
            ' A room index outside the list, such as -1 on a new door, shows no room.
            If .iID_recinto >= 0 And .iID_recinto < Cbx_recinto.Items.Count Then Cbx_recinto.SelectedIndex = .iID_recinto Else Cbx_recinto.SelectedIndex = -1
            Cbx_tipo_de_porta.SelectedIndex = CInt(.eTipo_porta_de_evacuacion)
            Cbx_manobra.SelectedIndex = CInt(.eTipo_de_manobra_porta_de_evacuacion)
            Ckb_abre_no_sentido.Checked = .bAbre_no_sentido_da_evacuacion
            Lbl_ocupacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("421_01", _idioma) & ": " & .iOcupacion
            Lbl_cumpre.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(If(.bCumpre_requisitos, "315", "non_cumpre"), _idioma)
        End With
        _cargando = cargando
    End Sub

    Private Sub Cbx_recinto_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Cbx_recinto.SelectedIndexChanged
        ' A cleared selection (-1) is ignored so it never erases the door's room.
        If _cargando Or _posicion < 0 Or Cbx_recinto.SelectedIndex < 0 Then Exit Sub
        _portas.portas_de_evacuacion(_posicion).iID_recinto = Cbx_recinto.SelectedIndex
        ' _recintos and the combo items are filled together, so the same index finds the same
        ' room.
        _portas.portas_de_evacuacion(_posicion).iOcupacion = CInt(Math.Ceiling(_recintos(Cbx_recinto.SelectedIndex).iRecinto_num_persoas))
        Houbo_trocos(_posicion)
    End Sub

    Private Sub Cbx_tipo_de_porta_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Cbx_tipo_de_porta.SelectedIndexChanged
        If _cargando Or _posicion < 0 Then Exit Sub
        _portas.portas_de_evacuacion(_posicion).eTipo_porta_de_evacuacion = CType(Cbx_tipo_de_porta.SelectedIndex, Enumerados.Portas_de_evacuacion_tipo_de_porta)
        ' The type's text is stored in the current language along with the enum value.
        _portas.portas_de_evacuacion(_posicion).sTipo_porta_de_evacuacion = Cbx_tipo_de_porta.Text
        Houbo_trocos(_posicion)
    End Sub

    Private Sub Cbx_manobra_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Cbx_manobra.SelectedIndexChanged
        If _cargando Or _posicion < 0 Then Exit Sub
        _portas.portas_de_evacuacion(_posicion).eTipo_de_manobra_porta_de_evacuacion = CType(Cbx_manobra.SelectedIndex, Enumerados.Portas_de_evacuacion_tipo_de_manobra)
        _portas.portas_de_evacuacion(_posicion).sTipo_de_manobra_porta_de_evacuacion = Cbx_manobra.Text
        Houbo_trocos(_posicion)
    End Sub

    Private Sub Ckb_abre_no_sentido_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Ckb_abre_no_sentido.CheckedChanged
        If _cargando Or _posicion < 0 Then Exit Sub
        _portas.portas_de_evacuacion(_posicion).bAbre_no_sentido_da_evacuacion = Ckb_abre_no_sentido.Checked
        Houbo_trocos(_posicion)
    End Sub

    Private Sub Lkl_engadir_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Lkl_engadir.LinkClicked
        Dim n As Integer = 0
        If _portas.portas_de_evacuacion IsNot Nothing Then n = _portas.portas_de_evacuacion.Length
        ' ReDim Preserve on a Nothing array creates a one-element array, so the first door also
        ' goes through this line.
        ReDim Preserve _portas.portas_de_evacuacion(n)
        _portas.portas_de_evacuacion(n) = New Estructuras.Porta_de_evacuacion
        _portas.portas_de_evacuacion(n).Nome_porta_de_evacuacion = ""
        ' -1 means no room or exit is chosen yet.
        _portas.portas_de_evacuacion(n).iID_recinto = -1
        _portas.portas_de_evacuacion(n).iID_saida = -1
        _portas.portas_de_evacuacion(n).Posicion = n
        Engadir_fila(n)
        Seleccionar(n)
        ' The new door has occupancy 0, so it falls in the lowest band, meets the rule and marks
        ' the control modified.
        Houbo_trocos(n)
    End Sub

    Private Sub Lkl_eliminar_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Lkl_eliminar.LinkClicked
        If _posicion < 0 Or _portas.portas_de_evacuacion Is Nothing Then Exit Sub
        Dim p As Estructuras.Porta_de_evacuacion = _portas.portas_de_evacuacion(_posicion)
        ' After the shortened copy is assigned back, the property rebuilds the rows and reselects
        ' the first door.
        Dim l As New List(Of Estructuras.Porta_de_evacuacion)(_portas.portas_de_evacuacion)
        l.RemoveAt(_posicion)
        Dim ps As Estructuras.Portas_de_evacuacion = _portas
        If l.Count > 0 Then ps.portas_de_evacuacion = l.ToArray() Else ps.portas_de_evacuacion = Nothing
        Portas_de_evacuacion = ps
        _modificouse = True
        ' The removed door is announced only after the list has been rebuilt without it.
        RaiseEvent Evento_Eliminar_porta_de_evacuacion(Me, p)
    End Sub
End Class
