Imports controles

''' <summary>
''' Control que se utiliza na lista de elementos da planta
''' </summary>
''' <remarks></remarks>
Public Class Control_plantas_item
    Dim _identificador_do_mensaxe As String
    ' posicion do control
    Dim _posicion As Integer
    '''<summary>
    ''' indica que o control foi seleccionado
    ''' </summary>
    ''' <remarks></remarks>
    Public Shadows Event Evento_Control_seleccionado(ByVal c_r As Control_plantas_item)
    'propociona a propiedade de que o valor foi cambiado
    Public Event Evento_cambiou_o_valor_do_campo_01(ByVal c_r As Control_plantas_item)

    ''' <summary>
    ''' Cor asignada a este control cando esta seleccionado
    ''' </summary>   
    ''' <remarks></remarks>
    Private _Color_seleccionado As Drawing.Color = Drawing.Color.FromArgb(92, 120, 143)

    ''' <summary>
    ''' Cor asignada a este control cando non esta seleccionado
    ''' </summary>   
    ''' <remarks></remarks>
    Private _Color_no_seleccionado As Drawing.Color = Drawing.Color.White

    Private _contador As Integer = 0
    ' Indica se o control esta seleccionado
    Private _seleccionado As Boolean = False
    ' Indica que partes do control teñen o foco
    Private _focos(5) As Boolean

    Public Sub New()
        ' Chamada necesaria para o diseñador
        InitializeComponent()
        ' Seleccionado starts False, and its setter ignores a False-to-False assignment. So the
        ' unselected colour has to be applied here directly, or the row would keep its default
        ' back colour until the first selection cycle.
        Me.BackColor = _Color_no_seleccionado
    End Sub

#Region "contadores de elementos"
    ''' <summary>
    ''' valor escrito no campo 01
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Valor_Txt_01() As String
        Get
            Return Me.Txt_01.Text
        End Get
        Set(ByVal value As String)
            ' Setting a different text raises TextChanged. Evento_cambiou_o_valor_do_campo_01
            ' therefore fires for assignments from code as well as for typing.
            Me.Txt_01.Text = value
        End Set
    End Property


    ''' <summary>
    ''' valor escrito no campo 02
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Valor_Txt_02() As String
        Get
            Return Me.Txt_02.Text
        End Get
        Set(ByVal value As String)
            ' Txt_02 is ReadOnly, so the user cannot edit it and its value comes from code through
            ' this property.
            Me.Txt_02.Text = value
        End Set
    End Property

    ''' <summary>
    ''' valor escrito no campo 03
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Valor_Txt_03() As String
        Get
            Return Me.Txt_03.Text
        End Get
        Set(ByVal value As String)
            ' Txt_03 is ReadOnly, so its value comes from code through this property.
            Me.Txt_03.Text = value
        End Set
    End Property

    ''' <summary>
    ''' valor escrito no campo 04
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Valor_Txt_04() As String
        Get
            Return Me.Txt_04.Text
        End Get
        Set(ByVal value As String)
            ' Txt_04 is ReadOnly, so its value comes from code through this property.
            Me.Txt_04.Text = value
        End Set
    End Property

    'posicion do control
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            ' Only stored for the caller; nothing in this class reads it.
            _posicion = value
        End Set
    End Property

#End Region


#Region " Propiedades Publicas da Clase"

    ''' <summary>
    ''' Permite grabar o cor cando este control estea seleccionado
    ''' </summary>       
    ''' <remarks></remarks>
    Public Property Color_Seleccionado() As Drawing.Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal value As Drawing.Color)
            ' Changing this while the row is selected does not repaint it. The new colour is used
            ' from the next selection.
            _Color_seleccionado = value
        End Set
    End Property


    ''' <summary>
    ''' Permite grabar o cor cando este control estea deseleccionado
    ''' </summary>       
    ''' <remarks></remarks>
    Public Property Color_No_Seleccionado() As Drawing.Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal value As Drawing.Color)
            ' Takes effect at the next deselection. While unselected, the current back colour
            ' stays until then.
            _Color_no_seleccionado = value
        End Set
    End Property


    ''' <summary>
    ''' Indica se esta seleccionado este control
    ''' </summary>       
    ''' <remarks></remarks>
    Public Property Seleccionado() As Boolean
        Get
            ' devolver
            Return _seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' ao modificar a propriedade cambiar o cor do fondo
            If value And Not _seleccionado Then 'si o valor de entrada se establece a verdadeiro e era false
                ' Establecer o cor de fondo
                Me.BackColor = _Color_seleccionado
                ' Actualizar o valor de seleccionado
                _seleccionado = value
                ' Actualizar o cor de fondo do control de advertencia
                Control_advertencia.CorDeFondo = Me.BackColor
                ' Disparar o evento
                RaiseEvent Evento_Control_seleccionado(Me)
                ' se o novo valor se establece a falso (e era verdadeiro)
            ElseIf Not value And _seleccionado Then
                ' deseleccionamos o cor
                Me.BackColor = _Color_no_seleccionado
                ' actualizar o valor de seleccionado
                _seleccionado = value
                ' Acualizar o cor de fondo do control de advertencia
                Control_advertencia.CorDeFondo = Me.BackColor
            End If
        End Set
    End Property

    ' mensaxe do control de advertencia
    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Control_advertencia.mensaxe
        End Get
        Set(ByVal value As String)
            ' The message is held by the warning icon; this row keeps no copy of it.
            Control_advertencia.mensaxe = value


        End Set
    End Property
    ' permite mostrar ou ocultar o control de advertencia
    Public Property Mostrar_advertencia() As Boolean
        Get
            ' Visible reads False while the row or any parent is hidden. This can return False
            ' even after True was set.
            Return Control_advertencia.Visible
        End Get
        Set(ByVal value As Boolean)
            Control_advertencia.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Identificador do mensaxe
    ''' </summary>       
    ''' <remarks></remarks>
    Public Property Identificador_do_mensaxe() As String
        Get
            Return _identificador_do_mensaxe
        End Get
        Set(ByVal value As String)
            ' Only stored for the caller; it is Nothing until set, and nothing in this class reads
            ' it.
            _identificador_do_mensaxe = value
        End Set
    End Property
