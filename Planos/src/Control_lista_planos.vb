' Shows an editable vertical list of plans (code, description and link) and keeps an
' Estructura_planos in step with the Control_item_plano controls drawn on the panel.
' Engadir_elemento appends to both arrays, stacks the new item under the previous one, wires its
' events and selects it. The delete button removes the selected item and shifts the following ones
' up, while Valeirar_control clears everything. Item controls report clicks back through
' Seleccionar_o_elemento, which keeps the selected index in the control and in the structure the
' same. Adding, deleting or editing text sets the modified flag.
Imports Tipos_de_datos.Estructuras
Imports System.IO
Imports Idiomas.IdiomasUtilidades

Partial Public Class Control_lista_planos
    Inherits System.Windows.Forms.UserControl

    Private _elementos As Estructura_planos
    ''' <summary>
    ''' Index i of this array always refers to the same plan as _elementos.planos(i), and both
    ''' arrays hold _num_elementos + 1 entries.
    ''' </summary>
    Public _controis() As Control_item_plano
    ''' <summary>
    ''' Last valid index, not a count: -1 means the list is empty, and 0 means one item.
    ''' </summary>
    Private _num_elementos As Integer = -1
    ''' <summary>
    ''' Selected item index, or -1 when none; kept equal to _elementos.posicion_plano_seleccionado.
    ''' </summary>
    Private _posicion_elemento_seleccionado As Integer = -1
    ''' <summary>
    ''' Stays true until the first item is added, and becomes true again when the list is emptied by
    ''' deleting or clearing.
    ''' </summary>
    Private _vacio As Boolean = True
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _modificado As Boolean = False
    Private _cargando_datos As Boolean = True
    ''' <summary>
    ''' Backdrop colour applied to the code and description boxes of locked items.
    ''' </summary>
    Private _color_solo_lectura As System.Drawing.Color = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Inicializar después de la llamada a InitializeComponent().
    End Sub

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return Me._idioma
        End Get
        Set(ByVal Value As Idiomas.IdiomasUtilidades.Idiomas)
            Me._idioma = Value
            ' The language is stored first so later messages use it, then the texts are reloaded.
            Me.Cargar_idioma(Value)
        End Set
    End Property

    '== FUNCIÓN = modificado =============================
    'Objeto:   Devolve ou establece se a lista foi modificada
    '=====================================================
    Public Property Modificado() As Boolean
        Get
            Return Me._modificado
        End Get
        Set(ByVal Value As Boolean)
            Me._modificado = Value
        End Set
    End Property
    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get
    End Property

    ''' <summary>
    ''' Appends plan e as a new item and selects it; e_fixo = True makes the code and description
    ''' read-only, which also stops the delete button from removing it.
    ''' </summary>
    Public Sub Engadir_elemento(ByVal e As Estructura_plano, ByVal e_fixo As Boolean)
        Dim p As Point

        '+ engado o elemento na estructura
        _num_elementos += 1
        ' Index 0 means the arrays are empty or were set to Nothing by a clear or delete, so they
        ' are created fresh; otherwise they grow by one and keep their contents.
        If _num_elementos = 0 Then
            ReDim _controis(_num_elementos)  '- controis en pantalla
            ReDim _elementos.planos(_num_elementos)  '- controis gardados na estructura
        Else
            ReDim Preserve _controis(_num_elementos)  '- controis en pantalla
            ReDim Preserve _elementos.planos(_num_elementos)  '- controis gardados na estructura
        End If
        _elementos.planos(_num_elementos) = e
        '+ engado o control
        If _num_elementos > 0 Then
            ' Items are stacked with no gap: if the first sits at Y = 1 and is 30 high, the second
            ' goes at Y = 31.
            p = New Point(0, _controis(_num_elementos - 1).Location.Y + _controis(_num_elementos - 1).Height)
        Else
            p = New Point(0, 1)
            _vacio = False
        End If
        _controis(_num_elementos) = New Control_item_plano
        _controis(_num_elementos).Plano = e

        '+ si e fixo bloquea os controis
        If e_fixo = True Then
            ' Only code and description are locked; the link box stays editable.
            _controis(_num_elementos).Txt_cod_plano.ReadOnly = True
            _controis(_num_elementos).Txt_cod_plano.BackColor = _color_solo_lectura
            _controis(_num_elementos).Txt_desc_plano.ReadOnly = True
            _controis(_num_elementos).Txt_desc_plano.BackColor = _color_solo_lectura
        End If

        '+ especifico as posicions dos planos
        _elementos.posicion_plano_seleccionado = _num_elementos
        ' The new item's index is written to the control, the structure and the selection, so the
        ' new item becomes the selected one.
        _controis(_num_elementos).Posicion = _num_elementos
        _posicion_elemento_seleccionado = _num_elementos
        _elementos.planos(_num_elementos).posicion_plano = _num_elementos

        '+ engado o control a pantalla
        Me.Pnl_lista_planos.Controls.Add(_controis(_num_elementos))
        ' The location is set after the item is added to the panel.
        _controis(_num_elementos).Location = p

        '+ indico as cores dos elementos
        _controis(_num_elementos).color_no_seleccionado = System.Drawing.Color.White
        _controis(_num_elementos).color_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))

        '+ asocio os eventos
        AddHandler _controis(_num_elementos).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
        ' A plan typed or added counts as a change to the list, so closing the window keeps it.
        AddHandler _controis(_num_elementos).Txt_cod_plano.TextChanged, AddressOf Texto_modificado
        AddHandler _controis(_num_elementos).Txt_desc_plano.TextChanged, AddressOf Texto_modificado
        AddHandler _controis(_num_elementos).Txt_enlace_plano.TextChanged, AddressOf Texto_modificado

        '+ seleciono o elemento en pantalla
        _controis(_num_elementos).Seleccionado = True

        '+ fijo o foco no control
        _controis(_num_elementos).Txt_cod_plano.Focus()
        ' The buttons are only off when the list was empty or nothing was selected, so the first
        ' addition turns them back on.
        If Me.btn_eliminar.Enabled = False Then
            Me.btn_eliminar.Enabled = True
            Me.btn_ver_plano.Enabled = True
        End If
    End Sub

    Private Sub Cargar_os_elementos_na_lista(ByVal es As Estructura_planos)
        '+ nesta propiedade gardo unha estructura coa información do control
        If Not (es.planos Is Nothing) Then
            ' Each stored plan is added unlocked, in order, so the last one ends up selected.
            For Each pl As Estructura_plano In es.planos
                Engadir_elemento(pl, False)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Blank plan with empty strings, used by the add button.
    ''' </summary>
    Private Function get_elemento_valeiro() As Estructura_plano
        Dim plano As New Estructura_plano
        plano.codigo_plano = ""
        plano.descripcion_plano = ""
        plano.enlace_plano = ""
        Return plano
    End Function

    Public Sub Valeirar_control()
        ' With _num_elementos at -1 the loop does not run, so clearing an empty list only resets
        ' the state.
        For i As Integer = 0 To _num_elementos
            Me.Pnl_lista_planos.Controls.Remove(_controis(i))
            RemoveHandler _controis(i).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
            _controis(i).Dispose()
        Next
        _num_elementos = -1
        _controis = Nothing
        ' Only the plan array and the selection are reset; the structure itself is kept.
        _elementos.planos = Nothing
        _elementos.posicion_plano_seleccionado = -1
        _posicion_elemento_seleccionado = -1
        _vacio = True
        Me.btn_eliminar.Enabled = False
        Me.btn_ver_plano.Enabled = False
    End Sub

    ''' <summary>
    ''' Has no body, so setting Idioma currently only stores the value.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

    End Sub

    Private Sub btn_eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_eliminar.Click
        Dim point_Renamed As Point
        Dim i As Integer

        ' Nothing happens unless the list has items and one is selected.
        If _num_elementos >= 0 And _posicion_elemento_seleccionado > -1 Then
            '-- Comprobo que os campos non son de so lectura
            If Not _controis(_posicion_elemento_seleccionado).Txt_cod_plano.ReadOnly Then
                '+ gardo o punto de insercion do seguinte elemento
                point_Renamed = _controis(_posicion_elemento_seleccionado).Location
                '+ elimino o control visual
                Me.Pnl_lista_planos.Controls.Remove(_controis(_posicion_elemento_seleccionado))
                RemoveHandler _controis(_posicion_elemento_seleccionado).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
                _controis(_posicion_elemento_seleccionado).Dispose()
                ' Example: deleting index 1 of four items (0 to 3) makes _num_elementos 2; the
                ' loop copies 2 into 1 and 3 into 2, renumbers them, and moves each into the space
                ' left above it.
                _num_elementos -= 1
                If _num_elementos = -1 Then
                    _vacio = True
                End If
                '+ elimino o elemento da estructura
                If _num_elementos >= 0 Then
                    For i = _posicion_elemento_seleccionado To _num_elementos
                        _controis(i) = _controis(i + 1)
                        _elementos.planos(i) = _elementos.planos(i + 1)
                        _controis(i).Posicion = i
                        _elementos.planos(i).posicion_plano = i
                        _controis(i).Location = point_Renamed
                        ' The next slot starts below the item just moved, because _controis(i + 1)
                        ' still holds it until the arrays are trimmed.
                        point_Renamed = New Point(point_Renamed.X, point_Renamed.Y + _controis(i + 1).Height)
                    Next
                    '+ redimensiono os controis para o novo elemento
                    ReDim Preserve _controis(_num_elementos)
                    ReDim Preserve _elementos.planos(_num_elementos)
                    ' The selected index is kept, so the item that moved up into the deleted slot
                    ' gets focus; if the deleted item was the last one, the new last item gets
                    ' focus instead.
                    If _posicion_elemento_seleccionado <= _num_elementos And _posicion_elemento_seleccionado > -1 Then
                        _controis(_posicion_elemento_seleccionado).Txt_cod_plano.Focus()
                    Else
                        If _num_elementos >= 0 Then
                            _posicion_elemento_seleccionado = _num_elementos
                            _controis(_posicion_elemento_seleccionado).Txt_cod_plano.Focus()
                        End If
                    End If
                Else
                    '+ como non quedaron mais elementos reinicio os elementos da estructura
                    _controis = Nothing
                    ' With no items left the whole structure is replaced, which also resets its
                    ' stored selection.
                    _elementos = New Estructura_planos
                    _posicion_elemento_seleccionado = -1
                    '+ deshabilito os controis que non se deben ver
                    Me.btn_eliminar.Enabled = False
                    Me.btn_ver_plano.Enabled = False
                End If
                '+ indico que se modificou o elemento
                Me._modificado = True
            Else
                ' A locked item cannot be deleted, and the user is told why.
                mostrar_mensaxe("msx_ctrl_planos_01", _idioma, MsgBoxStyle.Information, "", False)
            End If
        End If
    End Sub

    Private Sub btn_engadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_engadir.Click
        Engadir_elemento(get_elemento_valeiro, False)
        ' Engadir_elemento does not set the flag itself, so only this button marks the list as
        ' modified.
        Me._modificado = True
    End Sub

    Private Sub Texto_modificado(ByVal sender As Object, ByVal e As EventArgs)
        Me._modificado = True
    End Sub

    Private Sub Cambiou_o_elemento_seleccionado_seleccionado(ByVal e As Control_item_plano)
        ' The item passes itself, and its Posicion tells which entry to select.
        Seleccionar_o_elemento(e.Posicion)
    End Sub

    ''' <summary>
    ''' Clears the highlight on every other item but does not set it on the chosen one, which the
    ''' item control handles. Any index is stored even past the end, and -1 clears the selection and
    ''' turns the buttons off.
    ''' </summary>
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)
        '+ deseleciono todos os elementos!!
        If (Not _controis Is Nothing) And indice > -1 Then
            If indice < _controis.Length Then
                For i As Integer = 0 To _controis.Length - 1
                    If i <> indice Then
                        If _controis(i).Seleccionado = True Then _controis(i).Seleccionado = False
                    End If
                Next
            End If
        End If
        _posicion_elemento_seleccionado = indice
        _elementos.posicion_plano_seleccionado = indice
        If _posicion_elemento_seleccionado > -1 Then
            btn_eliminar.Enabled = True
            btn_ver_plano.Enabled = True
        Else
            btn_eliminar.Enabled = False
            btn_ver_plano.Enabled = False
        End If
    End Sub

    Private Sub btn_ver_plano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ver_plano.Click
        Dim ficheiro As String

        If Not _controis Is Nothing Then
            ' Both bounds are checked because the stored index may be out of range.
            If _posicion_elemento_seleccionado > -1 And _posicion_elemento_seleccionado < _controis.Length Then
                ficheiro = _controis(_posicion_elemento_seleccionado).Txt_enlace_plano.Text
                ' The link text is treated as a file path; when it exists, the operating system
                ' opens it with the program registered for its type.
                If File.Exists(ficheiro) Then
                    '+ abro o ficheiro co programa que teña asignado
                    Try
                        System.Diagnostics.Process.Start(ficheiro)
                    Catch ex As Exception
                        ' A failure to start that program is reported instead of being raised.
                        mostrar_mensaxe("erro_abrindo_planos", _idioma, MsgBoxStyle.Exclamation, "", False)
                    End Try
                Else
                    ' Shown when the link is empty or points to no existing file.
                    mostrar_mensaxe("139", _idioma, MsgBoxStyle.Exclamation, "", False)
                End If
            End If
        End If
    End Sub
End Class
