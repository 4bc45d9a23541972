' Keeps an editable, vertically stacked list of rows in step with the vLocais array of an
' Item_locais value and its dSupUtil total. Each row is a Control_local_item that shows a name and
' a surface. Rows come in through the Elementos setter, which clears the panel and replays each
' stored item through Engadir_elemento, or through the add and copy link labels. The delete link
' label removes the selected row and shifts every later row and item down one index. Edits raised
' by each row control flow back into the array through the two field-change handlers.
' _num_elementos, the selected position and both arrays must stay aligned by index.
Imports Tipos_de_datos.Estructuras
Imports Idiomas.IdiomasUtilidades

Public Class Control_locais
    Inherits System.Windows.Forms.UserControl

    Private _elementos As Item_locais
    ''' <summary>
    ''' Row controls, kept index-aligned with _elementos.vLocais; Nothing while the list is empty.
    ''' </summary>
    Private _controis_elementos As Control_local_item()
    ''' <summary>
    ''' Index of the last row, so the row count minus one; -1 means no rows.
    ''' </summary>
    Private _num_elementos As Integer = -1
    Private _posicion_elemento_seleccionado As Integer = -1
    ''' <summary>
    ''' Starts True so that rows added while loading do not set Modificado and do not recompute
    ''' dSupUtil on surface edits.
    ''' </summary>
    Private _se_estan_cargando_elementos As Boolean = True
    Private _vacio As Boolean = True
    Public Event Evento_modificouse_o_control(ByVal c As Control_locais)
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _mostrar_elementos As Boolean = False
    Private _modificado As Boolean = False

#Region "Propiedades"

    ''' <summary>
    ''' Establecemos los elementos a mostrar
    ''' </summary>
    Public Property Elementos() As Item_locais
        Get
            Return _elementos
        End Get
        Set(ByVal es As Item_locais)
            ' Engadir_elemento fills _elementos.vLocais and renumbers iPosicion from 0, so that
            ' rebuilt array is handed back to es before es becomes the stored value.
            _se_estan_cargando_elementos = True
            Valeirar_control()
            Cargar_os_elementos_na_lista(es)
            es.vLocais = _elementos.vLocais
            _elementos = es
            _se_estan_cargando_elementos = False
            Comprobar_LinkLabels()
        End Set
    End Property

    ''' <summary>
    ''' El valor por defecto es False
    ''' </summary>
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
            ' Only a change to True raises the event; resetting to False is silent.
            If value = True Then RaiseEvent Evento_modificouse_o_control(Me)
        End Set
    End Property

    ''' <summary>
    ''' Establecemos el idioma del control
    ''' </summary>
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            ' The stored language is also used for the duplicate-name message.
            _idioma = value
            Cargar_idioma(value)
        End Set
    End Property

    ''' <summary>
    ''' Establecemos el título del control
    ''' </summary>
    Public Property Titulo_control() As String
        Get
            Return Lbl_01.Text
        End Get
        Set(ByVal value As String)
            Lbl_01.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Establecemos el título para el campo 1
    ''' </summary>
    Public Property Titulo_1() As String
        Get
            Return Lbl_02.Text
        End Get
        Set(ByVal value As String)
            Lbl_02.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Establecemos el título para el campo 2
    ''' </summary>
    Public Property Titulo_2() As String
        Get
            Return Lbl_03.Text
        End Get
        Set(ByVal value As String)
            Lbl_03.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Retornamos un elemento
    ''' </summary>
    ''' <returns>
    ''' El elemento seleccionado
    ''' </returns>
    Public ReadOnly Property Elemento_seleccionado() As Item_local
        Get
            ' With no selection an empty Item_local is returned instead of failing, so callers
            ' always get a value.
            If _posicion_elemento_seleccionado > -1 And _elementos.vLocais IsNot Nothing Then
                Return _elementos.vLocais(_posicion_elemento_seleccionado)
            Else
                Dim dc As New Item_local
                Return dc
            End If
        End Get
    End Property

    Public ReadOnly Property Posicion_elemento_seleccionado() As Integer
        Get
            Return _posicion_elemento_seleccionado
        End Get
    End Property

    ''' <summary>
    ''' Devolvemos si el control contiene algún elemento ou está baleiro
    ''' </summary>
    ''' <returns>True: no hay elementos False: hay elementos</returns>
    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get
    End Property
