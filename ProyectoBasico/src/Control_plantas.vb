' A WinForms user control that edits a list of floors (Item_planta) as rows of
' Control_plantas_item stacked vertically in pnl_elementos. Two parallel arrays,
' _controis_elementos for the row controls and _elementos.vPlantas for the data, share indices 0
' to _num_elementos and must be resized and shifted together. Rows come from assigning Elementos,
' which clears and reloads, or from the add and copy links, which append at the end. The delete
' link removes the selected row and moves later rows up. Selection and name edits arrive as events
' from each row, and the parent learns of changes through Evento_modificouse_o_control and
' Evento_control_vacio.
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras
Imports Idiomas.IdiomasUtilidades
Imports controles


Public Class Control_plantas

    Inherits System.Windows.Forms.UserControl

#Region "declaracion_de_eventos"

    ''' <summary>
    ''' Raised only when the delete link removes the last remaining row; clearing through
    ''' Valeirar_control does not raise it.
    ''' </summary>
    Public Event Evento_control_vacio(ByVal c As Control_plantas)
    ''' <summary>
    ''' Raised when a row reports selection with a different index, or the same index right after a
    ''' deletion.
    ''' </summary>
    Public Event Evento_seleccionouse_un_control(ByVal c As Control_plantas)
    ''' <summary>
    ''' Raised each time Modificado is set to True, even if it was already True.
    ''' </summary>
    Public Event Evento_modificouse_o_control(ByVal c As Control_plantas)

#End Region

#Region "declaracion de variables"
    ''' <summary>
    ''' Data side of the list; vPlantas(i) always pairs with _controis_elementos(i).
    ''' </summary>
    Private _elementos As Item_plantas
    Private _controis_elementos As Control_plantas_item()
    ''' <summary>
    ''' Index of the last row, so the count is _num_elementos + 1 and -1 means no rows.
    ''' </summary>
    Private _num_elementos As Integer = -1
    Private _posicion_elemento_seleccionado As Integer = -1
    ''' <summary>
    ''' Starts True, so rows added before any user action do not mark the control as modified.
    ''' </summary>
    Private _se_estan_cargando_elementos As Boolean = True
    Private _vacio As Boolean = True
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _mostrar_elementos As Boolean = False
    ''' <summary>
    ''' Set by deletion so the selection handler fires again even though the index did not change.
    ''' </summary>
    Private _eliminar As Boolean = False
    Private _modificado As Boolean = False
#End Region

#Region "declaracion de propiedades"
    ''' <summary>
    ''' The getter returns the working data that add, copy, delete and name edits keep up to date.
    ''' </summary>
    Property Elementos() As Item_plantas
        Get
            Return _elementos
        End Get

        Set(ByVal vNewValue As Item_plantas)
            ' Holding the loading flag during the reload keeps Engadir_elemento from setting
            ' Modificado for every incoming row.
            _se_estan_cargando_elementos = True
            Valeirar_control()
            Cargar_os_elementos_na_lista(vNewValue)
            _se_estan_cargando_elementos = False
        End Set
    End Property

    ''' <summary>
    ''' Only True raises the event, so setting False resets the flag silently.
    ''' </summary>
    Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal Value As Boolean)
            _modificado = Value

            If Value = True Then
                RaiseEvent Evento_modificouse_o_control(Me)
            End If
        End Set
    End Property


    ''' <summary>
    ''' The setter delegates to Cargar_idioma, which stores the value and reloads the information
    ''' panel text.
    ''' </summary>
    Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas

        Get
            Return _idioma
        End Get

        Set(ByVal vNewValue As Idiomas.IdiomasUtilidades.Idiomas)
            Cargar_idioma(vNewValue)
        End Set
    End Property

    ''' <summary>
    ''' With no selection or no data, this returns a new default Item_planta instead of Nothing.
    ''' </summary>
    Public ReadOnly Property Elemento_seleccionado() As Item_planta
        Get
            If _posicion_elemento_seleccionado > -1 And _
           Not _elementos.vPlantas Is Nothing Then
                Return _elementos.vPlantas(_posicion_elemento_seleccionado)
            Else
                Return (New Item_planta)
            End If
        End Get
    End Property

    Public ReadOnly Property Posicion_elemento_seleccionado() As Integer
        Get
            Return _posicion_elemento_seleccionado
        End Get
    End Property


    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get
    End Property


