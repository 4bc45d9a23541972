' Edits the building's fire sectors. Elementos loads a Sectores record, builds one
' Control_sector_datos row per sector in Pnl_sectores and selects the first. Selecting a row fills
' the side panel with that sector's use, five situation boxes and their fire resistance lists.
' Edits in the rows or the panel are written straight into the held sectors and end in
' Houbo_cambios, which sets Modificado and raises Evento_houbo_cambios. The _cargando flag blocks
' that write-back while code fills the editors. Deleting a sector reloads everything through
' Elementos, so row positions match array indexes again.
Imports Tipos_de_datos

''' <summary>
''' The fire sectors of the building (DB-SI 1): one Control_sector_datos row per sector with its
''' name and surface, and links to add and delete sectors; beside the rows, the selected sector's
''' use and situations. Elementos holds the sectors; their other fields are kept as they come in.
''' </summary>
Public Class Control_sectores
    Inherits System.Windows.Forms.UserControl

    Public Event Evento_houbo_cambios(ByVal c As Control_sectores)

    Friend Lbl_nome As New Label
    Friend Lbl_superficie As New Label
    Friend Lbl_uso As New Label
    Friend Lbl_situacion As New Label
    Friend WithEvents Lkl_engadir As New LinkLabel
    Friend WithEvents Lkl_eliminar As New LinkLabel
    Friend Pnl_sectores As New Panel
    Friend Pnl_sector As New Panel
    Friend WithEvents Ccf_uso As New controles.control_combo_flat
    Private Ckb_situacions(4) As CheckBox
    ''' <summary>
    ''' Index i of Ckb_situacions and Ccf_resistencias belong together as situation i+1; the
    ''' constructor lays them out in pairs 52 px apart.
    ''' </summary>
    Private Ccf_resistencias(4) As controles.control_combo_flat
    ' The messages of the uses in the order of Enumerados.sector_usos_previstos, as the sectors table
    ' reads them (Form_Codigo_Tecnico_DB_SI.XML_sectores_portas_locais.vb); those of the five situations of Estructuras.Sector,
    ' each with the fire resistance of the walls and ceilings that bound the sector (DB SI 1, table 1.2).
    Private Shared ReadOnly Usos() As String = {"recinto_uso_5", "recinto_uso_4", "sector_uso_comercial_xeral", "sector_uso_comercial_establecemento", "recinto_uso_6", "recinto_uso_8", "recinto_uso_3", "recinto_uso_2", "sector_uso_sen_uso"}
    Private Shared ReadOnly Situacions() As String = {"sector_situacion_01", "sector_situacion_02", "sector_situacion_03", "sector_situacion_04", "sector_situacion_05"}
    ''' <summary>
    ''' Texts are compared exactly: Seleccionar finds a saved resistance by its text, so "EI 90"
    ''' gives index 1 and any other text gives -1.
    ''' </summary>
    Private Shared ReadOnly Resistencias() As String = {"EI 60", "EI 90", "EI 120", "EI 180"}
    ''' <summary>
    ''' Row i shows sector i, and each row's Posicion is the index into _elementos.sectores that the
    ''' row handlers use.
    ''' </summary>
    Private _controis() As Control_sector_datos
    Private _elementos As Estructuras.Sectores
    ''' <summary>
    ''' -1 while no sector is selected; the panel handler checks this before writing.
    ''' </summary>
    Private _posicion_seleccionado As Integer = -1
    Private _modificado As Boolean = False
    Private _cargando As Boolean = False
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _numero_de_plantas As Integer
    Private _tipo_de_obra As Enumerados.Tipo_de_obras

    Public Sub New()
        Lbl_nome.Name = "Lbl_nome"
        Lbl_superficie.Name = "Lbl_superficie"
        Lkl_engadir.Name = "Lkl_engadir"
        Lkl_eliminar.Name = "Lkl_eliminar"
        Pnl_sectores.Name = "Pnl_sectores"
        Lbl_uso.Name = "Lbl_uso"
        Lbl_situacion.Name = "Lbl_situacion"
        Me.Size = New Size(797, 422)
        Lbl_nome.SetBounds(0, 0, 300, 20)
        Lbl_superficie.SetBounds(300, 0, 120, 20)
        Pnl_sectores.SetBounds(0, 22, 460, 370)
        Pnl_sectores.AutoScroll = True
        Lkl_engadir.SetBounds(0, 396, 150, 20)
        Lkl_eliminar.SetBounds(160, 396, 150, 20)
        Me.Controls.AddRange(New Control() {Lbl_nome, Lbl_superficie, Pnl_sectores, Lkl_engadir, Lkl_eliminar})
        Pnl_sector.Name = "Pnl_sector"
        Pnl_sector.SetBounds(470, 0, 327, 340)
        Pnl_sector.Visible = False
        Lbl_uso.SetBounds(0, 0, 320, 20)
        Lbl_situacion.SetBounds(0, 52, 320, 20)
        Ccf_uso.Name = "Ccf_uso"
        Ccf_uso.SetBounds(0, 22, 320, 22)
        Ccf_uso.BorderColor = Color.FromArgb(92, 120, 143)
        Pnl_sector.Controls.AddRange(New Control() {Lbl_uso, Ccf_uso, Lbl_situacion})
        For i As Integer = 0 To 4
            Ckb_situacions(i) = New CheckBox With {.Name = "Ckb_situacion_0" & (i + 1), .Bounds = New Rectangle(0, 74 + i * 52, 327, 22)}
            Ccf_resistencias(i) = New controles.control_combo_flat With {.Name = "Ccf_resistencia_0" & (i + 1), .Bounds = New Rectangle(20, 97 + i * 52, 120, 22), .BorderColor = Ccf_uso.BorderColor}
            Ccf_resistencias(i).Items.AddRange(Resistencias)
            AddHandler Ckb_situacions(i).CheckedChanged, AddressOf Cambiou_uso_ou_situacion
            AddHandler Ccf_resistencias(i).SelectedIndexChanged, AddressOf Cambiou_uso_ou_situacion
            Pnl_sector.Controls.AddRange(New Control() {Ckb_situacions(i), Ccf_resistencias(i)})
        Next
        Me.Controls.Add(Pnl_sector)
        ' Fills the captions and the use list with the language value held at construction, so the
        ' list has its items before any Elementos is loaded.
        Idioma = _idioma
    End Sub

    Public Property Elementos() As Estructuras.Sectores
        Get
            Return _elementos
        End Get
        Set(ByVal value As Estructuras.Sectores)
            ' The loading flag goes up before clearing, so building rows and editors writes
            ' nothing back and raises no change.
            _cargando = True
            Valeirar()
            _elementos = value
            ' Rewrites each sector's use and situation texts from the current lists before the
            ' rows are built.
            Textos_no_idioma()
            If _elementos.sectores IsNot Nothing Then
                For i As Integer = 0 To _elementos.sectores.Length - 1
                    Engadir_fila(i)
                Next
                ' An empty array leaves nothing selected and the side panel hidden by Valeirar.
                If _elementos.sectores.Length > 0 Then Seleccionar(0)
            End If
            _cargando = False
        End Set
    End Property

    Public ReadOnly Property Posicion_elemento_seleccionado() As Integer
        Get
            Return _posicion_seleccionado
        End Get
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
        End Set
    End Property

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
            ' The captions in the language.
            Lbl_nome.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("414", value)
            Lbl_superficie.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("420", value)
            Lkl_engadir.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("310", value)
            Lkl_eliminar.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("309", value)
            Lbl_uso.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("sector_uso_previsto", value)
            Lbl_situacion.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("sector_situacion", value)
            ' The uses and situations too; clearing the list drops the selection, which the selected
            ' sector gets back, and each sector's texts are put in the language.
            Dim cargando As Boolean = _cargando
            ' The flag is saved and restored rather than cleared, so suppression stays on when
            ' this runs inside another load. Clearing and refilling the use list fires
            ' SelectedIndexChanged, which must not write back here.
            _cargando = True
            Ccf_uso.Items.Clear()
            For i As Integer = 0 To Usos.Length - 1
                Ccf_uso.Items.Add(Idiomas.IdiomasUtilidades.cargar_mensaxe(Usos(i), value))
            Next
            For i As Integer = 0 To 4
                Ckb_situacions(i).Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(Situacions(i), value)
            Next
            Textos_no_idioma()
            If _posicion_seleccionado > -1 Then Seleccionar(_posicion_seleccionado)
            _cargando = cargando
        End Set
    End Property

    Public Property Numero_de_plantas_de_la_obra() As Integer
        Get
            Return _numero_de_plantas
        End Get
        Set(ByVal value As Integer)
            _numero_de_plantas = value
        End Set
    End Property

    Public Property Tipo_de_obra() As Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

    Private Sub Valeirar()
        If _controis IsNot Nothing Then
            For Each c As Control_sector_datos In _controis
                Pnl_sectores.Controls.Remove(c)
            Next
        End If
        ' Rows are only taken off the panel; the next Engadir_fila starts a fresh array.
        _controis = Nothing
        _posicion_seleccionado = -1
        Pnl_sector.Visible = False
    End Sub

    ' Rows stand one under the other; row i shows sector i.
    Private Sub Engadir_fila(ByVal i As Integer)
        ' Rows must be added in index order from 0. The array is resized to exactly i+1 places,
        ' and row i-1 must already exist to place row i.
        If _controis Is Nothing Then
            ReDim _controis(0)
        Else
            ReDim Preserve _controis(i)
        End If
        Dim c As New Control_sector_datos
        c.Posicion = i
        c.Valor_Txt_01 = _elementos.sectores(i).Nome
        c.Valor_Txt_02 = CStr(_elementos.sectores(i).Superficie)
        Pnl_sectores.Controls.Add(c)
        If i > 0 Then
            ' Each row sits right under the previous one; row 1, for example, goes at 1 plus row
            ' 0's height.
            c.Location = New Point(0, _controis(i - 1).Location.Y + _controis(i - 1).Height)
        Else
            c.Location = New Point(0, 1)
        End If
        AddHandler c.Evento_Control_seleccionado, AddressOf Fila_seleccionada
        AddHandler c.Evento_cambiou_o_valor_do_campo_01, AddressOf Cambiou_o_nome
        AddHandler c.Evento_cambiou_o_valor_do_campo_02, AddressOf Cambiou_a_superficie
        _controis(i) = c
    End Sub

    Private Sub Seleccionar(ByVal pos As Integer)
        _posicion_seleccionado = pos
        ' The selection is also stored in the record, so it travels with Elementos.
        _elementos.sector_seleccionado = pos
        For i As Integer = 0 To _controis.Length - 1
            ' Seleccionado paints each row. The newly selected row raises its selection event, and
            ' Fila_seleccionada ignores it because the position already matches.
            _controis(i).Seleccionado = (i = pos)
        Next
        ' The editors beside the rows show the selected sector's use and situations.
        Dim cargando As Boolean = _cargando
        ' Filling the editors fires their change events. With the flag up,
        ' Cambiou_uso_ou_situacion returns instead of writing half-loaded values into this sector,
        ' such as situation 1's new tick next to the previous sector's resistance.
        _cargando = True
        With _elementos.sectores(pos)
            ' Uses outside 0..8, such as the -1 of a new sector, leave the list with nothing
            ' selected.
            Ccf_uso.SelectedIndex = If(.eUso_previsto >= 0 And .eUso_previsto < Usos.Length, CInt(.eUso_previsto), -1)
            Dim marcadas() As Boolean = {.bSit_01_Sotano_h_maior_ca_28, .bSit_02_Sotano_h_menor_que_28, .bSit_03_Sobre_rasante_h_menor_ou_igual_15, .bSit_04_Sobre_rasante_h_entre_15_e_28, .bSit_05_Sobre_rasante_h_maior_ca_28}
            Dim resistencias_sector() As String = {.sResistencia_01, .sResistencia_02, .sResistencia_03, .sResistencia_04, .sResistencia_05}
            For i As Integer = 0 To 4
                Ckb_situacions(i).Checked = marcadas(i)
                Ccf_resistencias(i).SelectedIndex = Array.IndexOf(Resistencias, resistencias_sector(i))
            Next
        End With
        Pnl_sector.Visible = True
        _cargando = cargando
    End Sub

    Private Sub Cambiou_uso_ou_situacion(ByVal sender As Object, ByVal e As EventArgs) Handles Ccf_uso.SelectedIndexChanged
        ' One handler serves all eleven editors, so any change rewrites every use, situation and
        ' resistance field of the selected sector from the panel.
        If _cargando OrElse _posicion_seleccionado < 0 Then Exit Sub
        With _elementos.sectores(_posicion_seleccionado)
            ' A list with nothing selected gives SelectedIndex -1, which is stored as the enum
            ' value -1.
            .eUso_previsto = CType(Ccf_uso.SelectedIndex, Enumerados.sector_usos_previstos)
            .sUso_previsto = Ccf_uso.Text
            .bSit_01_Sotano_h_maior_ca_28 = Ckb_situacions(0).Checked
            .sSit_01_Sotano_h_maior_ca_28 = Ckb_situacions(0).Text
            .eResistencia_01 = CType(Ccf_resistencias(0).SelectedIndex, Enumerados.resistencia_o_fogo_de_paredes_e_teitos)
            .sResistencia_01 = Ccf_resistencias(0).Text
            .bSit_02_Sotano_h_menor_que_28 = Ckb_situacions(1).Checked
            .sSit_02_Sotano_h_menor_que_28 = Ckb_situacions(1).Text
            .eResistencia_02 = CType(Ccf_resistencias(1).SelectedIndex, Enumerados.resistencia_o_fogo_de_paredes_e_teitos)
            .sResistencia_02 = Ccf_resistencias(1).Text
            .bSit_03_Sobre_rasante_h_menor_ou_igual_15 = Ckb_situacions(2).Checked
            .sSit_03_Sobre_rasante_h_menor_ou_igual_15 = Ckb_situacions(2).Text
            .eResistencia_03 = CType(Ccf_resistencias(2).SelectedIndex, Enumerados.resistencia_o_fogo_de_paredes_e_teitos)
            .sResistencia_03 = Ccf_resistencias(2).Text
            .bSit_04_Sobre_rasante_h_entre_15_e_28 = Ckb_situacions(3).Checked
            .sSit_04_Sobre_rasante_h_entre_15_e_28 = Ckb_situacions(3).Text
            .eResistencia_04 = CType(Ccf_resistencias(3).SelectedIndex, Enumerados.resistencia_o_fogo_de_paredes_e_teitos)
            .sResistencia_04 = Ccf_resistencias(3).Text
            .bSit_05_Sobre_rasante_h_maior_ca_28 = Ckb_situacions(4).Checked
            .sSit_05_Sobre_rasante_h_maior_ca_28 = Ckb_situacions(4).Text
            .eResistencia_05 = CType(Ccf_resistencias(4).SelectedIndex, Enumerados.resistencia_o_fogo_de_paredes_e_teitos)
            .sResistencia_05 = Ccf_resistencias(4).Text
        End With
        Houbo_cambios()
    End Sub

    ' A sector's use and situations are kept by their numbers; their texts, which the documents print,
    ' are those of the list and the boxes.
    Private Sub Textos_no_idioma()
        ' Nothing to do before any sectors exist.
        If _elementos.sectores Is Nothing Then Exit Sub
        For i As Integer = 0 To _elementos.sectores.Length - 1
            With _elementos.sectores(i)
                ' The use text is looked up by number in the list, so use 2 takes the list's third
                ' item; a use out of range gets an empty text.
                .sUso_previsto = If(.eUso_previsto >= 0 And .eUso_previsto < Usos.Length, CStr(Ccf_uso.Items(.eUso_previsto)), "")
                .sSit_01_Sotano_h_maior_ca_28 = Ckb_situacions(0).Text
                .sSit_02_Sotano_h_menor_que_28 = Ckb_situacions(1).Text
                .sSit_03_Sobre_rasante_h_menor_ou_igual_15 = Ckb_situacions(2).Text
                .sSit_04_Sobre_rasante_h_entre_15_e_28 = Ckb_situacions(3).Text
                .sSit_05_Sobre_rasante_h_maior_ca_28 = Ckb_situacions(4).Text
            End With
        Next
    End Sub

    Private Sub Fila_seleccionada(ByVal c As Control_sector_datos)
        ' Clicking the row that is already selected does not reload the panel.
        If c.Posicion <> _posicion_seleccionado Then Seleccionar(c.Posicion)
    End Sub

    Private Sub Cambiou_o_nome(ByVal c As Control_sector_datos)
        _elementos.sectores(c.Posicion).Nome = c.Valor_Txt_01
        Houbo_cambios()
    End Sub

    Private Sub Cambiou_a_superficie(ByVal c As Control_sector_datos)
        Dim v As Double = 0
        ' Text that does not parse, such as an empty box, stores 0, because TryParse sets v to 0
        ' on failure; parsing follows the current culture.
        Double.TryParse(c.Valor_Txt_02, v)
        _elementos.sectores(c.Posicion).Superficie = v
        Houbo_cambios()
    End Sub

    Private Sub Houbo_cambios()
        ' Changes made while loading neither mark the control modified nor raise the event.
        If _cargando Then Exit Sub
        _modificado = True
        RaiseEvent Evento_houbo_cambios(Me)
    End Sub

    Private Sub Lkl_engadir_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Lkl_engadir.LinkClicked
        Dim n As Integer = 0
        If _elementos.sectores IsNot Nothing Then n = _elementos.sectores.Length
        ' Grows the array by one place; with no sectors yet, n is 0 and a one-element array is
        ' made.
        ReDim Preserve _elementos.sectores(n)
        _elementos.sectores(n) = New Estructuras.Sector
        _elementos.sectores(n).Nome = ""
        ' No use chosen yet: the sectors table prints no use's conditions.
        _elementos.sectores(n).eUso_previsto = CType(-1, Enumerados.sector_usos_previstos)
        Engadir_fila(n)
        Seleccionar(n)
        ' Focus goes to the new row's name box so the user can type the name at once.
        _controis(n).Txt_01.Focus()
        Houbo_cambios()
    End Sub

    Private Sub Lkl_eliminar_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Lkl_eliminar.LinkClicked
        ' Needs a selection and at least one sector.
        If _posicion_seleccionado < 0 Or _elementos.sectores Is Nothing Then Exit Sub
        Dim l As New List(Of Estructuras.Sector)(_elementos.sectores)
        l.RemoveAt(_posicion_seleccionado)
        Dim s As Estructuras.Sectores = _elementos
        If l.Count > 0 Then s.sectores = l.ToArray() Else s.sectores = Nothing
        ' Reloading through Elementos rebuilds every row so the positions match the shortened
        ' array. It then selects the first sector again, or none if the list is now empty.
        Elementos = s
        ' Called after the reload, once the loading flag is down again, so the deletion is
        ' reported.
        Houbo_cambios()
    End Sub
End Class
