''' <summary>
''' A Windows Forms user control representing one editable row: a text box (Txt_01), a combo box
''' (ccf_01) and a warning control. Focus on the control or on either input marks it selected.
''' Becoming selected switches the background colour and raises Evento_elemento_seleccionado. Edits
''' to either input raise Evento_modificouse unless Cargando_datos is true, so callers set that flag
''' while filling the row from code.
''' </summary>
Public Class Control_local_aberturas_ventilacion_HS3_datos

#Region "Propiedades"

    Private _posicion As Integer
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White
    Private _Seleccionado As Boolean = False
    Private _identificador_do_mensaxe As String
    ''' <summary>
    ''' Callers set this to True before filling Txt_01 or ccf_01 from code, so those changes do not
    ''' raise Evento_modificouse. It must be set back to False afterwards, or later user edits go
    ''' unreported.
    ''' </summary>
    Public Cargando_datos As Boolean = False
    Private _area As Double = 0
    Private _txt_01_readonly As Boolean = False

#End Region

#Region "Propiedades nuevas"

    ''' <summary>
    ''' The getter returns the stored flag, not Txt_01.ReadOnly, so a direct change to the text box
    ''' is not reflected here.
    ''' </summary>
    Public Property Txt_01_readonly() As Boolean
        Get
            Return _txt_01_readonly
        End Get
        Set(ByVal value As Boolean)
            _txt_01_readonly = value
            If (value) Then
                Txt_01.ReadOnly = True
                Txt_01.BackColor = Color.FromArgb(226, 236, 242)
            Else
                Txt_01.ReadOnly = False
                Txt_01.BackColor = Color.White
            End If
        End Set
    End Property

    Public Property Texto_01() As String
        Get
            Return Txt_01.Text
        End Get
        Set(ByVal value As String)
            Txt_01.Text = value
        End Set
    End Property
    Public Property iTipo_de_uso() As Integer
        Get
            Return ccf_01.SelectedIndex()
        End Get
        Set(ByVal value As Integer)
            ' Out-of-range values such as -1 or Items.Count are ignored and keep the current
            ' selection, so this setter cannot clear the combo box. A valid value raises
            ' SelectedIndexChanged and so Evento_modificouse unless Cargando_datos is set.
            If ((value > -1) And (value < ccf_01.Items.Count)) Then ccf_01.SelectedIndex = value
        End Set
    End Property
    Public ReadOnly Property sTipo_de_uso() As String
        Get
            ' Returns Nothing when no item is selected.
            Return ccf_01.SelectedItem()
        End Get
    End Property
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            _posicion = value
        End Set
    End Property
    ''' <summary>
    ''' Changing either colour does not repaint the control; the new colour takes effect at the next
    ''' selection change.
    ''' </summary>
    Public Property Color_Seleccionado() As Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_seleccionado = value
        End Set
    End Property
    Public Property Color_No_Seleccionado() As Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_no_seleccionado = value
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Only real transitions act. Setting True while already selected does nothing, so
            ' repeated focus events do not raise Evento_elemento_seleccionado again.
            If value = True And _Seleccionado <> True Then
                Me.BackColor = _Color_seleccionado
                _Seleccionado = value
                ' Keeps the warning control's background matching the row's current colour.
                Control_advertencia.CorDeFondo = Me.BackColor
                RaiseEvent Evento_elemento_seleccionado(Me)
            Else
                If value = False And _Seleccionado = True Then
                    Me.BackColor = _Color_no_seleccionado
                    _Seleccionado = value
                    ' Deselection raises no event.
                    Control_advertencia.CorDeFondo = Me.BackColor
                End If
            End If
        End Set
    End Property
    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Control_advertencia.mensaxe
        End Get
        Set(ByVal value As String)
            Control_advertencia.mensaxe = value
        End Set
    End Property
    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Control_advertencia.Visible
        End Get
        Set(ByVal value As Boolean)
            Control_advertencia.Visible = value
        End Set
    End Property
    Public Property Identificador_do_mensaxe() As String
        Get
            Return _identificador_do_mensaxe
        End Get
        Set(ByVal value As String)
            _identificador_do_mensaxe = value
        End Set
    End Property
#End Region

#Region "Constructor/Finalizador"
    ''' <summary>
    ''' Starts unselected, so the initial background is the unselected colour.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.BackColor = _Color_no_seleccionado

    End Sub
#End Region

#Region "Eventos"

    Public Event Evento_modificouse(ByVal c_r As Control_local_aberturas_ventilacion_HS3_datos)
    ''' <summary>
    ''' No LostFocus handler exists, so the row stays selected until other code sets Seleccionado to
    ''' False.
    ''' </summary>
    Private Sub Me_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Seleccionado = True
    End Sub
    Private Sub Txt_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        If Cargando_datos = False Then
            RaiseEvent Evento_modificouse(Me)
        End If
    End Sub
    Public Event Evento_elemento_seleccionado(ByVal c_r As Control_local_aberturas_ventilacion_HS3_datos)
    Private Sub Txt_01_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.GotFocus
        Seleccionado = True
    End Sub
    ''' <summary>
    ''' Despite its name, this handler responds to focus on ccf_01.
    ''' </summary>
    Private Sub Txt_02_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_01.GotFocus
        Seleccionado = True
    End Sub


    Private Sub ccf_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_01.SelectedIndexChanged
        If Not Cargando_datos Then
            RaiseEvent Evento_modificouse(Me)
        End If

    End Sub
#End Region

End Class
