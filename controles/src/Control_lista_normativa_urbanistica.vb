Imports Tipos_de_datos
Imports Idiomas

Public Class Control_lista_normativa_urbanistica
    Private _elementos() As Clase_parametro_urbanistico
    Public _controis() As Control_item_normativa_urbanistica
    ''' <summary>
    ''' Index of the last row, not a count: -1 means empty, so both arrays hold _num_elementos + 1
    ''' items when in use.
    ''' </summary>
    Private _num_elementos As Integer = -1
    Private _posicion_elemento_seleccionado As Integer = -1
    Private _vacio As Boolean = True
    Private _idioma As IdiomasUtilidades.Idiomas
    Private _modificado As Boolean = False


#Region " Propiedades "
    Public Event Evento_elemento_modificado(ByVal control As Control_lista_normativa_urbanistica)
    ''' <summary>
    ''' Propiedade que permite engadir varios elementos ao control en un so paso, indicandolle nunha array de elementos da clase Clase_parámetro_urbanistico . "Depreciada"
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Elementos() As Clase_parametro_urbanistico()
        Set(ByVal value As Clase_parametro_urbanistico())
            'Permite ir engadindo en un só paso varios elementos qué lle pasemos nunha array , é unha opcion moi lenta a razon de ter que volver *redimensionar ben os strip o combo ben o datagridview
            'Con cada engadimentom ou sexa que completar cada wasa
            If Not value Is Nothing Then
                ' Rows are appended after any existing ones, not replaced, and loading this way
                ' does not set Modificado.
                For i As Integer = 0 To value.Length - 1
                    Engadir_elemento(value(i))
                Next
            End If
        End Set
        Get

            ' Nothing when the list is empty.
            Return _elementos
        End Get
    End Property

    ''' <summary>
    ''' Propiedade Boolean , indica se houbo modificacións, modificado = True , impide que se poda cargar outra lista na mesma ventá sen preguntar .
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
        End Set
    End Property
    ''' <summary>
    ''' Carga os elementos no control nas propiedades de cada columna internacionalizándoas
    ''' </summary>
    ''' <value>Propiedade de Tipos_de_datos.Idioma (enumarado) nunha variable de tipo Tipos_de_datos.Idioma - Enumerado - Tipos_de_datos.Idioma.Galego </value>
    ''' <returns>Tipo de idioma Enumerado Tipos_de_datos.Idioma.Eusquera ,   Tipos_de_datos.Idioma.Andaluz , Tipos_de_datos.Idioma.Portugues ,  Tipos_de_datos.Idioma.Español ,  Tipos_de_datos.Idioma.Francés,  Tipos_de_datos.Idioma.delIvaiyo,  Tipos_de_datos.Idioma.Galego  </returns>
    ''' <remarks>Castella = 0 , Galego = 1 , Portugues = 2 , Frances = 3 , Andaluz = 4 , Eusquera = 5 , delIvaiyo = 99</remarks>
    Public Property Idioma() As IdiomasUtilidades.Idiomas
        Set(ByVal value As IdiomasUtilidades.Idiomas)
            'Internacionaliza os elementos do control

            Cargar_idioma(value)
        End Set
        Get
            Return _idioma
        End Get
    End Property
    ''' <summary>
    ''' Informa se o grid está vacio , var vacio = true
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get
    End Property
    Private _cargando_datos As Boolean = True
    Private _color_solo_lectura As Color = Color.FromArgb(226, 236, 242)