#End Region

#Region "Constructora"

    ''' <summary>
    ''' Inicializa los componentes y los valores del control
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Lkl_Eliminar.Enabled = False

        ' Delete and copy stay disabled until a row exists and is selected, via
        ' Comprobar_LinkLabels.
        Lkl_copiar.Enabled = False

    End Sub

#End Region

#Region "Eventos"

    Private Sub LinkLabel_Engadir_elemento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        ' Clearing the loading flag makes the blank row count as a user change, so Modificado is
        ' set.
        _se_estan_cargando_elementos = False
        Engadir_elemento(get_elemento_valeiro())
        Comprobar_LinkLabels()
    End Sub

    Private Sub LinkLabel_Eliminar_elemento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        ' Requires at least one row and a selection; otherwise the click does nothing.
        If _num_elementos >= 0 And _posicion_elemento_seleccionado > -1 Then
            ' The removed row's location becomes the slot the next row moves into.
            Dim p As Point = _controis_elementos(_posicion_elemento_seleccionado).Location
            Liberar_control_elemento(_controis_elementos(_posicion_elemento_seleccionado))
            _num_elementos -= 1
            If _num_elementos = -1 Then _vacio = True
            If _num_elementos >= 0 Then
                Dim i As Integer
                ' Shifts every later row and item down one place, for example deleting index 1 of
                ' three rows moves old row 2 to index 1 at the freed location. When the last row
                ' is deleted the loop does not run.
                For i = _posicion_elemento_seleccionado To _num_elementos
                    _controis_elementos(i) = _controis_elementos(i + 1)
                    _elementos.vLocais(i) = _elementos.vLocais(i + 1)
                    _elementos.vLocais(i).iPosicion = _elementos.vLocais(i + 1).iPosicion - 1
                    _controis_elementos(i).Posicion = i
                    _controis_elementos(i).Location = p
                    With p
                        ' The next free slot is directly below the row just moved, using its own
                        ' height.
                        p = New Point(p.X, p.Y + _controis_elementos(i + 1).Height)
                    End With
                Next
                ' Index _num_elementos + 1 was still read inside the loop, so the arrays are
                ' shortened only after it.
                ReDim Preserve _controis_elementos(0 To _num_elementos)
                ReDim Preserve _elementos.vLocais(0 To _num_elementos)
                ' Focus goes to the row that took the deleted one's place; if the deleted row was
                ' last, the selection moves to the new last row.
                If (_posicion_elemento_seleccionado <= _num_elementos And _posicion_elemento_seleccionado > -1) Then
                    _controis_elementos(_posicion_elemento_seleccionado).Focus()
                Else
                    If _num_elementos >= 0 Then
                        _posicion_elemento_seleccionado = _num_elementos
                        _controis_elementos(_posicion_elemento_seleccionado).Focus()
                    End If
                End If
            Else
                ' No rows remain, so both arrays and the whole Item_locais value are reset.
                _controis_elementos = Nothing
                _elementos = New Item_locais
                _posicion_elemento_seleccionado = -1
            End If
            ' The total must be rebuilt because the removed surface is no longer in the array.
            Recalcular_superficie_util()
            Modificado = True
        End If
    End Sub
#End Region

