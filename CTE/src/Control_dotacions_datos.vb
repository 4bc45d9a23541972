''' <summary>
''' A user control that displays one Dotacion value for editing and reports edits and selection to
''' its container. Assigning the Dotacion property stores the value and fills the fields while
''' _cargando_datos is True, so the change handlers triggered by that filling neither set
''' _modificado nor raise Evento_houbo_cambios. Each field handler writes the edited value back into
''' _elemento, so the Dotacion getter returns the edited data. Giving focus to the control or any of
''' its fields sets Seleccionado, which repaints the background and raises
''' Evento_Control_seleccionado.
''' </summary>
Public Class Control_dotacions_datos
#Region "Declaraciones"
    ''' <summary>
    ''' Working copy of the displayed data; the change handlers write into it, even during loading
    ''' for the combo and numeric fields.
    ''' </summary>
    Private _elemento As Tipos_de_datos.Estructuras.Dotacion
    Private _posicion As Integer
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White
    Private _Color_deshabilitado As Color = Color.FromArgb(226, 236, 242)
    Private _Seleccionado As Boolean = False
    ''' <summary>
    ''' Set to True only by the change handlers outside loading; nothing in this class sets it back
    ''' to False except the Modificado setter.
    ''' </summary>
    Private _modificado As Boolean = False
    'bandera que se xa a verdadeira cando se está cargando un dato na funcion cargando_dotación
    Private _cargando_datos As Boolean = False
#End Region
#Region "Eventos"
    Public Event Evento_houbo_cambios(ByVal c_r As Control_dotacions_datos)
    Public Event Evento_Control_seleccionado(ByVal c_r As Control_dotacions_datos)
#End Region
#Region "Declaracionde las Propiedades"
    '''<summary>
    '''Informa epecifica que elemento se está a visualizar
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Dotacion() As Tipos_de_datos.Estructuras.Dotacion
        Get
            Return _elemento
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Dotacion)
            ' The flag must be raised before Cargando_dotacion, because every Text and
            ' SelectedIndex assignment there fires a change handler that would otherwise mark the
            ' control as modified.
            _cargando_datos = True
            _elemento = value
            Cargando_dotacion()
            _cargando_datos = False
        End Set
    End Property
    '''<summary>
    '''Informa da posición do elemento nun conxunto dado
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            _posicion = value
        End Set
    End Property
    '''<summary>
    '''Cor de fundo cando o control está seleccionado
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Color_Seleccionado() As Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_seleccionado = value
        End Set
    End Property
    '''<summary>
    '''Cor de fundo cando o control non está seleccionado
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Color_No_Seleccionado() As Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_no_seleccionado = value
        End Set
    End Property
    '''<summary>
    '''indica se o control está seleccionado ou non
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal value As Boolean)
            'se pasa de no seleccionado a seleccionado
            If value = True And _Seleccionado = False Then
                Me.BackColor = _Color_seleccionado
                ' The warning control's background is kept equal to the control's background in
                ' both states.
                Control_advertencia.CorDeFondo = Me.BackColor
                _Seleccionado = value
                ' The event is raised after _Seleccionado is stored, so a handler reading
                ' Seleccionado already sees True.
                RaiseEvent Evento_Control_seleccionado(Me)
            ElseIf value = False And _Seleccionado = True Then
                Me.BackColor = _Color_no_seleccionado
                Control_advertencia.CorDeFondo = Me.BackColor
                _Seleccionado = value
            End If
        End Set
    End Property
    '''<summary>
    '''Indica se houbo cambios no control ou non
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
        End Set
    End Property
    '''<summary>
    '''Texto do mensaxe a mostrar pola variable advertencia
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Me.Control_advertencia.mensaxe
        End Get
        Set(ByVal value As String)
            Me.Control_advertencia.mensaxe = value
        End Set
    End Property
    '''<summary>
    '''Mostra o control de advertencia
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Me.Control_advertencia.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.Control_advertencia.Visible = value
        End Set
    End Property
#End Region
#Region "funciones e seubrutinas propias da clase"
    '''<summary>
    '''Constructor da clase
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        'Esta chamada é requerida polo Diseñador.
        InitializeComponent()
        'Engade calquera inicializacion despois da chamada a InitializeComponent().
        Me.BackColor = _Color_no_seleccionado
    End Sub
#End Region
#Region "Funciones de carga de datos"
    ''' <summary>
    ''' Sets which fields are editable or visible according to the dotation type, then copies the
    ''' name, heights and surface into the text boxes; a type matched by no Case leaves the field
    ''' setup as it was.
    ''' </summary>
    Private Sub Cargando_dotacion()
        'activamos a carga de datos 
        'segun o tipo de generador que sexa
        Select Case _elemento.eTipo_dotacion
            Case Tipos_de_datos.Enumerados.Tipo_dotacion.Publica_concurrencia
                'habilitamos o compo uso
                Ccf_uso.Enabled = True
                Ccf_uso.Visible = True
                'cargamos o uso case predeterminados
                Txt_altura_ascendente.ReadOnly = False
                Txt_altura_descendente.ReadOnly = False
                Txt_nombre.ReadOnly = False
                Txt_superficie.ReadOnly = False
                ' The combo index is the use enum minus 2, so eUso_previsto 5 selects index 3;
                ' this assignment fires Ccf_uso_SelectedIndexChanged, which copies the selected
                ' item text into sUso_previsto.
                Ccf_uso.SelectedIndex = _elemento.eUso_previsto - 2
                Txt_nombre.BackColor = Color.White
                Txt_superficie.BackColor = Color.White
                Txt_uso.Visible = False
            ' For outdoor parking, a read-only text box showing sUso_previsto is brought in front
            ' of the hidden combo, and name and surface are locked and painted with the disabled
            ' colour.
            Case Tipos_de_datos.Enumerados.Tipo_dotacion.Aparcamiento_exterior
                'deshabilitamos o compo uso
                Ccf_uso.Enabled = False
                Ccf_uso.Visible = False
                Txt_uso.Visible = True
                Txt_uso.BringToFront()
                Txt_uso.Text = _elemento.sUso_previsto
                Txt_altura_ascendente.ReadOnly = False
                Txt_altura_descendente.ReadOnly = False
                Txt_nombre.ReadOnly = True
                Txt_superficie.ReadOnly = True
                Txt_nombre.BackColor = _Color_deshabilitado
                Txt_superficie.BackColor = _Color_deshabilitado
            ' Same layout as outdoor parking except that the surface stays editable with a white
            ' background.
            Case Tipos_de_datos.Enumerados.Tipo_dotacion.Salas_de_maquinas_dentro_edificio_con_potencia_11, Tipos_de_datos.Enumerados.Tipo_dotacion.Subestacion_eléctrica
                'deshabilitamos o compo uso
                Ccf_uso.Enabled = False
                Ccf_uso.Visible = False
                Txt_uso.Visible = True
                Txt_uso.BringToFront()
                Txt_uso.Text = _elemento.sUso_previsto
                Txt_altura_ascendente.ReadOnly = False
                Txt_altura_descendente.ReadOnly = False
                Txt_nombre.ReadOnly = True
                Txt_superficie.ReadOnly = False
                Txt_nombre.BackColor = _Color_deshabilitado
                Txt_superficie.BackColor = Color.White
            ' Gets the same settings as the machine room and substation case.
            Case Tipos_de_datos.Enumerados.Tipo_dotacion.Aparcamiento_interior
                'deshabilitamos o compo uso
                Ccf_uso.Enabled = False
                Ccf_uso.Visible = False
                Txt_uso.Visible = True
                Txt_uso.BringToFront()
                Txt_uso.Text = _elemento.sUso_previsto
                Txt_altura_ascendente.ReadOnly = False
                Txt_altura_descendente.ReadOnly = False
                Txt_nombre.ReadOnly = True
                Txt_superficie.ReadOnly = False
                Txt_nombre.BackColor = _Color_deshabilitado
                Txt_superficie.BackColor = Color.White
        End Select

        'cargamos o nombre
        Txt_nombre.Text = _elemento.sNome_dotacion
        'cargamos as alturas de evacuación
        Txt_altura_ascendente.Text = _elemento.dAltura_de_evacuacion_ascendente
        ' Assigning Double values to Text converts them with the current culture, and each
        ' assignment runs the matching TextChanged handler, which parses the text back into
        ' _elemento.
        Txt_altura_descendente.Text = _elemento.dAltura_de_evacuacion_descendente
        'cargamos a superficie do recorrido da rampa
        Txt_superficie.Text = _elemento.dSuperficie
    End Sub
 
