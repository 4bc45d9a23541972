Public Class Control_XestionResiduos_Xestion
#Region " Declaraciones "
    ' constante que indica o nome do rtf co contido da axuda de este control
    Private Const RTF_01 As String = "GR_info_control_gestion"

    ' Array mediante o que correspondo cada check cunha etiqueta.
    Private ArrayChecks(27) As CheckBox
    ''' <summary>
    ''' ArrayResiduos and ArrayControlNombreResiduo run in parallel: index i of both is the item at
    ''' list position i, and that control's Posicion is also i.
    ''' </summary>
    Private ArrayResiduos() As Tipos_de_datos.Estructuras.XR_elemento = {}
    Private ArrayControlNombreResiduo() As Ctrl_XestionResiduos_XestionElemento = {}
    ''' <summary>
    ''' Counts the controls added so far and is the position given to the next one.
    ''' </summary>
    Private numElementos = 0

    Private _tituloNivel As String
    ''' <summary>
    ''' -1 means no item is selected. While it stays -1, tick changes are not stored anywhere.
    ''' </summary>
    Private _posicion_elemento_seleccionado As Integer = -1

    'Estados paneles: usados como control á hora de comprimir e expandir os paneles
    Private Enum estadoPaneles
        cerrado = 0
        abierto = 1
    End Enum

    Private estadoPanel1, estadoPanel2 As estadoPaneles

#End Region

    ''' <summary>
    ''' CargaArrayChecks must run after InitializeComponent, because it reads the checkboxes created
    ''' there.
    ''' </summary>
    Public Sub New()


        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Añadir cualquier inicialización después de la llamada a InitializeComponent().
        CargaArrayChecks()
        ' Estados iniciales: o panel1 aberto
        estadoPanel1 = estadoPaneles.abierto
        ' o panel dois pechado
        estadoPanel2 = estadoPaneles.cerrado
        ' Cargo a información da axuda do control
        cargaInfos()
    End Sub
#Region " Propiedades "

    Public Property TituloNivel() As String
        Get
            Return _tituloNivel
        End Get
        Set(ByVal Value As String)
            _tituloNivel = Value
            Lbl_titulo_nivel_residuos.Text = Value
        End Set
    End Property

#End Region

#Region " Función que carga o array de checks "

    ' Función que carga o array de checks
    Private Sub CargaArrayChecks()
        ' Cargo o array dos checks
        ArrayChecks(0) = ck_eliminacion_01
        ArrayChecks(1) = ck_eliminacion_02
        ArrayChecks(2) = ck_eliminacion_03
        ArrayChecks(3) = ck_eliminacion_04
        ArrayChecks(4) = ck_eliminacion_05
        ArrayChecks(5) = ck_eliminacion_06
        ArrayChecks(6) = ck_eliminacion_07
        ArrayChecks(7) = ck_eliminacion_08
        ArrayChecks(8) = ck_eliminacion_09
        ArrayChecks(9) = ck_eliminacion_10
        ArrayChecks(10) = ck_eliminacion_11
        ArrayChecks(11) = ck_eliminacion_12
        ArrayChecks(12) = ck_eliminacion_13
        ArrayChecks(13) = ck_eliminacion_14
        ArrayChecks(14) = ck_eliminacion_15

        ArrayChecks(15) = ck_valoracion_01
        ArrayChecks(16) = ck_valoracion_02
        ArrayChecks(17) = ck_valoracion_03
        ArrayChecks(18) = ck_valoracion_04
        ArrayChecks(19) = ck_valoracion_05
        ArrayChecks(20) = ck_valoracion_06
        ArrayChecks(21) = ck_valoracion_07
        ArrayChecks(22) = ck_valoracion_08
        ArrayChecks(23) = ck_valoracion_09
        ArrayChecks(24) = ck_valoracion_10
        ArrayChecks(25) = ck_valoracion_11
        ArrayChecks(26) = ck_valoracion_12
        ArrayChecks(27) = ck_valoracion_13



        Dim i As Integer
        ' Tag holds the array index so that one shared handler can tell which flag to write. For
        ' example, Tag 0 is D1, 14 is D15, 15 is R1 and 27 is R13, so the order of ArrayChecks
        ' must match the order of the item's flags.
        For i = 0 To ArrayChecks.Length - 1
            AddHandler ArrayChecks(i).CheckedChanged, AddressOf Me.ck_CheckedChanged
            ArrayChecks(i).Tag = i
        Next

    End Sub
#End Region