#End Region


#Region "constructores"
    ''' <summary>
    ''' The delete link starts disabled because no row is selected yet.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()
        Lkl_Eliminar.Enabled = False

    End Sub
#End Region

#Region "declaracion de rutinas para cargar elementos para manexarlos"

    ''' <summary>
    ''' Clearing the loading flag first makes the new row count as a user change.
    ''' </summary>
    Private Sub LinkLabel_Engadir_elemento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked

        'Agrega un item valeiro a la lista de elementos

        _se_estan_cargando_elementos = False

        ' Appends a row with zero areas and an empty name at the bottom of the panel.
        Engadir_elemento(get_elemento_valeiro())

        Comprobar_LinkLabel()

    End Sub

    ''' <summary>
    ''' Both guards are needed: the list must hold a row, and one must be selected.
    ''' </summary>
    Private Sub LinkLabel_Eliminar_elemento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked

        'elimina un elemento de la lista de elementos
        If _num_elementos >= 0 And _posicion_elemento_seleccionado > -1 Then

            Dim posicion_actual As Point

            ' The removed row's location is kept so the next row can take its place on screen.
            posicion_actual = _controis_elementos(_posicion_elemento_seleccionado).Location

            pnl_elementos.Controls.Remove(_controis_elementos(_posicion_elemento_seleccionado))

            _num_elementos = _num_elementos - 1

            ' Going from index 0 to -1 means the list is now empty.
            If _num_elementos = -1 Then
                _vacio = True
            End If

            If _num_elementos >= 0 Then


                Dim i As Integer

                'Movemos os que estan embaixo para arriba
                '--------------------------------------------
                For i = _posicion_elemento_seleccionado To _num_elementos

                    'cambia a referencia do control no array
                    _controis_elementos(i) = _controis_elementos(i + 1)

                    'mueve no array cara arriba o elemento con posicion > o indicado
                    _elementos.vPlantas(i) = _elementos.vPlantas(i + 1)

                    ' Because the next item has just been copied down, its old position minus one
                    ' equals its new index; deleting index 1 of three gives item 2 the position 1.
                    _elementos.vPlantas(i).iPosicion = _elementos.vPlantas(i + 1).iPosicion - 1

                    _controis_elementos(i).Posicion = i

                    'poner un control na posicion do elemento eliminado
                    _controis_elementos(i).Location = posicion_actual

                    ' Each moved row takes the current slot, and the slot then advances by that
                    ' row's height, so the rows below close the gap.
                    posicion_actual = New Point(posicion_actual.X, posicion_actual.Y + _
                                                _controis_elementos(i + 1).Height)

                Next

                'redim de _controis_elementos
                ReDim Preserve _controis_elementos(_num_elementos)
                ' The loop copied each later entry down one place, so the last slot is now a
                ' duplicate and is cut off in both arrays.
                ReDim Preserve _elementos.vPlantas(_num_elementos)


                ' The selected index does not change when a floor other than the last is deleted,
                ' so this flag lets the selection handler report the floor that moved into its
                ' slot as a new selection.
                If _posicion_elemento_seleccionado <= _num_elementos Then
                    _eliminar = True
                End If

                ' The selected index is left as it was. Example: with three rows, deleting index 2
                ' leaves _num_elementos at 1, so focus goes to the new last row, index 1.
                If _posicion_elemento_seleccionado <= _num_elementos And _posicion_elemento_seleccionado > -1 Then
                    _controis_elementos(_posicion_elemento_seleccionado).Focus()
                ElseIf _num_elementos >= 0 Then
                    _controis_elementos(_num_elementos).Focus()
                End If
            Else

                ' With no rows left, the arrays and data are replaced with a fresh empty state
                ' instead of being resized to zero.
                _controis_elementos = Nothing
                _elementos = New Estructuras.Item_plantas
                _posicion_elemento_seleccionado = -1

                RaiseEvent Evento_control_vacio(Me)

            End If

            ' A deletion always marks the control modified, whatever the loading flag says.
            Modificado = True

            Comprobar_LinkLabel()


        End If

    End Sub

    ''' <summary>
    ''' Appends one row. It grows both arrays, stores the item, creates and places its row control,
    ''' and wires the row's events.
    ''' </summary>
    Private Sub Engadir_elemento(ByVal e As Item_planta)

        'declaracion de variables
        Dim posicion_comenzo As Point

        'Engadir un elemento ao final do control
        _num_elementos = _num_elementos + 1

        ' Redimensiona los arrays según la cantidad de elementos 
        If _num_elementos = 0 Then
            ReDim _controis_elementos(_num_elementos)
            ReDim _elementos.vPlantas(_num_elementos)
        Else
            ReDim Preserve _controis_elementos(_num_elementos)
            ReDim Preserve _elementos.vPlantas(_num_elementos)
        End If

        ' The incoming position is overwritten, so an item's position always equals its index in
        ' the list.
        e.iPosicion = _num_elementos

        _elementos.vPlantas(_num_elementos) = e

        'Parto de suponer que la coordenada se encontra no punto (0,0)
        'para o primeiro elemento
        If _num_elementos > 0 Then
            ' Each new row sits directly under the previous one: its Y is the previous row's Y
            ' plus its height.
            posicion_comenzo = New Point(0, _controis_elementos(_num_elementos - 1).Location.Y + _
                                         _controis_elementos(_num_elementos - 1).Height)
        Else
            ' The first row goes at Y = 1, and the control stops being empty.
            posicion_comenzo = New Point(0, 1)
            _vacio = False
        End If

        _controis_elementos(_num_elementos) = New Control_plantas_item
        _controis_elementos(_num_elementos).Posicion = _num_elementos
        _controis_elementos(_num_elementos).Valor_Txt_01 = e.sNome_planta
        ' The format keeps at least one integer digit and up to four decimals, so 0 shows as "0"
        ' and 3.14159 as "3.1416".
        _controis_elementos(_num_elementos).Valor_Txt_02 = Format(e.dSupUtil, "############0.####")
        _controis_elementos(_num_elementos).Valor_Txt_03 = Format(e.dSupComputable, "############0.####")
        _controis_elementos(_num_elementos).Valor_Txt_04 = Format(e.dSupConstruida, "############0.####")

        pnl_elementos.Controls.Add(_controis_elementos(_num_elementos))
        _controis_elementos(_num_elementos).Location = posicion_comenzo
        _controis_elementos(_num_elementos).Color_No_Seleccionado = Color.White
        _controis_elementos(_num_elementos).Color_Seleccionado = Color.FromArgb(92, 120, 143)

        ' A field-1 change reaches the name check, and a row selection reaches the selection
        ' handler, for every row added.
        AddHandler _controis_elementos(_num_elementos).Evento_cambiou_o_valor_do_campo_01, AddressOf Cambiou_de_valor_o_campo_1
        AddHandler _controis_elementos(_num_elementos).Evento_Control_seleccionado, AddressOf Manejador_cambiou_o_elemento_seleccionado

        _controis_elementos(_num_elementos).Txt_01.Focus()

        ' Rows added while Elementos is loading do not mark the control modified.
        If Not _se_estan_cargando_elementos Then
            Modificado = True
        End If


    End Sub

    ''' <summary>
    ''' Copies an edited name from the row into the data only when it does not clash with another
    ''' row's name.
    ''' </summary>
    Private Sub Cambiou_de_valor_o_campo_1(ByVal ctrl As Control_plantas_item)

        'Manexador do evento cambiou_de_valor_o_campo_1 do control plantas_item

        If Not _controis_elementos Is Nothing Then
            ' Only edits in the currently selected row are accepted; edits in other rows are not
            ' stored.
            If _posicion_elemento_seleccionado = ctrl.Posicion Then
                If ctrl.Valor_Txt_01 <> _elementos.vPlantas(ctrl.Posicion).sNome_planta Then

                    ' If the name is a duplicate, the stored name stays as it was, a warning is
                    ' shown, and focus returns to the name box.
                    If Not Hai_mais_dun_elemento_co_mesmo_nome(_controis_elementos(ctrl.Posicion), ctrl.Posicion) Then

                        _elementos.vPlantas(ctrl.Posicion).sNome_planta = ctrl.Valor_Txt_01

                    Else
                        mostrar_mensaxe(473, _idioma, MsgBoxStyle.Exclamation, "", False)
                        ctrl.Txt_01.Focus()
                    End If

                    ' Modificado is set even when a duplicate name was rejected.
                    If Not _se_estan_cargando_elementos Then
                        Modificado = True
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Compares the given row's field-1 text with every other row except index pos. Empty names
    ''' never count, so several rows may all be blank.
    ''' </summary>
    Private Function Hai_mais_dun_elemento_co_mesmo_nome(ByVal e As Control_plantas_item, ByVal pos As Integer) As Boolean

        Dim i As Integer
        Dim salida As Boolean = False
        Dim contador As Integer = 0

        If Not _controis_elementos Is Nothing Then

            For i = 0 To _controis_elementos.Length - 1

                If i <> pos Then  'non comparamos o item da posicion pos

                    If Not _controis_elementos(i).Valor_Txt_01 = "" And _
                           _controis_elementos(i).Valor_Txt_01 = e.Valor_Txt_01 Then
                        contador += 1
                    End If

                End If

            Next i

        End If

        If contador > 0 Then
            salida = True
        End If

        Return salida

    End Function

    ''' <summary>
    ''' Rewrites a row's four text fields from an item, using the item's iPosicion as the row index.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Item_planta)

        Dim i As Integer
        Dim v_estase_cargando As Boolean

        i = e.iPosicion
        v_estase_cargando = _se_estan_cargando_elementos

        ' The loading flag is forced on while the fields are written, then cleared only if it was
        ' off before the call, so a caller's loading state is kept.
        _se_estan_cargando_elementos = True

        _controis_elementos(i).Valor_Txt_01 = e.sNome_planta
        _controis_elementos(i).Valor_Txt_02 = Format(e.dSupUtil, "############0.####")
        _controis_elementos(i).Valor_Txt_03 = Format(e.dSupComputable, "############0.####")
        _controis_elementos(i).Valor_Txt_04 = Format(e.dSupConstruida, "############0.####")

        If Not v_estase_cargando Then
            _se_estan_cargando_elementos = False
        End If

    End Sub

    ''' <summary>
    ''' Updates the selected index from the row that reported selection and raises the parent's
    ''' selection event.
    ''' </summary>
    Private Sub Manejador_cambiou_o_elemento_seleccionado(ByVal e As Control_plantas_item)

        'Se cambio o elemento seleccionado ?
        If _posicion_elemento_seleccionado <> e.Posicion Or _eliminar Then

            _posicion_elemento_seleccionado = e.Posicion

            ' The flag is used up by one selection event, so later selections of the same row do
            ' not fire again.
            _eliminar = False

            RaiseEvent Evento_seleccionouse_un_control(Me)

        End If

    End Sub

    ''' <summary>
    ''' Adds the incoming floors in array order; a Nothing vPlantas adds nothing.
    ''' </summary>
    Private Sub Cargar_os_elementos_na_lista(ByVal es As Item_plantas)


        'Carga os elementos da variable es na array de plantas
        If Not es.vPlantas Is Nothing Then
            Dim e As Item_planta

            For Each e In es.vPlantas
                Engadir_elemento(e)
            Next

        End If

    End Sub

    ''' <summary>
    ''' Uses the function name as its return variable, giving zero areas, an empty name, position 0
    ''' and new empty collections for locales and dwellings.
    ''' </summary>
    Private Function get_elemento_valeiro() As Item_planta

        get_elemento_valeiro.dSupComputable = 0.0
        get_elemento_valeiro.dSupConstruida = 0.0
        get_elemento_valeiro.dSupUtil = 0.0

        get_elemento_valeiro.vLocais = New Item_locais
        get_elemento_valeiro.vVivendas = New Item_vivendas

        get_elemento_valeiro.iId_planta = 0
        get_elemento_valeiro.iPosicion = 0
        get_elemento_valeiro.sNome_planta = ""

    End Function

    ''' <summary>
    ''' Removes every row from the panel and resets count, arrays, data and selection to the empty
    ''' state, without raising any event.
    ''' </summary>
    Sub Valeirar_control()

        Dim i As Integer

        ' When _num_elementos is -1 the loop runs zero times, so an already empty control is left
        ' alone.
        For i = 0 To _num_elementos
            pnl_elementos.Controls.Remove(_controis_elementos(i))
        Next

        _num_elementos = -1
        _controis_elementos = Nothing
        _elementos.vPlantas = Nothing
        _elementos.iPosicion_item_seleccionado = -1
        _posicion_elemento_seleccionado = -1

        _vacio = True

    End Sub

    ''' <summary>
    ''' Stores the language and loads the information panel with an embedded RTF resource chosen by
    ''' the language's RTF extension.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        'declaracion de variables
        Dim str_stream As IO.Stream
        Dim texto As String
        Dim pe_de_paxina As String

        _idioma = idioma

        str_stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_taboa_1_1" & _
                     Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

        'declaro o método para ober o pe de paxina de cada taboa (aín non motravelo)

        texto = cargar_mensaxe("titulo_info_sectores", idioma)

        pe_de_paxina = texto

        ' The footer is passed to Cargar_RTF as an empty string, and the loaded title text is used
        ' for both title arguments.
        pe_de_paxina = ""

        Control_informacion.Cargar_RTF(str_stream, _
                                      RichTextBoxStreamType.RichText, _
                                      texto, _
                                      pe_de_paxina, _
                                      texto, _
                                      Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


    End Sub

    ''' <summary>
    ''' Opens a modal window with the embedded usage RTF for the current language, titled from the
    ''' message catalog.
    ''' </summary>
    Private Sub Lkl_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        'Visualizar ficheiro obtido do RC   nome_fichero
        Dim frm_information_rtf As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        frm_information_rtf.titulo_formulario = cargar_mensaxe("titulo_usos_previstos", _idioma)
        frm_information_rtf.Titulo = frm_information_rtf.titulo_formulario
        frm_information_rtf.pe_de_paxina = ""

        frm_information_rtf.Cargar_rtf( _
                    Get_Stream_Recurso_Incrustado("DB_SI_usos_previstos" & _
                                get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)

        frm_information_rtf.ShowDialog()

    End Sub

    ''' <summary>
    ''' Delete and copy both need a selected row, so their enabled state follows the selected index.
    ''' </summary>
    Private Sub Comprobar_LinkLabel()
        If _posicion_elemento_seleccionado > -1 Then
            Lkl_Eliminar.Enabled = True
            Lkl_copiar.Enabled = True
        Else
            Lkl_Eliminar.Enabled = False
            Lkl_copiar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The copy gets the next index as its position and shows the same name as its source.
    ''' </summary>
    Private Sub Lkl_copiar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_copiar.LinkClicked
        'Copia o elemento selecionado e o engade ao final da lista
        _se_estan_cargando_elementos = False

        ' This checks only that rows exist; the selected index is used as stored.
        If _num_elementos > -1 Then
            Engadir_elemento(_elementos.vPlantas(_posicion_elemento_seleccionado))
        End If

    End Sub
#End Region

End Class
