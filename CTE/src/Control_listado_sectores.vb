' Shows a list of sectors as stacked, read-only name rows and tracks which one is selected.
' Assigning the sectores property clears any old rows. It then adds one
' Control_datos_sector_listado per sector to pnl_datos_sectores and flags and focuses the first
' row. A selection change can come from a row raising sector_got_focus or from setting
' Seleccionar_sector. Both paths go through seleccionar_o_sector, which keeps the row flags, the
' selected index and the selected sector in step, and then raise Cambiou_sector_seleccionado.
Imports System.Windows.Forms
Imports System.Drawing
Imports Tipos_de_datos
Imports Idiomas
Imports CTE.Control_datos_sector_listado
Partial Public Class Control_listado_sectores
    Inherits System.Windows.Forms.UserControl
    Public Event Cambiou_sector_seleccionado(ByVal c As Control_listado_sectores)
    Private _sectores As Estructuras.Sectores
    Private Ctrl_datos_sectores() As Control_datos_sector_listado
    ''' <summary>
    ''' Holds the index of the last row, not a count, so -1 means no rows and the loops run 0 To
    ''' num_sectores.
    ''' </summary>
    Private num_sectores As Integer = -1
    Private _posicion_sector_seleccionado As Integer = -1
    Private _sector_seleccionado As New Estructuras.Sector
    Private _vacio As Boolean = True

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' All rows share this handler, and focus on the row that is already selected raises no event.
    ''' </summary>
    Private Sub Ctrl_datos_sectores_got_focus(ByVal sender As Control_datos_sector_listado)
        If _posicion_sector_seleccionado <> sender.Posicion Then
            seleccionar_o_sector(sender.Posicion)
            RaiseEvent Cambiou_sector_seleccionado(Me)
        End If
    End Sub
    ''' <summary>
    ''' Carga en un control a tabla sectores e permite selecionar un sector concreto
    ''' </summary>
    ''' <param name="sectores"></param>
    ''' <remarks></remarks>
    Private Sub Cargar_sectores_na_lista(ByVal sectores As Estructuras.Sectores)
        Dim punto As Point
        ' A missing or empty array leaves the list empty and Vacio unchanged.
        If sectores.sectores Is Nothing OrElse sectores.sectores.Length = 0 Then Exit Sub
        num_sectores = 0
        _vacio = False
        ' Used here only to size the array: 3 sectors give 2, so ReDim makes 3 slots. It is reset
        ' to -1 so the loop's increments yield 0, 1, 2.
        num_sectores = sectores.sectores.Length - 1

        ReDim Ctrl_datos_sectores(num_sectores)
        num_sectores = -1
        For Each sector As Estructuras.Sector In sectores.sectores
            num_sectores += 1
            ' Each row sits directly below the previous one, at the previous Y plus its height.
            ' The first row starts at Y = 1.
            If num_sectores > 0 Then
                punto = New Point(0, Ctrl_datos_sectores(num_sectores - 1).Location.Y + Ctrl_datos_sectores(num_sectores - 1).Height)
            Else
                punto = New Point(0, 1)


            End If
            Ctrl_datos_sectores(num_sectores) = New Control_datos_sector_listado
            Me.pnl_datos_sectores.Controls.Add(Ctrl_datos_sectores(num_sectores))
            Ctrl_datos_sectores(num_sectores).Location = punto
            ' The focus handler passes Posicion to seleccionar_o_sector, so it must equal both the
            ' array index and the index in _sectores.sectores.
            Ctrl_datos_sectores(num_sectores).Posicion = num_sectores
            Ctrl_datos_sectores(num_sectores).txt_Nome.Text = sector.Nome
            Ctrl_datos_sectores(num_sectores).txt_Nome.ReadOnly = True
            AddHandler Ctrl_datos_sectores(num_sectores).sector_got_focus, AddressOf Ctrl_datos_sectores_got_focus
        Next
        ' Only the row flag is set here; _posicion_sector_seleccionado stays -1 unless a later
        ' selection updates it.
        Ctrl_datos_sectores(0).Seleccionado = True
        Ctrl_datos_sectores(0).txt_Nome.Focus()
    End Sub
    ''' <summary>
    ''' Gestiona a selección dos sectores
    ''' </summary>
    ''' <param name="indice_sector"></param>
    ''' <remarks></remarks>
    Private Sub seleccionar_o_sector(ByVal indice_sector As Integer)
        Dim i As Integer
        ' Resetting first means an index outside 0..num_sectores clears every row's flag and
        ' leaves position -1 with an empty Sector.
        _posicion_sector_seleccionado = -1
        _sector_seleccionado = New Estructuras.Sector
        For i = 0 To num_sectores
            If i <> indice_sector Then
                If Ctrl_datos_sectores(i).Seleccionado Then Ctrl_datos_sectores(i).Seleccionado = False
            Else
                Ctrl_datos_sectores(i).Seleccionado = True
                _posicion_sector_seleccionado = i
                ' Depends on the rows having been built in the same order as _sectores.sectores.
                _sector_seleccionado = _sectores.sectores(i)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Valeira cada un dos campos dos sectores dos controis cargados. 
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Valeirar_Control_Sectores()
        Dim j, i As Integer
        ' When nothing has been loaded, the Nothing check skips the removal and only the state
        ' below is reset.
        If Not Ctrl_datos_sectores Is Nothing Then
            j = Ctrl_datos_sectores.Length - 1
            For i = 0 To j
                Me.pnl_datos_sectores.Controls.Remove(Ctrl_datos_sectores(i))
            Next
        End If
        num_sectores = -1
        Ctrl_datos_sectores = Nothing
        _posicion_sector_seleccionado = -1
        _vacio = True
    End Sub

    ''' <summary>
    ''' Carga dos valores idiomáticos do control
    ''' </summary>
    ''' <param name="idioma"></param>
    ''' <remarks></remarks>
    Private Sub Cargar_idioma(ByVal idioma As IdiomasUtilidades.Idiomas)
        _idioma = idioma
        ' The label text is message 414 in the chosen language.
        Me.lbl_nome_sector.Text = IdiomasUtilidades.cargar_mensaxe(414, idioma)
    End Sub

    Private _idioma As IdiomasUtilidades.Idiomas
    Public Property Idioma() As IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal Value As IdiomasUtilidades.Idiomas)
            Cargar_idioma(Value)
        End Set
    End Property
    Public Property sectores() As Estructuras.Sectores
        Get
            Return _sectores
        End Get
        Set(ByVal Value As Estructuras.Sectores)
            ' The old rows are removed before the new array is stored and loaded, so the panel
            ' never holds both sets.
            Valeirar_Control_Sectores()
            _sectores = Value
            Cargar_sectores_na_lista(_sectores)
        End Set
    End Property
    Public Property Seleccionar_sector() As Integer
        Get
            Return _posicion_sector_seleccionado
        End Get
        Set(ByVal Value As Integer)
            ' Unlike the focus handler, this raises the event even when the index does not change.
            seleccionar_o_sector(Value)
            RaiseEvent Cambiou_sector_seleccionado(Me)
        End Set
    End Property
    Public ReadOnly Property sector_seleccionado() As Estructuras.Sector
        Get
            Return _sector_seleccionado
        End Get
    End Property

    Public ReadOnly Property posicion_sector_seleccionado() As Integer
        Get
            Return _posicion_sector_seleccionado
        End Get
    End Property

    ''' <summary>
    ''' Stays True until a non-empty sector array is loaded, and becomes True again when the list is
    ''' cleared.
    ''' </summary>
    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get
    End Property

End Class