#End Region
#Region " gatillas de eventos "

    ''' <summary>
    ''' Raised on every edit, so typing a word raises one event per keystroke.
    ''' </summary>
    Private Sub Txt_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        ' genera un evento para comunicar o padre de este cambio
        RaiseEvent Evento_cambiou_o_valor_do_campo_01(Me)
    End Sub

#Region "todos los campos"

    Private Sub MyBase_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        _focos(0) = True
        ' Assigning True while already selected does nothing. Several parts gaining focus in turn
        ' raise Evento_Control_seleccionado only once per change from unselected to selected.
        Me.Seleccionado = True
    End Sub

    Private Sub Control_plantas_item_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus

        ' marcalo como perdido
        _focos(0) = False
        ' Slot 0 is the row itself, 1 the warning icon, and 2 to 5 are Txt_01 to Txt_04. The row
        ' is deselected only when every slot is False, so moving focus between parts does not
        ' clear the highlight.
        If Not _focos(1) And Not _focos(2) And Not _focos(3) And Not _focos(4) And Not _focos(5) Then
            ' se ningunha parte ten o foco, deseleccionar
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If
    End Sub

    ' LostFocus runs before the next part's GotFocus, so the slots are checked again once
    ' pending messages have been handled.
    Private Sub Deseleccionar_se_sen_foco()
        If Not (_focos(0) Or _focos(1) Or _focos(2) Or _focos(3) Or _focos(4) Or _focos(5)) Then
            Me.Seleccionado = False
        End If
    End Sub
#End Region
#Region "campo amarillo respecto avisos"
    Private Sub Control_advertencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.GotFocus
        _focos(1) = True
        Me.Seleccionado = True
    End Sub

    Private Sub Control_advertencia_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.LostFocus
        _focos(1) = False
        If Not _focos(0) And Not _focos(2) And Not _focos(3) And Not _focos(4) And Not _focos(5) Then
            ' Deselection raises no event, so a parent hears only about selections. The setter
            ' also copies the row colour into the warning icon's CorDeFondo, so the icon always
            ' matches the row.
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If
    End Sub
#End Region
#Region "todos los txt de la derecha"

#Region "txt_01"

    Private Sub Txt_01_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.GotFocus
        _focos(2) = True
        Me.Seleccionado = True
    End Sub
    Private Sub Txt_01_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.LostFocus
        ' marcarlo como perdido
        _focos(2) = False
        If Not _focos(0) And Not _focos(1) And Not _focos(3) And Not _focos(4) And Not _focos(5) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub
#End Region
#Region "txt_02"

    Private Sub Txt_02_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.GotFocus
        _focos(3) = True
        Me.Seleccionado = True

    End Sub
    Private Sub Txt_02_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.LostFocus
        ' marcarlo como perdido
        _focos(3) = False
        If Not _focos(0) And Not _focos(1) And Not _focos(2) And Not _focos(4) And Not _focos(5) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub
#End Region
#Region "txt_03"

    Private Sub Txt_03_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_03.GotFocus
        _focos(4) = True
        Me.Seleccionado = True

    End Sub
    Private Sub Txt_03_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_03.LostFocus
        ' marcarlo como perdido
        _focos(4) = False
        ' se ningunha outra parte ten o foco, deseleccionar
        If Not _focos(0) And Not _focos(1) And Not _focos(2) And Not _focos(3) And Not _focos(5) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub
#End Region
#Region "txt_04"

    Private Sub Txt_04_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_04.GotFocus
        _focos(5) = True
        Me.Seleccionado = True

    End Sub
    Private Sub Txt_04_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_04.LostFocus
        ' marcarlo como perdido
        _focos(5) = False
        ' se ningunha outra parte ten o foco, deseleccionar
        If Not _focos(0) And Not _focos(1) And Not _focos(2) And Not _focos(4) And Not _focos(3) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub
#End Region
#End Region
#End Region

End Class