#End Region


    ''' <summary>
    ''' Engade un elemento ó control
    ''' </summary>
    ''' <param name="e">Valor tipo Clase_parametro_urbanistico </param>
    ''' <remarks></remarks>
    Public Sub Engadir_elemento(ByVal e As Clase_parametro_urbanistico)
        Dim p1 As Point
        Dim p0 As Point
        _num_elementos += 1

        ' With no rows the arrays are Nothing (initially or after emptying), so the first row
        ' allocates them fresh and later rows grow them by one slot.
        If _num_elementos = 0 Then
            ReDim _controis(_num_elementos)
            ReDim _elementos(_num_elementos)
        Else
            ReDim Preserve _controis(_num_elementos)
            ReDim Preserve _elementos(_num_elementos)
        End If

        _elementos(_num_elementos) = e
        If _num_elementos > 0 Then
            ' Each new row is stacked right under the previous one: if that row sits at Y 1 and is
            ' 25 high, the new one goes at Y 26.
            p1 = New Point(0, _controis(_num_elementos - 1).Location.Y + _controis(_num_elementos - 1).Height)
            p0 = p1
        Else
            p1 = New Point(0, 1)
            p0 = p1
            _vacio = False
        End If
        _controis(_num_elementos) = New Control_item_normativa_urbanistica

        _controis(_num_elementos).Parametro_urbanistico = e
        _controis(_num_elementos).Posicion = _num_elementos
        ' The newly added row always becomes the selected one.
        _posicion_elemento_seleccionado = _num_elementos
        _elementos(_num_elementos).Posicion_parametro = _num_elementos
        Pnl_lista_parametros.Controls.Add(_controis(_num_elementos))
        _controis(_num_elementos).Location = p0


        _controis(_num_elementos).color_no_seleccionado = Color.White
        _controis(_num_elementos).color_seleccionado = Color.FromArgb(92, 120, 143)


        AddHandler _controis(_num_elementos).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
        AddHandler _controis(_num_elementos).Evento_elemento_modificado, AddressOf Manejar_Elemento_modificado
        _controis(_num_elementos).Seleccionado = True
        _controis(_num_elementos).Txt_parametro.Focus()
        If Not btn_eliminar.Enabled Then btn_eliminar.Enabled = True
    End Sub
    Private Function get_elemento_valeiro() As Clase_parametro_urbanistico
        Dim elemento_valeiro As New Clase_parametro_urbanistico
        elemento_valeiro.Parametro = ""
        elemento_valeiro.Normativa = ""
        elemento_valeiro.Proxecto = ""
        Return elemento_valeiro
    End Function
    ''' <summary>
    ''' Clears rows without touching Modificado or raising Evento_elemento_modificado.
    ''' </summary>
    Public Sub Valeirar_control()
        'Valeira o control de elementos
        For i As Integer = 0 To _num_elementos
            Pnl_lista_parametros.Controls.Remove(_controis(i))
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
        'Establecemos as internacionalizacionS

    End Sub
    ''' <summary>
    ''' Elimina un elemento da coleccion , se é o selecconado o actual reordeamentos de controis e elementos 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btn_eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_eliminar.Click
        Dim Punto_partida0 As Point
        Dim Punto_partida1 As Point

        ' Nothing happens, and no modification is reported, without rows and a selection.
        If _num_elementos >= 0 And _posicion_elemento_seleccionado > -1 Then
            'Partido do elemento actual
            Punto_partida0 = _controis(_posicion_elemento_seleccionado).Location
            Pnl_lista_parametros.Controls.Remove(_controis(_posicion_elemento_seleccionado))
            _controis(_posicion_elemento_seleccionado).Dispose()
            _num_elementos = _num_elementos - 1
            If _num_elementos = -1 Then _vacio = True
            If _num_elementos >= 0 Then
                ' The array still has its old length here, so i + 1 is valid. Each later row moves
                ' up one slot into the freed position and its Posicion is renumbered to match.
                ' Removing index 1 of four rows moves rows 2 and 3 to slots 1 and 2.
                For i As Integer = _posicion_elemento_seleccionado To _num_elementos
                    _controis(i) = _controis(i + 1)
                    _elementos(i) = _elementos(i + 1)
                    _controis(i).Posicion = i
                    _elementos(i).Posicion_parametro = i
                    _controis(i).Location = Punto_partida0

                    ' _controis(i + 1) is the same control just moved into slot i, so the next row
                    ' starts below its height.
                    Punto_partida1 = New Point(Punto_partida0.X, Punto_partida0.Y + _controis(i + 1).Height)
                    Punto_partida0 = Punto_partida1
                Next
                ' The last slot now holds a duplicate of the row before it and is dropped.
                ReDim Preserve _controis(_num_elementos)
                ReDim Preserve _elementos(_num_elementos)

                ' If the removed row was not the last, the same index now names the row that
                ' followed it; otherwise the selection moves to the new last row.
                If _posicion_elemento_seleccionado <= _num_elementos And _posicion_elemento_seleccionado > -1 Then
                    _controis(_posicion_elemento_seleccionado).Txt_parametro.Focus()

                ElseIf _num_elementos >= 0 Then
                    _posicion_elemento_seleccionado = _num_elementos
                    _controis(_posicion_elemento_seleccionado).Txt_parametro.Focus()

                End If
            Else
                ' Same empty state that Valeirar_control leaves.
                _controis = Nothing
                _elementos = Nothing
                _posicion_elemento_seleccionado = -1
                btn_eliminar.Enabled = False
            End If

            Foi_modificado()
        End If


    End Sub

    Private Sub btn_engadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_engadir.Click
        Engadir_elemento(get_elemento_valeiro)
        ' Engadir_elemento does not mark the list modified itself, so only a user-triggered add
        ' reports a change.
        Foi_modificado()
    End Sub

    Private Sub Cambiou_o_elemento_seleccionado_seleccionado(ByVal e As Control_item_normativa_urbanistica)
        ' Posicion is kept equal to the row's array index on add and on removal, so it can be used
        ' as the index here.
        Seleccionar_o_elemento(e.Posicion)
    End Sub
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)

        'ojo con este que si o seleccionamos nós desde fora terá que estar activado polo tanto no formulario debemos establecer un será recibir evento_elemento_seleccionado



        If Not _controis Is Nothing And indice > -1 Then
            ' Only the other rows are deselected; the row at indice keeps whatever state it has.
            If indice < _controis.Length Then
                For i As Integer = 0 To _controis.Length - 1
                    If i <> indice Then
                        If _controis(i).Seleccionado = True Then _controis(i).Seleccionado = False
                    End If
                Next
            End If
        End If
        _posicion_elemento_seleccionado = indice
        If _posicion_elemento_seleccionado > -1 Then
            btn_eliminar.Enabled = True
        Else
            btn_eliminar.Enabled = False

        End If

    End Sub
    Private Sub Foi_modificado()
        ' Stays True until the host sets Modificado back to False.
        _modificado = True
        RaiseEvent Evento_elemento_modificado(Me)
    End Sub
    ''' <summary>
    ''' Edits made inside a single row also mark the whole list as modified.
    ''' </summary>
    Private Sub Manejar_Elemento_modificado(ByVal e As Control_item_normativa_urbanistica)
        'Foi modificado ?
        Foi_modificado()
    End Sub

End Class
