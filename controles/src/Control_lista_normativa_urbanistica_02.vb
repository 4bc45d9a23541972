Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos

''' <summary>
''' Editable list of urban-planning parameters. Items live in two parallel arrays, _elementos and
''' _controis. An item's index in them equals its Posicion and Posicion_parametro, and every add and
''' delete keeps all of these in step. _num_elementos is the last valid index, so -1 means the list
''' is empty.
''' </summary>
Public Class Control_lista_normativa_urbanistica_02
    Inherits System.Windows.Forms.UserControl


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'creamos o tipo evento que emprega este control
#Region "declaracion do grupo de eventos"

    'Declaracion do delegado
    'para o evento
    Public Event Evento_elemento_modificado(ByVal control As Control_lista_normativa_urbanistica_02)

#End Region

#Region "Declaracion dos elementos"
    Private _elementos() As Clase_parametro_urbanistico
    '    'Contendra os controis de cada ítem da lista
    Public _controis() As Control_item_normativa_urbanistica_02
    'Numero de elementos actuais da lista
    Private _num_elementos As Integer = -1
    'Posicion do elemento seleccionado
    Private _posicion_elemento_seleccionado As Integer = -1
    ' indicara se ten varios elementos
    ' e por tanto se indexan
    ' os eventos de modificación de elemento
    ' esto doy por feituo de que se fagan modificacións
    ' previas a se caergar algun elemento
    Private _vacio As Boolean = True
#End Region

#Region "Declaracion de parametros da lista"
    'variable que almacena o idioma
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    'varible para gardar se o control sufriu
    'cambios
    Private _modificado As Boolean = False
    'varible para controlar cando se cargan datos
    Private _cargando_datos As Boolean = True

#End Region

#Region "Declaracion de constantes da lista"
    'declaramos o color que se usa para os controis son 
    'editables
    Private _color_solo_lectura As Color = Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
  
#End Region

#Region "Properties da lista"
    'declaración das propiedades
    Public Property Modificado() As Boolean
        Get
            Return Me._modificado
        End Get
        Set(ByVal Value As Boolean)
            ' Setting this does not raise Evento_elemento_modificado.
            _modificado = Value
        End Set
    End Property
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return Me._idioma
        End Get

        Set(ByVal Value As Idiomas.IdiomasUtilidades.Idiomas)
            Me._idioma = Value
            Cargar_idioma(Value)
        End Set
    End Property
    Public ReadOnly Property Vacio() As Boolean
        Get
            Return Me._vacio
        End Get
    End Property

#End Region

