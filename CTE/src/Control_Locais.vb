Imports Tipos_de_datos

Imports Idiomas.IdiomasUtilidades

Public Class Control_Locais
    Inherits System.Windows.Forms.UserControl

#Region "constantes"

    ''' <summary>
    ''' Base names of embedded RTF resources. The language's extension is appended when they are
    ''' opened.
    ''' </summary>
    Private C_RTF_RESISTENCIAS As String = "Rtf_Taboa_3_2_resistencias_ao_fogo"
    Private C_RTF_CUMPRE_CONDICIONS As String = "DB_SI_Tabla_2_2"

#Region "limitación de tamaño"
    ''' <summary>
    ''' The order of these keys sets the ccf_01 index, and eUso_local stores that index. Reordering
    ''' them changes the meaning of every saved use.
    ''' </summary>
    Private C_TIPOS_USOS() As String = {"204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "locais_uso_16", "locais_uso_17", "locais_uso_18", "locais_uso_19", "locais_uso_20", "locais_uso_21", "locais_uso_22", "2180"}
    ''' <summary>
    ''' Index 0 is yes, which Cumpre_condicions_local = True maps to.
    ''' </summary>
    Private C_TIPOS_CUMPRE_CONDICIONS() As String = {"22", "23"} 'si no
    ''' <summary>
    ''' The index into this array is the stored eClasificacion_local.
    ''' </summary>
    Private C_TIPOS_RISCOS() As String = {"220", "221", "222"} 'normal,especial pouco importante, especial importante
    ''' <summary>
    ''' The index into this array plus 2 is the stored eResistencia_local.
    ''' </summary>
    Private C_TIPOS_RESISTENCIAS() As String = {"433", "434", "435"} 'FF, F, MF
    Private C_M As Integer = 7
#End Region
#End Region

#Region "declaración de variables locales"

    '''<summary>
    ''' este array inmediantamente despos de engadir un elemento hasta que se elimíne ou se mate o controlde toda a scarpetas 
    ''' tense que actualizar a cadea con que defenese a nome esta actualización faise cada vez que se quere conmutar a posición do labels cde inserción de nomes ou calquer outro 
    ''' opercadión que coleve mudanza de posición 
    '''</summary>
    '''<remarks> similies ao que pasaba co control de grupos</remarks>
    Public _elementos As Tipos_de_datos.Estructuras.Tipo_locais

    ''' <summary>
    ''' Parallel to _elementos.Locais. Index i of both arrays describes the same room, and
    ''' _num_elementos is the last valid index, or -1 when the list is empty.
    ''' </summary>
    Public _controis_nomes() As Control_datos_local


    '''<summary>
    ''' variable que determina a cantidade de elemtos que hay na variable que garda os datos dos elementos 
    '''</summary>
    Private _num_elementos As Integer = -1

    '''<summary>
    ''' seguedor da posición do elemento seleccionado
    '''</summary>
    ''' <remarks>nas operacións de addelementos, delete de elementos e moverlles de posición  (esta non no caso actual) este valor é -1
    ''' para contemplar as posibilidades de exit sin selección; só nas funcións de cargar datos ou seleccionar elemento ten un valor NO (-1) </remarks>
    Private _posicion_elemento_seleccionado As Integer = -1


    '''<summary>
    ''' variable que nos indíca cal é o último elemnto seleccionado polo usuario. Inicializase a undefined para que saiba que nungún elemnto foi seleccionado
    '''</summary>
    Private _posicion_control_actual As Integer = -1


    '''<summary>
    ''' esta propiedade sérve para saber se o control ten elementos engadidos. Se esta como valor true quer decir que non lle foi engadido ningún elemnto 
    ''' e por tanto sí que o elimiemos non valebrtia para nada
    '''</summary>
    Private _vacio As Boolean = True

    '''<summary>
    ''' Almacena o idioma seleccionado; o htilizaremos para as cadeas
    '''</summary>
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas

    '''<summary>
    ''' esta instruccion é simplemnete condicional para que mostre ou non os elemntos pois son diferntes no viewer ou no editor
    '''</summary>
    Private _mostrar_elementos As Boolean = False

    '''<summary>
    ''' Variable que nos indica se os datos do formulario foron modificados
    ''' Só o entrar no conytrol asigna un valor a false; e alto to dí
    '''</summary>
    Private _modificado As Boolean = False

    ''' <summary>
    ''' While true, data changes do not set Modificado and raise no events. The setter of Locais and
    ''' Cargar_os_datos_dun_elemento hold it during loading.
    ''' </summary>
    Private _cargando_datos As Boolean = False

    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras._2180

#End Region

#Region "declaración de variables publicas"
    ''' <summary>
    ''' Lets a host block Locais from reloading the list.
    ''' </summary>
    Public Cargar_controis As Boolean = True
#End Region

#Region "declaración de Eventos"

    '''<summary>
    ''' envíase cando se elliminia un elemento e sérve para que o control de nomes de locais e ZRE poóida reordenar os locais 
    ''' tense que conservar por mor de que se mudar de posición elementos tense que cargar nas variables adecuadas 
    '''  </summary>
    Public Event Evento_eliminouse_elemento(ByVal c As Control_Locais)

    '''<summary>
    ''' evento que serve para cuando fora enviado un elemnto que houbera que recargar o obxeto principal e carga latro vez o obxeto Tipos_de_datos.Estructuras.Tipo_locais
    ''' </summary>
    Public Event Evento_cambiou_os_datos_do_elemento_seleccionado(ByVal c As Control_Locais)

    '''<summary>
    ''' evento que informa o o control de tipos de locais do enganche dun elemtno novo; e inserta o obxeto Tipos_de_datos.Estructuras.Tipo_locais
    ''' </summary>
    Public Event Evento_engadiuse_elemento(ByVal c As Control_Locais)

#End Region


    Public Property Locais() As Tipos_de_datos.Estructuras.Tipo_locais
        Get
            Return _elementos
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Tipo_locais)
            _cargando_datos = True
            ' When Cargar_controis is false, the assigned value is ignored and the current list
            ' stays.
            If Cargar_controis Then
                Valeirar_control()
                Me.Cargar_os_elementos_na_lista(value)
            End If
            _cargando_datos = False
        End Set
    End Property

    '''<summary>
    ''' Variable que nos indica se os datos do formulario foron modificados
    ''' Só o entrar no conytrol asigna un valor a false; e alto to dí
    '''</summary>
    ''' <remarks>mais que nada para detectar cando cambiamos, para onde cambiamos e cando nos imos fora; para que nos pregunte o sí ou o non </remarks>
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
        End Set
    End Property
    '''<summary>
    ''' esta valedade é simplemente condicional para que mostre ou non os elemntos pois son diferntes no viewer ou no editor
    '''</summary>
    Public Property Mostrar_locais() As Boolean
        Get
            Return Me._mostrar_elementos
        End Get
        Set(ByVal value As Boolean)
            Me._mostrar_elementos = value
            If value Then
                Me._posicion_elemento_seleccionado = -1
                If _posicion_control_actual > -1 Then
                    ' Restores the highlight of the current row. The selected position is set to
                    ' -1 so that the next selection shows the detail panel again.
                    Me._controis_nomes(Me._posicion_control_actual).Seleccionado = True
                End If
            Else
                Me.TransPanel_02.ocultar_des()
                Me.TransPanel_02.Visible = False
            End If
        End Set
    End Property
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return Me._idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
            Cargar_idioma(value)
        End Set
    End Property

    Public Property Tipo_de_obra() As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return Me._tipo_de_obra
        End Get
        Set(ByVal value As Tipos_de_datos.Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

    ''' <summary>
    ''' Returns Nothing when no element is selected.
    ''' </summary>
    Public ReadOnly Property Local_seleccionada() As Tipos_de_datos.Estructuras.Tipo_local
        Get
            If Me._posicion_elemento_seleccionado > -1 Then
                Return Me._elementos.Locais(Me._posicion_control_actual)
            Else
                Return Nothing
            End If
        End Get
    End Property
    '''<summary>
    ''' esta variable lealmente nos entrega a posicion do elemento seleccionado 
    ''' se é menos un non hay ningún elemento seleccionado 
    ''' </summary>
    Public ReadOnly Property Posicion_local_seleccionado() As Integer
        Get
            Return Me._posicion_elemento_seleccionado
        End Get
    End Property

    Public ReadOnly Property Vacio() As Boolean
        Get
            Return Me._vacio
        End Get
    End Property

    ''' <summary>
    ''' Eliminar stays disabled until Seleccionar_o_elemento selects a room.
    ''' </summary>
    Public Sub New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.Lkl_Eliminar.Enabled = False
    End Sub

    Private Sub LinkLabel_Engadir_porta_de_evacuacion_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        ' Cleared so that a room added by the user is reported as a change.
        _cargando_datos = False
        Me.Engadir_elemento(Me.get_elemento_valeiro())
    End Sub


    Private Sub LinkLabel_Eliminar_porta_de_evacuacion_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked


        ' Requires at least one room and a current one. Otherwise the click does nothing.
        If _num_elementos >= 0 And _posicion_control_actual > -1 Then

            Dim p As System.Drawing.Point
            p = Me._controis_nomes(_posicion_control_actual).Location

            'elgemos o control a eliminar
            Me.pnl_datos_portas_de_evacuacion.Controls.Remove(Me._controis_nomes(_posicion_control_actual))


            'restamle un ós elementso engadidpos na lista
            _num_elementos = _num_elementos - 1

            'es na maneira de controlarlle os elementos que hay no formulario para que non me n lós elimine sin haberelmles cargado elementos
            'cando ás uls frmación osea a nome no formualrio non haxa nada sabredá que hay algo
            If _num_elementos = -1 Then
                ' _vacio is true exactly when _num_elementos is -1.
                _vacio = True
            End If


            'se non hay ninfgunha porte engadida non fas mais nada
            If _num_elementos >= 0 Then
                'recargamos os elementos  para que non haxa ningun oco
                For i As Integer = _posicion_control_actual To _num_elementos

                    ' Shifts every later entry down by one. i + 1 is still valid because the
                    ' arrays shrink only after the loop. Example: with four elements, deleting
                    ' index 1 sets _num_elementos to 2, copies 2 to 1 and 3 to 2, and then trims
                    ' to indices 0 to 2.
                    Me._controis_nomes(i) = Me._controis_nomes(i + 1)
                    Me._elementos.Locais(i) = Me._elementos.Locais(i + 1)
                    ' ID_local, posicion_local and the control's Posicion are renumbered to the
                    ' array index. Handlers look an element up through ctrl.Posicion, so these
                    ' must always match the index.
                    Me._elementos.Locais(i).ID_local = i
                    Me._controis_nomes(i).Posicion = i
                    Me._elementos.Locais(i).posicion_local = i
                    ' Each moved control takes the slot of the one above it. The next slot starts
                    ' one control height lower.
                    Me._controis_nomes(i).Location = p
                    Dim p2 As New Drawing.Point(p.X, p.Y + Me._controis_nomes(i + 1).Height)
                    p = p2

                Next

                'recoutamos os arrayys ó tamalo correspondente
                ReDim Preserve _controis_nomes(_num_elementos)
                ReDim Preserve Me._elementos.Locais(_num_elementos)

                'segue seleccionando o elemnto actual
                If Me._posicion_control_actual <= _num_elementos And _posicion_control_actual > -1 Then
                    ' The current position is kept when it still exists. Deleting the last element
                    ' leaves it past the end, so the branch below moves it to the new last
                    ' element.
                    Me._controis_nomes(Me._posicion_control_actual).Txt_Nome_do_local.Focus()
                ElseIf Me._num_elementos >= 0 Then
                    Me._posicion_control_actual = _num_elementos
                    Me._controis_nomes(Me._posicion_control_actual).Txt_Nome_do_local.Focus()
                End If
            Else

                'dimensionamos os arrayys
                Me._controis_nomes = Nothing
                ' The last room was removed. Arrays, positions and the panel go back to the empty
                ' state of a new control.
                Me._elementos = New Tipos_de_datos.Estructuras.Tipo_locais
                Me._posicion_control_actual = -1
                Me._posicion_elemento_seleccionado = -1

                'hay que ocultar o panel 2
                If Me.TransPanel_02.Visible = True Then
                    Me.TransPanel_02.ocultar_des()
                    Me.TransPanel_02.Visible = False
                End If
            End If

            'cambiouse a informacion de relevancia que ven pasar cambiada 
            ' e o controi que a cargue a cambiara pola que consiramos oportuna
            _modificado = True
            ' Raised only after the arrays are trimmed and renumbered, so listeners read the final
            ' list.
            RaiseEvent Evento_eliminouse_elemento(Me)
        End If

    End Sub


    Private Sub Engadir_elemento(ByVal e As Tipos_de_datos.Estructuras.Tipo_local)

        _num_elementos = _num_elementos + 1
        If _num_elementos = 0 Then
            'dimencinamos os arrays
            ReDim _controis_nomes(_num_elementos)
            ' The first addition allocates the arrays and later additions grow them while keeping
            ' their contents.
            ReDim Me._elementos.Locais(_num_elementos)
        Else
            'o conservamos os elemtos
            ReDim Preserve _controis_nomes(_num_elementos)
            ReDim Preserve Me._elementos.Locais(_num_elementos)
        End If
        'asignamos o id de pporta
        e.ID_local = _num_elementos
        Me._elementos.Locais(Me._num_elementos) = e


        'creamos o punto
        Dim p As Drawing.Point
        ' Rooms are stacked vertically. Each new control starts at the bottom edge of the previous
        ' one, and the first starts at y = 1.
        If Me._num_elementos > 0 Then 'calculamos a posición do elemtno 
            Dim p2 As New Drawing.Point(0, Me._controis_nomes(_num_elementos - 1).Location.Y + Me._controis_nomes(_num_elementos - 1).Height)
            p = p2
        Else 'se é a primeira
            Dim p1 As New Drawing.Point(0, 1)
            p = p1
            Me._vacio = False
        End If

        'engadímoslle o elemento
        Me._controis_nomes(Me._num_elementos) = New Control_datos_local
        'establecémoslle a posicón
        Me._elementos.Posicion_local = Me._num_elementos
        Me._controis_nomes(Me._num_elementos).Posicion = Me._num_elementos
        Me._controis_nomes(Me._num_elementos).Nome_do_local = e.Nome_local
        'dicimoslle que leve o foo
        Me._posicion_control_actual = Me._num_elementos
        Me._elementos.Locais(Me._num_elementos).posicion_local = Me._num_elementos


        'arrenxamos o panel no formulario
        Me.pnl_datos_portas_de_evacuacion.Controls.Add(Me._controis_nomes(Me._num_elementos))
        Me._controis_nomes(Me._num_elementos).Location = p

        'e estabelecémoslle a cor ó control
        Me._controis_nomes(Me._num_elementos).Color_No_Seleccionado = Color.White
        Me._controis_nomes(Me._num_elementos).Color_Seleccionado = Color.FromArgb(92, 120, 143)


        'eventó
        AddHandler Me._controis_nomes(Me._num_elementos).Perdeu_o_foco_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado
        AddHandler Me._controis_nomes(Me._num_elementos).Evento_cambiou_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado2
        AddHandler Me._controis_nomes(Me._num_elementos).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
        'e elo é o que domota para que o container información ponga o deseñador de foo
        Me._controis_nomes(Me._num_elementos).Seleccionado = True


        'tense que poñer o formulario co foxo pois poden e aínta veman seberlo necesitaámolo
        Me._controis_nomes(Me._num_elementos).Txt_Nome_do_local.Focus()

        ' Rooms added during loading are neither flagged nor reported. Only additions by the user
        ' are.
        If Not _cargando_datos Then
            'cambiouse a informacion de relevancia que ven pasar cambiada 
            ' e o controi que a cargue a cambiara pola que consiramos oportuna
            Modificado = True
            RaiseEvent Evento_engadiuse_elemento(Me)
        End If


    End Sub

    Private Sub Cambiou_o_nome_do_elemento_seleccionado(ByVal ctrl As Control_datos_local)
        If Not Me._controis_nomes Is Nothing Then
            If Me._posicion_control_actual = ctrl.Posicion Then

                ' Runs only when the displayed name differs from the stored one. A duplicate name
                ' is not stored, and focus returns to the name box.
                If ctrl.Nome_do_local <> Me._elementos.Locais(ctrl.Posicion).Nome_local Then
                    'tense que controlar que non fagan dous elemntos co mesmo nome 
                    If Not Me.Hai_mais_dun_elemento_co_mesmo_nome(Me._controis_nomes(ctrl.Posicion), ctrl.Posicion) Then
                        ''cambialle o nome a ese elemenmto de trabajo
                        Me._elementos.Locais(ctrl.Posicion).Nome_local = ctrl.Nome_do_local
                    Else
                        mostrar_mensaxe(473, _idioma, MsgBoxStyle.Exclamation, "", False) 'hai mais dun elemnto con ese nome 
                        ctrl.Txt_Nome_do_local.Focus()
                    End If

                    If Not _cargando_datos Then
                        'cambiouse a informacion de relevancia que ven pasar cambiada 
                        ' e o controi que a cargue a cambiara pola que consiramos oportuna
                        Modificado = True
                        RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
                    End If


                End If
            End If
        End If
    End Sub


    Private Sub Cambiou_o_nome_do_elemento_seleccionado2(ByVal ctrl As Control_datos_local)
        If Not Me._controis_nomes Is Nothing Then
            ' Stores the name on every change that no other row uses. The message for a repeated
            ' name is shown only by the focus-loss handler, while the stored name still differs.
            If Me._posicion_control_actual = ctrl.Posicion Then
                ''cambialle o nome a ese elemenmto de trabajo
                If Not Me.Hai_mais_dun_elemento_co_mesmo_nome(ctrl, ctrl.Posicion) Then Me._elementos.Locais(ctrl.Posicion).Nome_local = ctrl.Nome_do_local
                If Not _cargando_datos Then
                    'cambiouse a informacion de relevancia que ven pasar cambiada 
                    ' e o controi que a cargue a cambiara pola que consiramos oportuna
                    Modificado = True
                    RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
                End If
            End If
        End If
    End Sub



    ''' <summary>
    ''' True when any other row shows the same non-empty name as e.
    ''' </summary>
    Private Function Hai_mais_dun_elemento_co_mesmo_nome(ByVal e As Control_datos_local, ByVal pos As Integer) As Boolean
        Dim salida As Boolean = False
        Dim total As Integer = 0
        If Not _controis_nomes Is Nothing Then
            For i As Integer = 0 To Me._controis_nomes.Length - 1
                If Not i = pos Then 'se non somos nos mismos evidentemente temo o mesmo nome 
                    ' Empty names never count as duplicates, and the element at pos is skipped so
                    ' it is not compared with itself.
                    If Not Me._controis_nomes(i).Nome_do_local = "" And Me._controis_nomes(i).Nome_do_local = e.Nome_do_local Then
                        'aumentamos o total 
                        total = total + 1
                    End If
                End If
            Next
        End If

        If total > 0 Then
            salida = True
        End If
        Return salida
    End Function

    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Tipos_de_datos.Estructuras.Tipo_local)
        Dim pos As Integer = e.posicion_local
        ' Saves the caller's loading state and restores it at the end. A nested call made while
        ' the list is being loaded therefore does not clear the flag early.
        Dim estado_cargando As Boolean = _cargando_datos
        _cargando_datos = True
        Me._controis_nomes(pos).Nome_do_local = e.Nome_local

        'ponemos o gardado na combo
        'para non facerlle custars' o traballo ó usuario temos que mirar que o trabajo xa estéM feyto sin lleo facer antes 

        'eUso_local
        If e.eUso_local > -1 Then
            Me.ccf_01.SelectedIndex = e.eUso_local 'cargamos o valo dado
        Else
            'si non hay estrbada engadímoslle o valo por defecto o cal ela debe escoller
            If Me.ccf_01.SelectedIndex = 0 Then
                ' If the combo already shows index 0, assigning 0 again raises no change event, so
                ' the default use is written into the element here. Otherwise the assignment below
                ' goes through ccf_01_SelectedIndexChanged, which stores it.
                e.eUso_local = 0
                e.sUso_local = Me.ccf_01.SelectedItem
            Else
                Me.ccf_01.SelectedIndex = 0
            End If
        End If

        'eResistencia_local
        If e.eResistencia_local - 2 > -1 Then
            ' Reverses the plus-2 offset used when saving. A stored -1 gives -3, so the element
            ' takes the default branch below.
            Me.ccf_04.SelectedIndex = e.eResistencia_local - 2 'cargamos o valo dado
        Else
            'si non hay estrbada engadímoslle o valo por defecto o cal ela debe escoller
            If Me.ccf_04.SelectedIndex = 0 Then
                ' Same reasoning as for the use: when no change event will fire, write the first
                ' resistence option here, stored with the plus-2 offset.
                e.eResistencia_local = 2
                e.sResistencia_local = Me.ccf_04.SelectedItem
            Else
                Me.ccf_04.SelectedIndex = 0
            End If
        End If


        ' Index 0 is yes and index 1 is no.
        If e.Cumpre_condicions_local Then
            Me.ccf_05.SelectedIndex = 0
        Else
            Me.ccf_05.SelectedIndex = 1
        End If


        ' Shows the stored classification first. actualizar_control below recomputes it from the
        ' size.
        Me.Txt_03.Text = e.sClasificacion_local

        actualizar_control()


        Cargar_o_mensaxe_da_advertencia(e, pos)
        ' Clears the flag only if it was clear on entry, so the combo changes above never mark the
        ' form as modified or raise change events.
        If Not estado_cargando Then _cargando_datos = False

        'sólo gurdamos datos ó ccdambial o poruso ou a clasificacion 
        'escodidas estas ultimas variables asignanse o estado seleccionado por defecto en actualizar_control

    End Sub
    '''<summary>
    ''' averigua cal é o elemtno seleccionado , carga os seuis datos ne variables 
    ''' activa o panel e estableceIlle a propieddde selecvionado 
    '''</summary>
    Private Sub Cambiou_o_elemento_seleccionado_seleccionado(ByVal l As Control_datos_local)
        ' Selection must come first. actualizar_control and the combo handlers read
        ' _posicion_control_actual, which Seleccionar_o_elemento sets.
        Seleccionar_o_elemento(l.Posicion)
        Cargar_os_datos_dun_elemento(Me._elementos.Locais(l.Posicion))
    End Sub


    '''<summary>
    ''' Esta sub seleciona o elemento cuyo indice é o que lle enviamos 
    ''' remata por activar o panel 2 a sua posición e o evento que envia os datos do elemento seleccionado 
    '''</summary>
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)
        ' ponemos o foco a false nos outros controis menos no seleccionado  nro false_temos que fuxir do foco 
        Me._posicion_control_actual = indice

        'se hay alemtos e selccionamos algo
        '  !!!!!!!!!!!!!!!importantismo controlar que se intenta seleccionar un elemento sin indice válido  
        If Not _controis_nomes Is Nothing And indice > -1 Then
            ' An index past the end is clamped to the last element rather than rejected.
            If indice < _controis_nomes.Length Then
                ' seleccionamos o panle selccionado 
                For i As Integer = 0 To Me._controis_nomes.Length - 1
                    If Not i = indice Then
                        'tratase de time que se preguntar que solo se pode desliocionar un vez; será
                        ' será que sempre ten que haber un deseñado 
                        'ese mesmo elemento
                        If Me._controis_nomes(i).Seleccionado Then
                            Me._controis_nomes(i).Seleccionado = False
                        End If
                    ElseIf Not indice = Me._posicion_elemento_seleccionado Then

                        'selcciounamos o panel 2
                        If Me.TransPanel_02.Visible = True Then
                            ' The detail panel is hidden and shown again only when the selection
                            ' moves to a different element. Reselecting the same element leaves
                            ' the panel as it is.
                            Me.TransPanel_02.ocultar_des()
                            Me.TransPanel_02.Visible = False
                        End If
                        Me.TransPanel_02.mostrar_des()
                        Me.TransPanel_02.Visible = True
                        Me._posicion_elemento_seleccionado = indice
                        'sportable que estea a chivo dos datos do elemento ó default 
                        If Not Me._controis_nomes(i).Seleccionado Then
                            Me._controis_nomes(i).Seleccionado = True
                        End If
                    End If
                Next

            Else
                'esto quiere dicir que é o último elemnot engadido
                Me._posicion_control_actual = Me._controis_nomes.Length - 1
            End If
        Else
            Me._posicion_control_actual = -1
        End If

        ' After this line the selected position and the current position are equal.
        ' Local_seleccionada depends on that: it tests one and indexes with the other.
        Me._posicion_elemento_seleccionado = Me._posicion_control_actual

        Me._elementos.Posicion_local = Me._posicion_control_actual
        ' Eliminar is enabled only while a room is selected.
        If Me._posicion_elemento_seleccionado > -1 Then
            Me.Lkl_Eliminar.Enabled = True
        Else
            Me.Lkl_Eliminar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each room is added through Engadir_elemento, which resets its ID and position to its index
    ''' in the list.
    ''' </summary>
    Private Sub Cargar_os_elementos_na_lista(ByVal ls As Tipos_de_datos.Estructuras.Tipo_locais)
        'se hay alguno que agregar
        If Not ls.Locais Is Nothing Then
            For Each e As Tipos_de_datos.Estructuras.Tipo_local In ls.Locais
                Me.Engadir_elemento(e)
            Next
        End If
    End Sub


    ''' <summary>
    ''' -1 marks indices not yet chosen. Cargar_os_datos_dun_elemento replaces them with the first
    ''' option of each combo. Conditions start as met, so a new room shows no second warning.
    ''' </summary>
    Private Function get_elemento_valeiro() As Tipos_de_datos.Estructuras.Tipo_local
        Dim salida As New Tipos_de_datos.Estructuras.Tipo_local()

        'por defecto
        salida.Cumpre_condicions_local = True

        salida.eClasificacion_local = -1
        salida.eResistencia_local = -1
        salida.eTamano_local = -1

        ' Some building types preselect a use. Any other type leaves the use unset.
        Select Case _tipo_de_obra
            Case Enumerados.Tipo_de_obras._2183
                salida.eUso_local = Enumerados.Usos_dos_locales.locais_uso_22
            Case Enumerados.Tipo_de_obras._2201
                salida.eUso_local = Enumerados.Usos_dos_locales.locais_uso_16
            Case Enumerados.Tipo_de_obras._2202
                salida.eUso_local = Enumerados.Usos_dos_locales.locais_uso_18
            Case Enumerados.Tipo_de_obras._2203
                salida.eUso_local = Enumerados.Usos_dos_locales._206
            Case Else
                salida.eUso_local = -1
        End Select

        salida.Nome_local = ""
        salida.posicion_local = -1
        salida.sClasificacion_local = ""
        salida.sResistencia_local = ""
        salida.sTamano_local = ""
        salida.sUso_local = ""
        salida.Tempo_local = 0
        salida.bChequeado = False

        Return salida
    End Function

    Public Sub Valeirar_control()
        'eliminamos todos os controis engadidos 
        For i As Integer = 0 To Me._num_elementos Step 1
            ' The controls must be removed while _num_elementos still gives their count; the next
            ' lines reset it.
            Me.pnl_datos_portas_de_evacuacion.Controls.Remove(Me._controis_nomes(i))
        Next

        'collemos e valeiramos polo de veira os arrays ou as variables 
        Me.TransPanel_02.ocultar_des()
        Me.TransPanel_02.Visible = False
        Me._num_elementos = -1

        'objetos
        Me._controis_nomes = Nothing


        Me._elementos.Locais = Nothing
        Me._elementos.Posicion_local = -1
        'variables
        Me._posicion_elemento_seleccionado = -1

        'locais
        Me._posicion_control_actual = -1

        ' The control is empty again, matching _num_elementos = -1.
        Me._vacio = True
    End Sub