#End Region
#Region "Eventos clase"
    ''' <summary>
    ''' Focus on the control itself or on any child field marks it selected, so clicking into any
    ''' field selects the whole row.
    ''' </summary>
    Private Sub control_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus, Txt_nombre.GotFocus, Ccf_uso.GotFocus, Txt_superficie.GotFocus, Txt_altura_ascendente.GotFocus, Txt_altura_descendente.GotFocus, Txt_uso.GotFocus
        Me.Seleccionado = True
    End Sub
    Private Sub Ccf_uso_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_uso.SelectedIndexChanged

        'cargamos o uso previsto 
        Dim uso As Integer = Ccf_uso.SelectedIndex
        ' SelectedIndex is -1 when no item is selected; in that case nothing is stored.
        If uso > -1 Then
            ' The item text is stored even during loading, which keeps sUso_previsto in step with
            ' the combo list.
            _elemento.sUso_previsto = Ccf_uso.SelectedItem
            ' Index 0 maps back to use 2; only a different value is stored and reported.
            If uso + 2 <> _elemento.eUso_previsto Then
                _elemento.eUso_previsto = uso + 2
                If Not _cargando_datos Then
                    _modificado = True
                    RaiseEvent Evento_houbo_cambios(Me)
                End If
            End If
        End If
    End Sub
    Private Sub Txt_nombre_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_nombre.TextChanged
        ' During loading the text is not copied back, so _elemento keeps the name it was loaded
        ' with.
        If Not _cargando_datos Then
            _elemento.sNome_dotacion = Txt_nombre.Text
            If Not _cargando_datos Then
                _modificado = True
                RaiseEvent Evento_houbo_cambios(Me)
            End If
        End If
    End Sub
    Private Sub Txt_altura_ascendente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_altura_ascendente.TextChanged
        Dim altura As Double
        Try
            ' Dots and commas are both turned into the current culture's decimal separator, so
            ' "2.5" and "2,5" both parse as 2.5.
            altura = Double.Parse(Txt_altura_ascendente.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
        Catch ex As Exception
            ' Text that does not parse, such as an empty box or letters, is replaced with the
            ' stored height shown with at most two decimals, so 3.456 shows as 3.46. Rewriting the
            ' text runs this handler again, and the rounded number then replaces the stored one.
            Txt_altura_ascendente.Text = Format(_elemento.dAltura_de_evacuacion_ascendente, "#########0.##")
            Exit Sub
        End Try
        ' A negative height is written back to the box and is never stored, so _elemento keeps its
        ' previous value.
        If altura < 0 Then
            Txt_altura_ascendente.Text = altura
            Exit Sub
        End If
        ' Only a value that differs from the stored one is saved, so typing the same number again
        ' raises no event.
        If altura <> _elemento.dAltura_de_evacuacion_ascendente Then
            _elemento.dAltura_de_evacuacion_ascendente = altura
            If Not _cargando_datos Then
                _modificado = True
                RaiseEvent Evento_houbo_cambios(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same parse, revert and store rules as the ascending height, applied to the descending
    ''' height.
    ''' </summary>
    Private Sub Txt_altura_descendente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_altura_descendente.TextChanged
        Dim altura As Double
        Try
            altura = Double.Parse(Txt_altura_descendente.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
        Catch ex As Exception
            ' Unparsable text reverts to the stored descending height, shown with at most two
            ' decimals.
            Txt_altura_descendente.Text = Format(_elemento.dAltura_de_evacuacion_descendente, "#########0.##")
            Exit Sub
        End Try
        If altura < 0 Then
            Txt_altura_descendente.Text = altura
            Exit Sub
        End If
        If altura <> _elemento.dAltura_de_evacuacion_descendente Then
            _elemento.dAltura_de_evacuacion_descendente = altura
            If Not _cargando_datos Then
                _modificado = True
                RaiseEvent Evento_houbo_cambios(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same parse, revert and store rules as the height fields, applied to the surface, which is
    ''' read-only for outdoor parking but is still loaded through this handler.
    ''' </summary>
    Private Sub Txt_superficie_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_superficie.TextChanged
        Dim Superficie As Double
        Try
            Superficie = Double.Parse(Txt_superficie.Text.Replace(".", ",").Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
        Catch ex As Exception
            Txt_superficie.Text = Format(_elemento.dSuperficie, "#########0.##")
            Exit Sub
        End Try
        If Superficie < 0 Then
            Txt_superficie.Text = Superficie
            Exit Sub
        End If
        ' A differing non-negative surface is stored; outside loading it also marks the control
        ' modified and raises Evento_houbo_cambios.
        If Superficie <> _elemento.dSuperficie Then
            _elemento.dSuperficie = Superficie
            If Not _cargando_datos Then
                _modificado = True
                RaiseEvent Evento_houbo_cambios(Me)
            End If
        End If
    End Sub
#End Region
End Class