#Region "metodos publicos"

    ''' <summary>
    ''' Appends an item below the last one, then selects and focuses it. It does not raise
    ''' Evento_elemento_modificado, so loading data through here leaves Modificado untouched. Only
    ''' the add button reports a change.
    ''' </summary>
    Public Sub Engadir_elemento(ByVal e As Clase_parametro_urbanistico)
        ''nuevo elemento o engadimos?
        _num_elementos += 1
        ' The first add comes after an empty list, whose arrays may be Nothing, so they are
        ' created fresh with a single slot.
        If _num_elementos = 0 Then
            ReDim _controis(_num_elementos)
            ReDim _elementos(_num_elementos)
        Else
            ReDim Preserve _controis(_num_elementos)
            ReDim Preserve _elementos(_num_elementos)
        End If
        'engadimos o novo parametro
        _elementos(_num_elementos) = e
        Dim posicion_control As Point
        ' Items stack with no gap: each new control starts where the previous one ends. With
        ' heights of 25 the tops are 1, 26 and 51.
        If _num_elementos > 0 Then
            posicion_control = New Point(0, _controis(_num_elementos - 1).Location.Y + _controis(_num_elementos - 1).Height)
        Else
            posicion_control = New Point(0, 1)
            ' Vacio turns False only here, on the first item. It becomes True again when the list
            ' is emptied.
            _vacio = False
        End If
        ''creamos o control
        _controis(_num_elementos) = New Control_item_normativa_urbanistica_02()
        _controis(_num_elementos).Parametro_urbanistico = e
        'indexamos a posicion do control
        _controis(_num_elementos).Posicion = _num_elementos
        'indexamos a posicion do elemnto seleccionado
        'a vez cambiada de se ter o control erecto
        _posicion_elemento_seleccionado = _num_elementos
        'indexamos a posicion do elemento 
        _elementos(_num_elementos).Posicion_parametro = _num_elementos
        '        'engadimos o control a o panel que contien aos controis

        Pnl_lista_parametros.Controls.Add(_controis(_num_elementos))
        'Indexamos a posición do control
        _controis(_num_elementos).Location = posicion_control
        'indexamos os colores
        _controis(_num_elementos).color_no_seleccionado = Color.White
        _controis(_num_elementos).color_seleccionado = Color.FromArgb(92, 120, 143)
        'enganchamos os eventos
        AddHandler Me._controis(_num_elementos).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
        AddHandler Me._controis(_num_elementos).Evento_elemento_modificado, AddressOf Manejar_Elemento_modificado
        'seleccionamos para que se saque un focus debido a que 
        'se chocan os manejadores de eventos
        _controis(_num_elementos).Seleccionado = True
        'Focalizamos o control
        _controis(_num_elementos).Txt_parametro.Focus()
        'activamos os botones eliminar por si estaban desactivados
        If Not btn_eliminar.Enabled Then
            ' Delete is disabled whenever the list is empty, so every add enables it again.
            btn_eliminar.Enabled = True
        End If
    End Sub
    'cargamos os elementos da normativa
    Private Sub Cargar_os_elementos_na_lista(ByVal es As Clase_parametro_urbanistico())
        ' A Nothing array loads nothing and the list keeps its current items.
        If es IsNot Nothing Then
            For Each e As Clase_parametro_urbanistico In es
                Engadir_elemento(e)
            Next e
        End If
    End Sub

    ''' <summary>
    ''' Blank item used by the add button. All three text fields start as empty strings rather than
    ''' Nothing.
    ''' </summary>
    Private Function get_elemento_valeiro() As Clase_parametro_urbanistico
        Dim v As New Clase_parametro_urbanistico()
        v.Parametro = ""
        v.Normativa = ""
        v.Proxecto = ""
        Return v
    End Function
    ''' <summary>
    ''' Removes every item without raising the change event or touching Modificado. On an empty list
    ''' the loop runs zero times.
    ''' </summary>
    Public Sub Valeirar_control()
        'vaciamos de controis o panel
        Dim i As Integer
        For i = 0 To _num_elementos
            Me.Pnl_lista_parametros.Controls.Remove(_controis(i))
            _controis(i).Dispose()
        Next
        _num_elementos = -1
        _controis = Nothing
        _elementos = Nothing
        _posicion_elemento_seleccionado = -1
        _vacio = True
        btn_eliminar.Enabled = False
    End Sub
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

    End Sub

    Private Sub btn_eliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_eliminar.Click
        ' Acts only when the list has items and one of them is selected.
        If _num_elementos >= 0 And _posicion_elemento_seleccionado > -1 Then
            'salvamos a posicion do control que ten o
            'elemento seleccionado
            Dim posicion_control As Point = Me._controis(_posicion_elemento_seleccionado).Location
            'eliminamos do panel de controis un control
            Me.Pnl_lista_parametros.Controls.Remove(Me._controis(_posicion_elemento_seleccionado))
            RemoveHandler Me._controis(_posicion_elemento_seleccionado).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
            RemoveHandler Me._controis(_posicion_elemento_seleccionado).Evento_elemento_modificado, AddressOf Manejar_Elemento_modificado
            Me._controis(_posicion_elemento_seleccionado).Dispose()
            'diminuimos o numero de elementos na lista
            _num_elementos -= 1
            ' From here _num_elementos is the new last index, while the arrays still have the old
            ' length, so i + 1 inside the loop stays in range.
            If (_num_elementos = -1) Then
                _vacio = True
            End If
            If _num_elementos >= 0 Then
                'rexistramos e saltamos para borrar o elemento
                Dim i As Integer
                ' Shifts every item after the deleted one up by one slot, renumbering it and
                ' moving its control into the place above. Deleting index 1 of 0..3 moves 2 to 1
                ' and 3 to 2, then the arrays shrink to 0..2.
                For i = _posicion_elemento_seleccionado To _num_elementos
                    'movemos os elementos
                    _controis(i) = _controis(i + 1)
                    _elementos(i) = _elementos(i + 1)
                    'indexamos a nova posicion no elemento seleccionado
                    _controis(i).Posicion = i
                    _elementos(i).Posicion_parametro = i
                    'indexamos a posicion visual do control
                    _controis(i).Location = posicion_control
                    ' _controis(i + 1) still holds the control just copied into slot i, so this
                    ' advances by that control's own height.
                    posicion_control = New Point(posicion_control.X, posicion_control.Y + _controis(i + 1).Height)
                Next
                'eliminamos o ultimo
                ReDim Preserve _controis(_num_elementos)
                ReDim Preserve _elementos(_num_elementos)
                'seleccionamos o control de arriba
                'do actual
                If _posicion_elemento_seleccionado <= _num_elementos And _posicion_elemento_seleccionado > -1 Then
                    _controis(_posicion_elemento_seleccionado).Txt_parametro.Focus()
                Else
                    If _num_elementos >= 0 Then
                        _posicion_elemento_seleccionado = _num_elementos
                        _controis(_posicion_elemento_seleccionado).Txt_parametro.Focus()
                    End If
                End If
            Else
                'indexameos a lista como valeira
                _controis = Nothing
                _elementos = Nothing
                _posicion_elemento_seleccionado = -1
                btn_eliminar.Enabled = False
            End If
            'o control sufriu unha modificación 
            '(neste caso eliminación)
            'indexamos o control como modificado
            'lanzamos o evento de 
            'modificación da lits
            Foi_modificado()
        End If
    End Sub

    Private Sub btn_engadir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_engadir.Click
        Engadir_elemento(get_elemento_valeiro())
        'o control sufriu unha modificación 
        '(neste caso engadir un elemento)
        'indexamos o control como modificado
        'lanzamos e evento de 
        'modificación da lits
        Foi_modificado()
    End Sub
#End Region

#Region "metodos privados"

    Private Sub Cambiou_o_elemento_seleccionado_seleccionado(ByVal e As Control_item_normativa_urbanistica_02)
        Seleccionar_o_elemento(e.Posicion)
    End Sub
    ''' <summary>
    ''' Marks one item as selected and clears the flag on every other item. An index of -1 or past
    ''' the end skips the deselection, and -1 also disables delete.
    ''' </summary>
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)
        'miramos se o elemento non é o mesmo
        'caso sexa distinto disparamos a deselección
        'do elemento esogido anteriormente
        'miramos se a lista está vacia
        If _controis IsNot Nothing And indice > -1 Then
            If indice < _controis.Length Then
                'deseleccionamos o ultimo item seleccionado
                Dim i As Integer
                For i = 0 To _controis.Length - 1
                    If i <> indice Then
                        If _controis(i).Seleccionado = True Then
                            'desactivamos o foco deste control 
                            'seleccionado
                            'non llo damos a ningun
                            _controis(i).Seleccionado = False
                        End If
                    End If
                Next
            End If
        End If
        _posicion_elemento_seleccionado = indice
        'activamos control eliminar elemento
        If _posicion_elemento_seleccionado > -1 Then
            btn_eliminar.Enabled = True
        Else
            btn_eliminar.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Every user change passes through here. The flag is set before the event fires, so handlers
    ''' already read Modificado as True.
    ''' </summary>
    Private Sub Foi_modificado()
        Me._modificado = True
        RaiseEvent Evento_elemento_modificado(Me)
    End Sub

    Private Sub Manejar_Elemento_modificado(ByVal e As Control_item_normativa_urbanistica_02)
        Foi_modificado()
    End Sub

#End Region

End Class