#Region " Métodos públicos "

    ''' <summary>
    ''' Each new control is stacked one pixel above the bottom of the previous one, so neighbours
    ''' share a border row. For example, a previous control at top 0 with height 30 puts the new one
    ''' at top 29.
    ''' </summary>
    Public Sub engadeResiduo(ByVal Residuo As Tipos_de_datos.Estructuras.XR_elemento)
        'Amplío o array de residuos
        ReDim Preserve ArrayResiduos(ArrayResiduos.Length)
        ArrayResiduos(ArrayResiduos.Length - 1).arrayChecks = New Boolean(25) {}

        ' Amplío o array de controles
        ReDim Preserve ArrayControlNombreResiduo(numElementos)
        Dim ultimoElemento As Ctrl_XestionResiduos_XestionElemento


        ' Creo o control
        Dim Control_nuevo As New Ctrl_XestionResiduos_XestionElemento
        ' Engádoo ó array de controles
        ArrayControlNombreResiduo(ArrayControlNombreResiduo.Length - 1) = Control_nuevo

        ' Verifico a posición do elemento: se é 0 hai que poñelo ó principio, se non hay que 
        ' poñelo a continuación do último
        If numElementos <= 0 Then
            'Solo hai que poñer o top 0 por que xa era cero por defecto
            Control_nuevo.Location = New Point(0, 0)
        Else
            ' Recupero o último control
            ultimoElemento = ArrayControlNombreResiduo(numElementos - 1)
            ' Recupero o top do último control
            Dim top As Integer = ArrayControlNombreResiduo(numElementos - 1).Top
            ' Engado o control a panel acumulando sobre o top o alto do elemento anterior
            Control_nuevo.Location = New Point(0, top + ultimoElemento.Height - 1)
            ' Libero o objeto
            ultimoElemento = Nothing
        End If
        ' Grabo o que me da usuario e engádoo nos residuos
        ArrayResiduos(ArrayResiduos.Length - 1) = Residuo
        ' Paso os datos ó novo control
        Control_nuevo.CodigoElemento = Residuo.codigo
        Control_nuevo.NombreElemento = Residuo.nombre
        'Paso a posición ó control
        Control_nuevo.Posicion = numElementos
        ' Engado o controlador ó manejador de eventos
        AddHandler Control_nuevo.Evento_Control_seleccionado, AddressOf Manejador_cambiou_o_elemento_seleccionado
        ' Engado o control o pnl_elementos
        pnl_elementos.Controls.Add(Control_nuevo)

        'Amplío o contador de elementos
        numElementos += 1

    End Sub

    Public Sub limpiarResiduos()

        ' Limpio panel
        pnl_elementos.Controls.Clear()
        For Each ctrl As Ctrl_XestionResiduos_XestionElemento In ArrayControlNombreResiduo
            If ctrl IsNot Nothing Then
                RemoveHandler ctrl.Evento_Control_seleccionado, AddressOf Manejador_cambiou_o_elemento_seleccionado
                ctrl.Dispose()
            End If
        Next
        'Pongo o número de elementos a 0
        numElementos = 0
        _posicion_elemento_seleccionado = -1
        'Reinicio os arrays
        ReDim ArrayResiduos(-1)
        ReDim ArrayControlNombreResiduo(-1)

    End Sub

    ''' <summary>
    ''' With no items the function ends without Return, so it returns Nothing rather than an empty
    ''' array.
    ''' </summary>
    Public Function obtenResiduos() As Tipos_de_datos.Estructuras.XR_elemento()
        'Comprobo se hay residuos
        If ArrayResiduos.Length > 0 Then
            Return ArrayResiduos
        End If
    End Function

#End Region

#Region " Métodos privados "
    Private Sub Manejador_cambiou_o_elemento_seleccionado(ByVal e As Ctrl_XestionResiduos_XestionElemento)
        ' Selection must come first, because it sets _posicion_elemento_seleccionado, which
        ' ck_CheckedChanged uses to store later ticks.
        Seleccionar_o_elemento(e.Posicion)
        Cargar_os_datos_dun_elemento(e.Posicion)
    End Sub

    ''' <summary>
    ''' The index is stored before it is checked. Every other control is deselected, and only the
    ''' control at indice is marked selected.
    ''' </summary>
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)
        Dim i As Integer
        _posicion_elemento_seleccionado = indice
        If Not (ArrayResiduos Is Nothing) And indice > -1 Then
            If indice < ArrayResiduos.Length Then
                For i = 0 To ArrayResiduos.Length - 1
                    If i <> indice Then
                        If ArrayControlNombreResiduo(i).Seleccionado Then
                            ArrayControlNombreResiduo(i).Seleccionado = False
                        End If
                    Else
                        ' Se o elemento está visible hémolo ocultar
                        If TransPanel_02.Visible Then

                            ' When already visible, the panel is hidden first so that mostrar_des
                            ' always starts from a hidden panel.
                            TransPanel_02.ocultar_des()

                            TransPanel_02.Visible = False
                        End If

                        'Mostramos o elemento
                        TransPanel_02.mostrar_des()
                        TransPanel_02.Visible = True
                        If ArrayControlNombreResiduo(i).Seleccionado = False Then
                            ArrayControlNombreResiduo(i).Seleccionado = True
                        End If
                    End If
                Next
            Else

            End If
        Else

        End If

    End Sub

    ' Recupera os valores almacenados no array do residuo e colócaos como valores nos checks
    Dim cargandoChecks As Boolean = False
    Private Sub Cargar_os_datos_dun_elemento(ByRef indice As Integer)
        ' Setting Checked below raises CheckedChanged. The flag makes ck_CheckedChanged ignore
        ' those events, so loading an item never writes back into its own flags.
        cargandoChecks = True

        Dim i As Integer
        For i = 0 To ArrayChecks.Length - 1
            ArrayChecks(i).Checked = ArrayResiduos(indice).arrayChecks(i)
           
        Next i
        cargandoChecks = False
    End Sub
    ' Cando se clicka nun control chk gardo o estado coa propiedade tag que devolve a súa posición no array. 
    ' Así sei cal é o que teño que comparar
    Private Sub ck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ck_eliminacion_01.CheckedChanged
        If Not cargandoChecks Then
            ' Ticks changed while nothing is selected are only shown, never saved.
            If _posicion_elemento_seleccionado > -1 Then
                ArrayResiduos(_posicion_elemento_seleccionado).arrayChecks(CType(sender.tag, Integer)) = sender.checked
            End If
        End If
    End Sub

#End Region

    Private Sub cargaInfos()
        Dim fich As System.IO.Stream
        'Recupero o arquivo rtf da pasta de recursos
        fich = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_01 & ".rtf")

        Dim titulo As String
        Dim texto As String
        Dim textoBoton As String
        ' Título da xanela emerxente
        titulo = "Ámbito de aplicación"

        ' Texto do botón (neste caso vacío)
        textoBoton = ""

        ' Texto que aparecerá no panel inferior do visualizador (neste caso vacío)
        texto = ""

        ' Cargo o arquivo rtf no control de información, definindo títutlo
        ' e botón, así como o rtf a cargar e o estado que ha de ter o objeto
        ' dependendo ou non de pulsar o botón
        Control_informacion1.Cargar_RTF(fich, RichTextBoxStreamType.RichText,
        titulo, texto, textoBoton, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


    End Sub

    Private Sub comprimePanel(ByVal numPanel As Integer)
        Select Case numPanel
            Case 1
                ' At height 20 only the group header and the +/- label stay visible. The
                ' valorization panel is then placed 8 px below: 0 + 20 + 8 = 28.
                TPanel_eliminacion.Height = 20
                'coloco o panel de valorización debaixo do de eliminación
                TPanel_valoracion.Top = TPanel_eliminacion.Top + TPanel_eliminacion.Height + 8
                Me.Lb_botonPanel1.Text = "+"
            Case 2
                ' Panel 2 is the lower one, so nothing below it needs moving.
                TPanel_valoracion.Height = 20
                Me.Lb_botonPanel2.Text = "+"
        End Select

        TransPanel_02.Refresh()
    End Sub

    Private Sub expandePanel(ByVal numPanel As Integer)
        Select Case numPanel
            Case 1
                ' Fully open, the valorization panel lands at 0 + 412 + 8 = 420.
                TPanel_eliminacion.Height = TPanel_eliminacion.Alto_fijo
                'coloco o panel de valorización debaixo do de eliminación
                TPanel_valoracion.Top = TPanel_eliminacion.Top + TPanel_eliminacion.Height + 8
                Me.Lb_botonPanel1.Text = "-"
            Case 2
                TPanel_valoracion.Height = TPanel_valoracion.Alto_fijo
                Me.Lb_botonPanel2.Text = "-"
        End Select

        TransPanel_02.Refresh()
    End Sub

    Private Sub Lb_botonPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lb_botonPanel1.Click
        ' Opening one group always collapses the other first, so this button never leaves both
        ' expanded.
        If estadoPanel1 = estadoPaneles.cerrado Then
            comprimePanel(2)
            estadoPanel2 = estadoPaneles.cerrado
            expandePanel(1)
            estadoPanel1 = estadoPaneles.abierto
            Lb_botonPanel1.Text = "-"
        Else
            comprimePanel(1)
            estadoPanel1 = estadoPaneles.cerrado
            Lb_botonPanel1.Text = "+"
        End If
    End Sub

    Private Sub Lb_botonPanel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lb_botonPanel2.Click
        If estadoPanel2 = estadoPaneles.cerrado Then
            comprimePanel(1)
            estadoPanel1 = estadoPaneles.cerrado
            expandePanel(2)
            estadoPanel2 = estadoPaneles.abierto
            Lb_botonPanel2.Text = "-"
        Else
            comprimePanel(2)
            estadoPanel2 = estadoPaneles.cerrado
            Lb_botonPanel2.Text = "+"
        End If
    End Sub

End Class
