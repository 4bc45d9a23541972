''' <summary>
''' Shows a vertical list of agent entries inside pnl_principal. The agent structures live in
''' _elementos and one Control_lista_axentes_item per entry lives in Controis, and both arrays are
''' indexed 0 to _num_elementos. Engadir_elemento appends an entry and selects it. The item's
''' Evento_seleccionado then comes back into Handles_Cambiou_o_elemento_seleccionado, which
''' deselects the previously selected item and records _posicion_control_actual. The add link opens
''' a dialog whose result is appended through Cargar_os_elementos_na_lista, within the
''' Numero_maximo_de_elementos cap. The delete link removes the current entry, closes the gap and
''' sets Modificado, which raises Evento_modificouse.
''' </summary>
Public Class Control_lista_axentes
    Inherits System.Windows.Forms.UserControl

    Private _elementos() As Clase_estructuras_axente.Estructura_axente = New Clase_estructuras_axente.Estructura_axente() {}

    Public Event Evento_modificouse(ByVal c As Control_lista_axentes)

    Public Controis() As Control_lista_axentes_item = New Control_lista_axentes_item() {}
    ''' <summary>
    ''' Index of the last entry, not a count: -1 means empty, so the number of entries is
    ''' _num_elementos + 1.
    ''' </summary>
    Private _num_elementos As Integer = -1
    ''' <summary>
    ''' Index of the selected entry, which the delete link removes; -1 when nothing is selected.
    ''' </summary>
    Private _posicion_control_actual As Integer = -1

    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _modificado As Boolean = False
    Private _cargando_datos As Boolean = False
    ''' <summary>
    ''' Cap on the number of entries; reaching it disables Lkl_Engadir, and
    ''' Cargar_os_elementos_na_lista truncates its input to fit.
    ''' </summary>
    Public Numero_maximo_de_elementos As Integer = Integer.MaxValue
    Public ConexionPrincipal As OleDb.OleDbConnection

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal Value As Boolean)
            ' The event fires only on a False to True change, so repeated True assignments notify
            ' once; setting False again rearms it.
            If Value = True And _modificado = False Then
                RaiseEvent Evento_modificouse(Me)
            End If
            _modificado = Value
        End Set
    End Property

    Private _eliminar As Boolean = False

    ''' <summary>
    ''' Takes the items off the panel and resets both arrays to zero length (ReDim to -1), so the
    ''' next Engadir_elemento starts again at index 0.
    ''' </summary>
    Public Sub Valeirar_control()
        Dim i As Integer
        For i = 0 To _num_elementos
            Me.pnl_principal.Controls.Remove(Controis(i))
        Next i
        _num_elementos = -1
        ReDim Controis(_num_elementos)
        ReDim _elementos(_num_elementos)
        _posicion_control_actual = -1
        Me.Lkl_Eliminar.Enabled = False
    End Sub

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
            Cargar_idioma(value)
        End Set
    End Property

    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
    End Sub

    Public ReadOnly Property Elementos() As Clase_estructuras_axente.Estructura_axente()
        Get
            Return _elementos
        End Get
    End Property

    ''' <summary>
    ''' Appends ls after whatever is already listed; a Nothing array adds nothing. _cargando_datos
    ''' stays True for the whole batch.
    ''' </summary>
    Public Sub Cargar_os_elementos_na_lista(ByVal ls() As Clase_estructuras_axente.Estructura_axente)
        _cargando_datos = True
        If ls IsNot Nothing Then
            ' Total after appending, e.g. 2 existing (_num_elementos = 1) plus 4 new gives 6; a
            ' total of zero adds nothing.
            Dim n_elementos As Integer = ls.Length + _num_elementos + 1
            Dim e As Clase_estructuras_axente.Estructura_axente
            If n_elementos > 0 And n_elementos <= Numero_maximo_de_elementos Then
                For Each e In ls
                    Engadir_elemento(e)
                Next
            ElseIf n_elementos > Numero_maximo_de_elementos Then
                Dim j As Integer = 0
                ' Over the cap, only the leading ls entries that fit are taken: with cap 3, one
                ' existing entry and 5 new ones, i runs 1 to 2 and adds ls(0) and ls(1). The
                ' bounds are fixed when the loop starts, so Engadir_elemento raising
                ' _num_elementos does not shorten it.
                For i As Integer = _num_elementos + 1 To Numero_maximo_de_elementos - 1
                    Engadir_elemento(ls(j))
                    j = j + 1
                Next
            End If
        End If
        _cargando_datos = False
    End Sub
    Public Sub Engadir_elemento(ByVal e As Clase_estructuras_axente.Estructura_axente)
        _num_elementos = _num_elementos + 1

        ' Grows both parallel arrays by one slot, keeping existing entries; the first entry needs
        ' no Preserve.
        If _num_elementos = 0 Then
            ReDim Controis(_num_elementos)
            ReDim _elementos(_num_elementos)
        Else
            ReDim Preserve Controis(_num_elementos)
            ReDim Preserve _elementos(_num_elementos)
        End If

        _elementos(_num_elementos) = e

        Dim pos As New Point
        Dim n_pos As New Point
        ' Each entry sits directly under the previous one: with the first at (1, 1) and 30 pixels
        ' high, the second goes to (1, 31).
        If _num_elementos > 0 Then
            n_pos = New Point(1, Controis(_num_elementos - 1).Location.Y + Controis(_num_elementos - 1).Height)
            pos = n_pos
        Else
            n_pos = New Point(1, 1)
            pos = n_pos
        End If
        Controis(_num_elementos) = New Control_lista_axentes_item()
        ' Items are made 20 pixels narrower than the panel; a panel 20 pixels wide or less leaves
        ' the item's default width.
        If Me.pnl_principal.Width > 20 Then
            Controis(_num_elementos).Width = Me.pnl_principal.Width - 20
        End If
        Controis(_num_elementos).Cargando_datos = True
        Controis(_num_elementos).Posicion = _num_elementos
        Cargar_os_datos_dun_elemento(_elementos(_num_elementos), _num_elementos)
        Controis(_num_elementos).Color_No_Seleccionado = Color.White
        Controis(_num_elementos).Color_Seleccionado = Color.FromArgb(226, 236, 242)
        Controis(_num_elementos).Cargando_datos = False
        Me.pnl_principal.Controls.Add(Controis(_num_elementos))
        _posicion_control_actual = _num_elementos

        ' The handler is attached before Seleccionado is set below, so selecting the new item
        ' reaches Handles_Cambiou_o_elemento_seleccionado and the previously selected item gets
        ' deselected.
        AddHandler Controis(_num_elementos).Evento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado

        Controis(_num_elementos).Location = pos
        Controis(_num_elementos).Seleccionado = True
        Controis(_num_elementos).Txt_01.Focus()

        ' Once the count equals the cap, further adds are blocked; any entry makes deletion
        ' possible.
        If Numero_maximo_de_elementos = _num_elementos + 1 Then
            Me.Lkl_Engadir.Enabled = False
        End If
        Me.Lkl_Eliminar.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs whenever an item becomes selected. It stops at the first other selected item, because
    ''' this handler keeps at most one item selected at a time.
    ''' </summary>
    Private Sub Handles_Cambiou_o_elemento_seleccionado(ByVal l As Control_lista_axentes_item)
        Dim pos_selec As Integer = l.Posicion
        Dim i As Integer
        For i = 0 To _num_elementos
            If pos_selec <> i And Controis(i).Seleccionado Then
                Controis(i).Seleccionado = False
                Exit For
            End If
        Next i
        _posicion_control_actual = l.Posicion
        Cargar_os_datos_dun_elemento(_elementos(l.Posicion), l.Posicion)
    End Sub

    ''' <summary>
    ''' Fills the item's text from the agent structure. The previous _cargando_datos value is saved
    ''' and cleared afterwards only if it was False, so a call made during a batch load leaves the
    ''' batch flag set.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Clase_estructuras_axente.Estructura_axente, ByVal pos As Integer)
        Dim c_d As Boolean = _cargando_datos
        _cargando_datos = True
        Controis(pos).Cargando_datos = True
        ' When both parts are present the text is "surname, name", e.g. apellidos "B" and nombre
        ' "A" shows "B, A"; otherwise only nombre is shown, even if it is empty.
        If e.axente.nombre <> "" And e.axente.apellidos <> "" Then
            Controis(pos).Texto_01 = e.axente.apellidos + ", " + e.axente.nombre
        Else
            Controis(pos).Texto_01 = e.axente.nombre
        End If

        Controis(pos).Cargando_datos = False
        If c_d = False Then
            _cargando_datos = False
        End If
    End Sub

    Private Sub Lkl_Eliminar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        Eliminar_elemento(_posicion_control_actual)
    End Sub

    ''' <summary>
    ''' An out-of-range pos, including -1 when nothing is selected, changes nothing except the
    ''' re-enable check at the end.
    ''' </summary>
    Private Sub Eliminar_elemento(ByVal pos As Integer)
        If _num_elementos >= 0 And pos > -1 And pos <= _num_elementos Then
            Dim i As Integer
            Dim pos_ini As Point = Controis(pos).Location
            Me.pnl_principal.Controls.Remove(Controis(pos))
            RemoveHandler Controis(pos).Evento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
            Controis(pos).Dispose()
            _num_elementos = _num_elementos - 1
            If _num_elementos >= 0 Then
                ' Shifts each following entry and item down one slot, renumbers Posicion and moves
                ' each item into the vacated spot. pos_ini advances by the moved item's height,
                ' because Controis(i + 1) still refers to the item just copied into Controis(i).
                For i = pos To _num_elementos
                    Controis(i) = Controis(i + 1)
                    _elementos(i) = _elementos(i + 1)
                    Controis(i).Posicion = i
                    Controis(i).Location = pos_ini
                    Dim pos_n As New Point(pos_ini.X, pos_ini.Y + Controis(i + 1).Height)
                    pos_ini = pos_n
                Next i
                ' Drops the last slot, which now duplicates the one before it.
                ReDim Preserve Controis(_num_elementos)
                ReDim Preserve _elementos(_num_elementos)
                ' Focus goes to the entry that took the deleted one's place, or to the new last
                ' entry when the last one was deleted; focusing its text box selects it through
                ' the item's GotFocus handler.
                If pos <= _num_elementos And pos > -1 Then
                    _posicion_control_actual = pos
                    _eliminar = True
                    Controis(pos).Txt_01.Focus()
                ElseIf _num_elementos >= 0 Then
                    _posicion_control_actual = _num_elementos
                    _eliminar = True
                    Controis(_posicion_control_actual).Txt_01.Focus()
                End If
            Else
                ' Deleting the only entry leaves the list empty; Valeirar_control resets the
                ' arrays and disables deletion.
                Me.Valeirar_control()
            End If
            Me.Modificado = True
        End If

        ' Runs whether or not anything was deleted, and reopens the add link whenever the count is
        ' below the cap.
        If _num_elementos + 1 < Numero_maximo_de_elementos Then
            Me.Lkl_Engadir.Enabled = True
        End If
    End Sub

    Private Sub Lkl_Engadir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        Using w As New Form_engadir_axentes_proxecto
        ' The dialog speaks the language of the window that holds the list.
        Dim dono As formulario_resx.form_resx = CType(FindForm(), formulario_resx.form_resx)
        w.add_dir_idiomas(dono.dir_idiomas)
        w.cargar_idioma(dono.idioma())
        w.Numero_de_agentes_a_seleccionar = Numero_maximo_de_elementos
        w.ConexionPrincipal = ConexionPrincipal
        ' The dialog receives the cap and the current entries; whatever it returns is appended
        ' through Cargar_os_elementos_na_lista, not swapped in.
        w.Agentes_de_entrada = Me._elementos
        ' The dialog is shown only when Cargar_os_axentes_da_bd_na_lista returns True, and entries
        ' are added only on OK; Using disposes of the dialog in every case.
        If w.Cargar_os_axentes_da_bd_na_lista Then
            If w.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim es() As Clase_estructuras_axente.Estructura_axente = w.Agentes_resultado
                Me.Cargar_os_elementos_na_lista(es)
                Me.Modificado = True
            End If
        End If
        End Using

    End Sub

    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Añada cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Public Property Size_panel() As Size
        Get
            Return Me.pnl_principal.Size
        End Get
        Set(ByVal Value As Size)
            Me.pnl_principal.Size = Value
        End Set
    End Property

    Public Property Localizacion_Lkl_engadir() As Point
        Get
            Return Me.Lkl_Engadir.Location
        End Get
        Set(ByVal Value As Point)
            Me.Lkl_Engadir.Location = Value
        End Set
    End Property

    Public Property Localizacion_Lkl_eliminar() As Point
        Get
            Return Me.Lkl_Eliminar.Location
        End Get
        Set(ByVal Value As Point)
            Me.Lkl_Eliminar.Location = Value
        End Set
    End Property

End Class