#Region "Procedimientos"

    Private Sub Engadir_elemento(ByVal e As Item_local)
        ' The first row needs a fresh array, and later rows extend it with Preserve; both arrays
        ' grow together.
        _num_elementos += 1
        If _num_elementos = 0 Then
            ReDim _controis_elementos(0 To _num_elementos)
            ReDim _elementos.vLocais(0 To _num_elementos)
        Else
            ReDim Preserve _controis_elementos(0 To _num_elementos)
            ReDim Preserve _elementos.vLocais(0 To _num_elementos)
        End If
        With e
            ' The item's position is always overwritten with its new index, so a copied item gets
            ' its own position.
            .iPosicion = _num_elementos
        End With
        _elementos.vLocais(_num_elementos) = e
        Dim p As Point
        If _num_elementos > 0 Then
            ' Each new row sits just below the previous one; the first starts at (0, 1).
            p = New Point(0, _controis_elementos(_num_elementos - 1).Location.Y + _controis_elementos(_num_elementos - 1).Height)
        Else
            p = New Point(0, 1)
            _vacio = False
        End If
        _controis_elementos(_num_elementos) = New Control_local_item
        _controis_elementos(_num_elementos).Posicion = _num_elementos
        _controis_elementos(_num_elementos).Valor_Txt_01 = e.sNome_local
        ' The pattern gives at least one integer digit, up to four decimals and no group
        ' separators, so 12.5 shows as 12.5 with the current culture's decimal mark.
        _controis_elementos(_num_elementos).Valor_Txt_02 = Format(e.dSuperficie, "############0.####")
        ' A new row always becomes the selected one, which is what enables delete and copy.
        _posicion_elemento_seleccionado = _num_elementos
        pnl_elementos.Controls.Add(_controis_elementos(_num_elementos))
        _controis_elementos(_num_elementos).Location = p
        _controis_elementos(_num_elementos).Color_No_Seleccionado = Color.White
        _controis_elementos(_num_elementos).Color_Seleccionado = Color.FromArgb(92, 120, 143)
        AddHandler _controis_elementos(_num_elementos).Evento_cambiou_o_valor_do_campo_01, AddressOf Cambiou_de_valor_o_campo_1
        AddHandler _controis_elementos(_num_elementos).Evento_cambiou_o_valor_do_campo_02, AddressOf Cambiou_de_valor_o_campo_2
        AddHandler _controis_elementos(_num_elementos).Evento_Control_seleccionado, AddressOf Manejador_cambiou_o_elemento_seleccionado
        _controis_elementos(_num_elementos).Txt_01.Focus()
        ' dSupUtil is not updated here; callers that add a non-zero surface call
        ' Recalcular_superficie_util.
        If Not _se_estan_cargando_elementos Then Modificado = True

    End Sub

    Private Sub Cambiou_de_valor_o_campo_1(ByVal ctrl As Control_local_item)
        If _controis_elementos IsNot Nothing Then
            ' Only edits in the selected row are applied, and only when the text differs from the
            ' stored name.
            If _posicion_elemento_seleccionado = ctrl.Posicion Then
                If Not ctrl.Valor_Txt_01 = _elementos.vLocais(ctrl.Posicion).sNome_local Then
                    ' A name already used by another row is not stored: the stored name is kept, a
                    ' message is shown and focus returns to the field.
                    If Hai_mais_dun_elemento_co_mesmo_nome(_controis_elementos(ctrl.Posicion), ctrl.Posicion) = False Then
                        _elementos.vLocais(ctrl.Posicion).sNome_local = ctrl.Valor_Txt_01
                    Else
                        mostrar_mensaxe(473, _idioma, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "", False)
                        ctrl.Txt_01.Focus()
                    End If
                    ' Modificado is set even when the duplicate was rejected.
                    If _se_estan_cargando_elementos = False Then Modificado = True
                End If
            End If
        End If
    End Sub

    Private Sub Cambiou_de_valor_o_campo_2(ByVal ctrl As Control_local_item)
        If _controis_elementos IsNot Nothing Then
            If _posicion_elemento_seleccionado = ctrl.Posicion Then
                Dim ld As Double
                Dim lda As Double = 0
                ld = _elementos.vLocais(ctrl.Posicion).dSuperficie

                Try
                    ' Commas are turned into dots before parsing with the invariant culture, so
                    ' "12,5" and "12.5" both read as 12.5.
                    lda = Double.Parse(ctrl.Valor_Txt_02.Replace(",", "."), Globalization.CultureInfo.InvariantCulture)
                Catch ex As Exception
                    ' Unparsable text is replaced by the previous surface and nothing else
                    ' changes.
                    ctrl.Valor_Txt_02 = ld
                    Exit Sub
                End Try

                _elementos.vLocais(ctrl.Posicion).dSuperficie = lda
                ' While loading the surface is stored but the total and Modificado are left alone.
                If Not _se_estan_cargando_elementos Then
                    _elementos.dSupUtil = 0
                    Dim i As Integer
                    For i = 0 To _controis_elementos.Length - 1
                        _elementos.dSupUtil += _elementos.vLocais(i).dSuperficie
                    Next
                    Modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Counts the other rows (pos is skipped) whose non-empty name equals e's text; any match
    ''' returns True, so empty names never clash.
    ''' </summary>
    Private Function Hai_mais_dun_elemento_co_mesmo_nome(ByVal e As Control_local_item, ByVal pos As Integer) As Boolean
        Dim i As Integer
        Dim ret As Boolean = False
        Dim conta_repetidos As Integer = 0
        If _controis_elementos IsNot Nothing Then
            For i = 0 To _controis_elementos.Length - 1
                If Not i = pos Then
                    If Not _controis_elementos(i).Valor_Txt_01 = "" And _controis_elementos(i).Valor_Txt_01 = e.Valor_Txt_01 Then conta_repetidos = conta_repetidos + 1
                End If
            Next
        End If
        If conta_repetidos > 0 Then ret = True
        Return ret
    End Function
    Private Sub Manejador_cambiou_o_elemento_seleccionado(ByVal e As Control_local_item)

    End Sub

    Private Sub Cargar_os_elementos_na_lista(ByVal es As Item_locais)
        ' An Item_locais without an array loads no rows.
        If es.vLocais Is Nothing = False Then
            Dim e As Item_local
            For Each e In es.vLocais
                Engadir_elemento(e)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Zero-valued item used by the add link label; its position is replaced when added.
    ''' </summary>
    Private Function get_elemento_valeiro() As Item_local
        Dim e As Item_local
        e.dSuperficie = 0
        e.dVolumen = 0
        e.iId_local = 0
        e.iPosicion = 0
        e.sNome_local = ""
        Return e
    End Function

    ''' <summary>
    ''' Rebuilds the total as the sum of all stored surfaces, 0 when there are none.
    ''' </summary>
    Private Sub Recalcular_superficie_util()
        _elementos.dSupUtil = 0
        If _elementos.vLocais IsNot Nothing Then
            For Each l As Item_local In _elementos.vLocais
                _elementos.dSupUtil += l.dSuperficie
            Next
        End If
    End Sub

    ''' <summary>
    ''' Takes the row off the panel and unhooks its three events before disposing it, so a freed row
    ''' no longer calls back into this control.
    ''' </summary>
    Private Sub Liberar_control_elemento(ByVal c As Control_local_item)
        pnl_elementos.Controls.Remove(c)
        RemoveHandler c.Evento_cambiou_o_valor_do_campo_01, AddressOf Cambiou_de_valor_o_campo_1
        RemoveHandler c.Evento_cambiou_o_valor_do_campo_02, AddressOf Cambiou_de_valor_o_campo_2
        RemoveHandler c.Evento_Control_seleccionado, AddressOf Manejador_cambiou_o_elemento_seleccionado
        c.Dispose()
    End Sub

    Public Sub Valeirar_control()
        Dim i As Integer
        ' With _num_elementos at -1 the loop runs zero times, so clearing an empty control is
        ' harmless.
        For i = 0 To _num_elementos
            Liberar_control_elemento(_controis_elementos(i))
        Next
        _num_elementos = -1
        _controis_elementos = Nothing
        _elementos.vLocais = Nothing
        _elementos.iPosicion_item_seleccionado = -1
        _posicion_elemento_seleccionado = -1
        _vacio = True
    End Sub
   
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

    End Sub

    Private Sub Lkl_copiar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_copiar.LinkClicked
        _se_estan_cargando_elementos = False
        ' Copying acts only when there is at least one row and one is selected.
        If _num_elementos >= 0 And _posicion_elemento_seleccionado > -1 Then
            ' Adds a row with the same name and surface as the selected one; the name check runs
            ' only when a name is edited, not here.
            Engadir_elemento(_elementos.vLocais(_posicion_elemento_seleccionado))
            ' Needed because Engadir_elemento does not add the copied surface to dSupUtil.
            Recalcular_superficie_util()
        End If
    End Sub

    Private Sub Comprobar_LinkLabels()
        ' Delete and copy are usable exactly when some row is selected.
        If _posicion_elemento_seleccionado > -1 Then
            Lkl_Eliminar.Enabled = True
            Lkl_copiar.Enabled = True
        Else
            Lkl_Eliminar.Enabled = False
            Lkl_copiar.Enabled = False
        End If
    End Sub
#End Region

End Class