#Region "carga de idioma"

    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Me.Lbl_nome_zona_de_risco_especial.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(472, idioma)
        Me.Lkl_01.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(479, idioma)
        Me.Lkl_03.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(481, idioma)
        Me.Lkl_04.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(482, idioma)
        Me.Lkl_05.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(483, idioma)
        'cargamos os botóns de engadir e eliminar
        Me.Lkl_Engadir.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(310, idioma)
        Me.Lkl_Eliminar.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(309, idioma)


        ' The combos are refilled before any element is reloaded, so the stored indices have items
        ' to select.
        Cargar_controls_combo_flat()


        ' Clearing the combos dropped their selection, so the current element is loaded again to
        ' restore it.
        If Not _controis_nomes Is Nothing And _posicion_control_actual > -1 And _posicion_control_actual <= _num_elementos Then
            Cargar_os_datos_dun_elemento(_elementos.Locais(_posicion_control_actual))
        End If



        If Not _elementos.Locais Is Nothing Then
            For i As Integer = 0 To _elementos.Locais.Length - 1

                ' Rebuilds each element's texts in the new language from its stored indices. Every
                ' element must already hold eClasificacion_local from 0 to 2, eResistencia_local
                ' from 2 to 4 and an eUso_local within ccf_01. The -1 defaults from
                ' get_elemento_valeiro do not meet this.
                _elementos.Locais(i).sClasificacion_local = Idiomas.IdiomasUtilidades.cargar_mensaxe(C_TIPOS_RISCOS(_elementos.Locais(i).eClasificacion_local), idioma)
                ' eResistencia_local is stored as the ccf_04 index plus 2, so index 0 is stored as
                ' 2 and index 2 as 4. Any value below 2 here makes the index negative.
                _elementos.Locais(i).sResistencia_local = ccf_04.Items(_elementos.Locais(i).eResistencia_local - 2)
                _elementos.Locais(i).sUso_local = ccf_01.Items(_elementos.Locais(i).eUso_local)
            Next
            ' The size title depends on the use, so it is reloaded for the current element in the
            ' new language.
            If _posicion_control_actual > -1 And _elementos.Locais.Length > _posicion_control_actual Then
                Cargar_titulo_tamano_local(_elementos.Locais(_posicion_control_actual))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the size caption for the use.
    ''' </summary>
    Private Sub Cargar_titulo_tamano_local(ByVal e As Tipos_de_datos.Estructuras.Tipo_local)


        Select Case e.eUso_local
            Case Enumerados.Usos_dos_locales._204, Enumerados.Usos_dos_locales.locais_uso_16, Enumerados.Usos_dos_locales.locais_uso_22
                Me.Lkl_02.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("tamano_local_02", Me.Idioma)
            Case Enumerados.Usos_dos_locales._205, Enumerados.Usos_dos_locales._206, Enumerados.Usos_dos_locales._210, Enumerados.Usos_dos_locales._211, Enumerados.Usos_dos_locales._213, Enumerados.Usos_dos_locales._214, Enumerados.Usos_dos_locales._215, Enumerados.Usos_dos_locales._218, Enumerados.Usos_dos_locales._219, Enumerados.Usos_dos_locales.locais_uso_17, Enumerados.Usos_dos_locales._208, Enumerados.Usos_dos_locales.locais_uso_23
                Me.Lkl_02.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(480, Me.Idioma)
            Case Enumerados.Usos_dos_locales._207, Enumerados.Usos_dos_locales._209, Enumerados.Usos_dos_locales._212, Enumerados.Usos_dos_locales._216, Enumerados.Usos_dos_locales._217
                Me.Lkl_02.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("tamano_local_03", Me.Idioma)
            Case Enumerados.Usos_dos_locales.locais_uso_18, Enumerados.Usos_dos_locales.locais_uso_19, Enumerados.Usos_dos_locales.locais_uso_20, Enumerados.Usos_dos_locales.locais_uso_21
                Me.Lkl_02.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe("tamano_local_04", Me.Idioma)
        End Select
    End Sub

    Private Sub Cargar_o_mensaxe_da_advertencia(ByVal e As Tipos_de_datos.Estructuras.Tipo_local, ByVal pos As Integer)
        'faise a partires do punto accidental e non do global para descubrir de onde vén a condición 
        'xa que desembocan na mesma instruccion 
        'para nos aseguramos de que non temba noutro punto logico unha advertnecia mais esecial 
        'Todos os locais de 5 < S ≤ 15 m² ou V ≤ 30 m³, sin aberturas, excluidas las existentes en suelo, que comuniquen con otros sectores 
        '      de incendio, deben estar separados de las zonas comunes de circulación mediante elementos con una resistencia al fuego   EI  t  / 2.

        Dim NoCumpreCondicionsMinimas As Boolean = False
        Dim validacion_cumpre_condicions As Boolean = False
        ' A position of -1 means no element, so nothing is evaluated or cleared.
        If pos > -1 Then

            'reset 0 ;: evidente, debemosadicionalo nas sucesivas comprobacions pues se non senpreestaria oa misma mensaxe//aviso
            Me.Control_advertencia_1.mensaxe = ""
            ' Warning 1 and the list entry's warning are cleared first, because only failing
            ' branches set them. Warning 2 is set in both of its branches below, so it needs no
            ' reset.
            Me.Control_advertencia_1.Visible = False
            Me._controis_nomes(pos).Mensaxe_de_advertencia = ""
            Me._controis_nomes(pos).Mostrar_advertencia = False

            'miramos a resistenci
            Select Case e.eClasificacion_local
                'S < 5 m²; ó non existir na tabla as superficies menores de 5² tomanos coma se estivera nesre rango 
                Case Enumerados.Clasificacion_local._220 '5 < S < = 15 m²
                    ' Each larger classification accepts fewer resistance values: _220 accepts
                    ' EI30 to EI120, _221 accepts EI60 and EI120, and _222 accepts only EI120. A
                    ' classification or resistance matched by no Case leaves warning 1 hidden.
                    Select Case e.eResistencia_local
                        Case Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__FF, Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector._Sin_Resistencia
                            'canvamos a pintar o formularo 9 b
                            Me.Control_advertencia_1.Visible = True
                            'decimoslle o qu hemos dicir 
                            Me.Control_advertencia_1.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe(474, Me._idioma)

                            NoCumpreCondicionsMinimas = True
                        Case Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__EI30, Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__EI60, Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__EI120
                            Me.Control_advertencia_1.Visible = False

                    End Select
                Case Enumerados.Clasificacion_local._221 '15 < S < = 30 m²
                    Select Case e.eResistencia_local
                        Case Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__FF, Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__EI30, Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector._Sin_Resistencia

                            'canvamos a pintar o formularo 9 b
                            Me.Control_advertencia_1.Visible = True
                            'decimoslle o qu hemos dicir 
                            Me.Control_advertencia_1.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe(475, Me._idioma)
                            NoCumpreCondicionsMinimas = True
                        Case Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__EI60, Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__EI120
                            Me.Control_advertencia_1.Visible = False

                    End Select
                Case Enumerados.Clasificacion_local._222 'S > 30 m²
                    Select Case e.eResistencia_local
                        Case Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__FF, Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__EI30, Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__EI60, Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector._Sin_Resistencia
                            'canvamos a pintar o formularo 9 b
                            Me.Control_advertencia_1.Visible = True
                            'decimoslle o qu hemos dicir 
                            Me.Control_advertencia_1.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe(476, Me._idioma)
                            NoCumpreCondicionsMinimas = True

                        Case Enumerados.Resistencia_ao_lume_dos_elementos_estructurais_do_sector.__EI120
                            Me.Control_advertencia_1.Visible = False

                    End Select
            End Select

            ' Warning 2 depends only on the conditions answer, independent of size and resistance.
            If Not e.Cumpre_condicions_local Then
                Me.Control_advertencia_2.Visible = True
                Me.Control_advertencia_2.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe(485, Me._idioma)

                validacion_cumpre_condicions = True
            Else
                Me.Control_advertencia_2.Visible = False
            End If

            ' The list entry shows warning 1, warning 2, or both joined by a line break, so the
            ' entry repeats what the panel icons show.
            If NoCumpreCondicionsMinimas Or validacion_cumpre_condicions Then
                Me._controis_nomes(pos).Mostrar_advertencia = True
                'establecemos no obxeto 
                If NoCumpreCondicionsMinimas Then
                    Me._controis_nomes(pos).Mensaxe_de_advertencia = Me.Control_advertencia_1.mensaxe

                    'miramos non cumpre condicins ten cue concatenar as dúas
                    If validacion_cumpre_condicions Then
                        Me._controis_nomes(pos).Mensaxe_de_advertencia = Me.Control_advertencia_1.mensaxe & Environment.NewLine & Me.Control_advertencia_2.mensaxe
                    End If

                Else
                    'Miramos que se cubchecle
                    Me._controis_nomes(pos).Mensaxe_de_advertencia = Me.Control_advertencia_2.mensaxe

                End If
            Else
                Me._controis_nomes(pos).Mostrar_advertencia = False
            End If
        End If
    End Sub

    Private Sub Cargar_controls_combo_flat()
        Dim grafics As Drawing.Graphics = Me.ccf_01.CreateGraphics()
        Dim i As Integer
        Dim cadea As String
        ' Clearing the items also clears any selection, so the current element must be reloaded
        ' afterwards, as Cargar_idioma does.
        Me.ccf_01.Items.Clear()
        Me.ccf_01.Text = ""
        Me.ccf_04.Items.Clear()
        Me.ccf_04.Text = ""
        Me.ccf_05.Items.Clear()
        Me.ccf_05.Text = ""


        If Not C_TIPOS_USOS Is Nothing Then
            For Each c As String In C_TIPOS_USOS
                cadea = Idiomas.IdiomasUtilidades.cargar_mensaxe(c, _idioma)
                Me.ccf_01.Items.Add(cadea)
            Next
        End If


        If Not C_TIPOS_RESISTENCIAS Is Nothing Then
            For Each c As String In C_TIPOS_RESISTENCIAS

                cadea = Idiomas.IdiomasUtilidades.cargar_mensaxe(c, _idioma)
                Me.ccf_04.Items.Add(cadea)


                ' Widens the dropdown to the widest translated text, measured in the ccf_01 font.
                ' The width only grows, never shrinks.
                Dim s As Drawing.SizeF = grafics.MeasureString(cadea, Me.ccf_01.Font)
                i = CInt(s.Width)
                If ccf_04.DropDownWidth < i Then ccf_04.DropDownWidth = i
            Next
        End If

        If Not C_TIPOS_CUMPRE_CONDICIONS Is Nothing Then
            For Each c As String In C_TIPOS_CUMPRE_CONDICIONS
                cadea = Idiomas.IdiomasUtilidades.cargar_mensaxe(c, _idioma)
                'si tense que aumentar aumental 
                Me.ccf_05.Items.Add(cadea)

                Dim s As Drawing.SizeF = grafics.MeasureString(cadea, Me.ccf_01.Font)
                i = CInt(s.Width)
                If ccf_05.DropDownWidth < i Then ccf_05.DropDownWidth = i
            Next
        End If


    End Sub

#End Region


    Private Sub Lkl_04_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_04.LinkClicked
        Dim fvi As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        fvi.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe(224, Me._idioma) 'Zona de risco especial
        fvi.Titulo = fvi.titulo_formulario
        fvi.pe_de_paxina = ""
        ' The resource name is the base constant followed by the current language's RTF extension.
        fvi.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_RESISTENCIAS & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        fvi.ShowDialog()
    End Sub

    Private Sub Lkl_05_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_05.LinkClicked
        Dim fvi As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        fvi.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe(224, Me._idioma)
        fvi.Titulo = fvi.titulo_formulario
        fvi.pe_de_paxina = ""
        fvi.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_CUMPRE_CONDICIONS & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        fvi.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rebuilds the size options and the classification for the current element's use. The size
    ''' literals are not translated and are matched by text in actualizar_ccf_tamano_local.
    ''' </summary>
    Private Sub actualizar_control()

        If Not Me._elementos.Locais Is Nothing And _posicion_control_actual > -1 Then

            Select Case Me._elementos.Locais(_posicion_control_actual).eUso_local
                Case Enumerados.Usos_dos_locales._204 '"Talleres de mantenimiento, almacenes de elementos combustibles (p. e.: mobiliario, lencería, limpieza, etc.) archivos de documentos, depósitos de libros, etc."
                    Dim valores() As String = {"100 < V = 200 m³", "200 < V = 400 m³", "V > 400 m³"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales._205 ' "Almacén de residuos"
                    Dim valores() As String = {"5 < S = 15 m²", "15 < S = 30 m²", "S > 30 m²"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)
                Case Enumerados.Usos_dos_locales._206 '"Aparcamiento de vehículos de hasta 100 m2"
                    Dim valores() As String = {"En todo caso"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)


                Case Enumerados.Usos_dos_locales._207 '"Cocinas según potencia instalada P"
                    Dim valores() As String = {"20 < P = 30 kW", "30 < P = 50 kW", "P > 50 kW"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales._208 '"Lavanderías. Vestuarios de personal. Camerinos"
                    Dim valores() As String = {"20 < S = 100 m²", "100 < S = 200 m²", "S > 200 m²"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales._209 '"Salas de calderas con potencia útil nominal P"
                    Dim valores() As String = {"70 < P = 200 kW", "200 < P = 600 kW", "P > 600 kW"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)
                Case Enumerados.Usos_dos_locales._210 '"Salas de máquinas de instalaciones de climatización (según RITE)"
                    Dim valores() As String = {"En todo caso"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales._211
                    Dim valores() As String = {"En todo caso"}
                    ' One option with a risk offset of 1, so the classification text comes from
                    ' C_TIPOS_RISCOS(1).
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02, 1)
                    'a cantidad de carga contaminante

                Case Enumerados.Usos_dos_locales._212 '"Salas de maquinaria frigorífica refrigerante halogenado"
                    Dim valores() As String = {"P = 400 kW", "P > 400 kW"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales._213 '"Almacén de combustible sólido para calefacción"
                    Dim valores() As String = {"S <= 3 m²", "S > 3 m²"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales._214 '"Local de contadores de electricidad y de cuadros generales de distribución"
                    Dim valores() As String = {"En todo caso"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)
                Case Enumerados.Usos_dos_locales._215 '"Centro de transformación aparatos con aislamiento dieléctrico seco o líquido con punto de inflamación mayor que 300ºC"
                    Dim valores() As String = {"En todo caso"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)
                Case Enumerados.Usos_dos_locales._216 '"Centro de transformación aparatos con aislamiento dieléctrico con punto deinflamación que no exceda de 300ºC y potencia total"

                    Dim valores() As String = {"P < 2520 kVA", "2520 < P = 4000 kVA", "P > 4000 kVA"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales._217 '"Centro de transformación aparatos con aislamiento dieléctrico con punto de inflamación que no exceda de 300ºC y potencia en cada transformador"
                    Dim valores() As String = {"P < 630 kVA", "630 < P = 1000 kVA", "P > 1000 kVA"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales._218 '"Sala de maquinaria de ascensores"
                    Dim valores() As String = {"En todo caso"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales._219 '"Trasteros"
                    Dim valores() As String = {"50 < S = 100 m²", "100 < S = 500 m²", "S > 500 m²"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales.locais_uso_16  '"Administrativo. (imprenta, reprografía y locales anejos, tales como almacenes de papel o de publicaciones, encuadernado, etc)"
                    Dim valores() As String = {"100 < V = 200 m³", "200 < V = 500 m³", "V > 500 m³"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales.locais_uso_17 'Residencial público. (Roperos y locales para la custodia de equipajes)
                    Dim valores() As String = {"S = 20 m²", "20 < S = 100 m²", "S > 100 m²"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)
                Case Enumerados.Usos_dos_locales.locais_uso_18 ' Comercial. En recintos no situados por debajo de la planta de salida del edificio con instalación automática de extinción
                    Dim valores() As String = {"425 < Qs = 850 MJ/m² y S < 2000 m²", "850 < Qs = 3400 MJ/m² y S < 600 m²", "Qs >= 3400 MJ/m² y S < 25 m² y altura de evacuación < 15 m"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales.locais_uso_19 'Comercial. En recintos no situados por debajo de la planta de salida del edificio sin instalación automática de extinción
                    Dim valores() As String = {"425 < Qs = 850 MJ/m² y S < 1000 m²", "850 < Qs = 3400 MJ/m² y S < 300 m²"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                Case Enumerados.Usos_dos_locales.locais_uso_20 ' Comercial. En recintos situados por debajo de la planta de salida del edificio con instalación automática de extinción
                    Dim valores() As String = {"425 < Qs = 850 MJ/m² y S < 800 m²"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)

                    'comercial
                Case Enumerados.Usos_dos_locales.locais_uso_21 'Comercial. En recintos situados por debajo de la planta de salida del edificio sin instalación automática de extinción
                    Dim valores() As String = {"425 < Qs = 850 MJ/m² y S < 400 m²"}
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)
                Case Enumerados.Usos_dos_locales.locais_uso_22 ' Pública concurrencia (Taller o almacén de decorados, de vestuario, etc)
                    Dim valores() As String = {"100 < V = 200 m³", "V > 200 m³"}
                    ' Two options shifted by 1, so they map to C_TIPOS_RISCOS indices 1 and 2.
                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02, 1)
                Case Enumerados.Usos_dos_locales.locais_uso_23 ' Sala de grupo electrógeno
                    Dim valores() As String = {"En todo caso"}

                    Me.actualizar_ccf_tamano_local(valores, Me.C_TIPOS_RISCOS, Me._elementos.Locais(_posicion_control_actual), Me.ccf_02)
            End Select


            Me.Cargar_titulo_tamano_local(Me._elementos.Locais(_posicion_control_actual))
        End If
    End Sub

    ''' <summary>
    ''' Writes the chosen size and classification back into l. The C_TIPOS_RISCOS parameter hides
    ''' the field of the same name.
    ''' </summary>
    Private Sub actualizar_ccf_tamano_local(ByVal valores() As String, ByVal C_TIPOS_RISCOS() As String, ByRef l As Tipos_de_datos.Estructuras.Tipo_local, ByRef ccf As controles.control_combo_flat, Optional ByVal inicio As Integer = 0)
        ccf.Items.Clear()
        If Not valores Is Nothing Then
            For Each s As String In valores
                ccf.Items.Add(s)
            Next

            'hay otras condicones para posicionarla el tamano logico 

            'aumentamos 1 pues é cruxal para que seleccione o que non 

            'si non existe é porque se sustituyó
            If Not l.sTamano_local Is Nothing Then
                ' The stored size is matched by its display text, not its index. If a literal in
                ' actualizar_control changes, a saved size no longer matches and falls back to the
                ' first option.
                If ccf.Items.Contains(l.sTamano_local) Then
                    ccf.SelectedItem = l.sTamano_local
                Else 'se non está lle dicimos que seleccione o primeiro
                    ' Setting the index can raise ccf_02_SelectedIndexChanged before the lines
                    ' below run. That handler only calls actualizar_control again while the index
                    ' differs from eTamano_local, which ends the repeat.
                    ccf.SelectedIndex = 0 'usamos un evento diferente as cal estamos
                    l.eTamano_local = 0
                    l.sTamano_local = ccf.SelectedItem
                End If
            Else
                ' With no stored size, the first option is shown and the change handler stores it.
                ccf.SelectedIndex = 0 'usamos un evento diferente as cal estamos
            End If

            If ccf.SelectedIndex > -1 Then
                Me.Txt_03.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(C_TIPOS_RISCOS(ccf.SelectedIndex + inicio), _idioma)
                l.sClasificacion_local = Me.Txt_03.Text
                ' eClasificacion_local keeps the C_TIPOS_RISCOS index the text above was looked up with.
                l.eClasificacion_local = ccf.SelectedIndex + inicio
            End If
        End If
    End Sub

    Private Sub ccf_01_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_01.SelectedIndexChanged
        Dim si As Integer = Me.ccf_01.SelectedIndex
        ' Every combo handler assumes a current element, so _posicion_control_actual must index
        ' _elementos.Locais. The text is refreshed even when the index is unchanged, so it follows
        ' a language change.
        If si > -1 Then Me._elementos.Locais(_posicion_control_actual).sUso_local = Me.ccf_01.SelectedItem
        'verificamos de maneira gulable que se trata dun cambio real (artifios para poder autocargarnos mais rapido 8)
        If Not si = Me._elementos.Locais(_posicion_control_actual).eUso_local And si > -1 Then
            'actualizamos o control
            Me._elementos.Locais(_posicion_control_actual).eUso_local = Me.ccf_01.SelectedIndex
            ' A new use replaces the size options and the classification. The warning is
            ' recomputed after that, because it reads the new classification.
            actualizar_control() 'tamano logico 
            Cargar_o_mensaxe_da_advertencia(Me._elementos.Locais(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                'cambiouse a informacion de relevancia que ven pasar cambiada 
                ' e o controi que a cargue a cambiara pola que consiramos oportuna
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub


    Private Sub ccf_02_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_02.SelectedIndexChanged
        Dim si As Integer = Me.ccf_02.SelectedIndex
        If si > -1 Then Me._elementos.Locais(_posicion_control_actual).sTamano_local = Me.ccf_02.SelectedItem
        'verificamos de maneira gulable que se trata dun cambio real (artifios para poder autocargarnos mais rapido 8)
        If Not si = Me._elementos.Locais(_posicion_control_actual).eTamano_local And si > -1 Then
            'actualizamos o control
            Me._elementos.Locais(_posicion_control_actual).eTamano_local = Me.ccf_02.SelectedIndex
            ' A new size changes the classification, so the options, classification and warning
            ' are recomputed.
            actualizar_control() 'tamano logico (se cambia o tamanoCambia a clasificacion )
            Cargar_o_mensaxe_da_advertencia(Me._elementos.Locais(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                'cambiouse a informacion de relevancia que ven pasar cambiada 
                ' e o controi que a cargue a cambiara pola que consiramos oportuna
                Modificado = True

                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    Private Sub ccf_04_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_04.SelectedIndexChanged
        Dim si As Integer = Me.ccf_04.SelectedIndex
        ' The text is refreshed even when the index is unchanged. Only a real change updates the
        ' warning and reports it.
        If si > -1 Then Me._elementos.Locais(_posicion_control_actual).sResistencia_local = Me.ccf_04.SelectedItem
        'verificamos de maneira gulable que se trata dun cambio real (artifios para poder autocargarnos mais rapido 8)
        If Not si = Me._elementos.Locais(_posicion_control_actual).eResistencia_local - 2 And si > -1 Then
            'actualizamos o control
            Me._elementos.Locais(_posicion_control_actual).eResistencia_local = Me.ccf_04.SelectedIndex + 2
            Cargar_o_mensaxe_da_advertencia(Me._elementos.Locais(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                'cambiouse a informacion de relevancia que ven pasar cambiada 
                ' e o controi que a cargue a cambiara pola que consiramos oportuna
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    Private Sub ccf_05_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_05.SelectedIndexChanged
        Dim si As Integer = Me.ccf_05.SelectedIndex
        ' Compares the stored boolean with the combo through the index mapping below.
        Dim estado_actual As Boolean = Me._elementos.Locais(_posicion_control_actual).Cumpre_condicions_local
        Dim valor_porpoiedade As Integer
        ' ccf_05 index 0 means the conditions are met and index 1 means they are not, matching the
        ' order of C_TIPOS_CUMPRE_CONDICIONS.
        If estado_actual Then 'estamos en faltos
            valor_porpoiedade = 0
        Else 'estado
            valor_porpoiedade = 1
        End If
        'si difiere o valor da propiedade do seleccionado 

        If Not si = valor_porpoiedade And si > -1 Then
            ' The combo has only two options, so a differing index always means the opposite of
            ' the stored value.
            Me._elementos.Locais(_posicion_control_actual).Cumpre_condicions_local = Not estado_actual

            'mostrar alerta quizáis 
            Cargar_o_mensaxe_da_advertencia(Me._elementos.Locais(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                'cambiouse a informacion de relevancia que ven pasar cambiada 
                ' e o controi que a cargue a cambiara pola que consiramos oportuna
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If

        End If

    End Sub

End Class
