''' <summary>
''' A user control row that shows a code and a description in labels next to four flat combo boxes,
''' keeping each combo's selected index in an integer field. Setting Codigo or Descripcion also
''' writes the matching label, and setting an icombo property moves that combo's selection when the
''' value is zero or more. When a combo's selection changes, its handler copies SelectedIndex back
''' through the property and raises eventoCambioCombo with this control and the combo's number, 1 to
''' 4. The constructor widens each drop-down list to fit its longest item.
''' </summary>
Public Class Ctrl_XestionResiduos_ElementoSeleccionado


    Private _codigo As String
    Private _descripcion As String
    Private _cantidad As Double
    ''' <summary>
    ''' Only stored and returned here; no control on this row reads it.
    ''' </summary>
    Private _nivel As Integer = 0
    Private _boolSeleccionado As Boolean = False 'El estado inicial por defecto es sin seleccionar
    ''' <summary>
    ''' A negative value assigned through a property is kept here but leaves the combo's selection
    ''' as it was, so the getter and the combo can disagree.
    ''' </summary>
    Private _icombo1 As Integer
    Private _icombo2 As Integer
    Private _icombo3 As Integer
    Private _icombo4 As Integer

    Public Event eventoCambioCombo(ElementoMAM As controles.Ctrl_XestionResiduos_ElementoSeleccionado, iCombo As Integer)


    Public Sub New()

        InitializeComponent()
        ' This has to run after InitializeComponent, because the combos and their items must exist
        ' before they can be measured.
        TamanhoListas(Me.ccf1)
        TamanhoListas(Me.ccf2)
        TamanhoListas(Me.ccf3)
        TamanhoListas(Me.ccf4)
    End Sub

    Public Property Codigo() As String
        Get
            Return _codigo
        End Get
        Set(ByVal Value As String)
            _codigo = Value
            Me.lbcodigo.Text = _codigo
        End Set
    End Property

    Public Property Descripcion() As String
        Get
            Return _descripcion
        End Get
        Set(ByVal Value As String)
            _descripcion = Value
            Me.lbdescripcion.Text = _descripcion
        End Set
    End Property

    Public Property iNivel() As Integer
        Get
            Return _nivel
        End Get
        Set(ByVal Value As Integer)
            _nivel = Value
        End Set
    End Property

    Public Property icombo1() As Integer
        Get
            Return _icombo1
        End Get
        Set(ByVal Value As Integer)
            _icombo1 = Value
            If _icombo1 >= 0 Then Me.ccf1.SelectedIndex = _icombo1
        End Set
    End Property

    Public Property icombo2() As Integer
        Get
            Return _icombo2
        End Get
        Set(ByVal Value As Integer)
            _icombo2 = Value
            If _icombo2 >= 0 Then Me.ccf2.SelectedIndex = _icombo2
        End Set
    End Property

    Public Property icombo3() As Integer
        Get
            Return _icombo3
        End Get
        Set(ByVal Value As Integer)
            _icombo3 = Value
            If _icombo3 >= 0 Then Me.ccf3.SelectedIndex = _icombo3
        End Set
    End Property

    Public Property icombo4() As Integer
        Get
            Return _icombo4
        End Get
        Set(ByVal Value As Integer)
            _icombo4 = Value
            If _icombo4 >= 0 Then Me.ccf4.SelectedIndex = _icombo4
        End Set
    End Property

    ''' <summary>
    ''' The drop-down width only ever grows. For example, an item measuring 140.6 pixels in the
    ''' combo's font gives CInt 141, which replaces a width of 120 but would leave a width of 150
    ''' unchanged.
    ''' </summary>
    Private Sub TamanhoListas(ByVal combo As control_combo_flat)
        Using grafico As Graphics = combo.CreateGraphics
        Dim tamAnhoItem As Integer
        For Each item As String In combo.Items
            Dim medida As SizeF = grafico.MeasureString(item, combo.Font)
            tamAnhoItem = CInt(medida.Width)
            If combo.DropDownWidth < tamAnhoItem Then
                combo.DropDownWidth = tamAnhoItem
            End If
        Next
        End Using
    End Sub

    Private Sub ccf1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf1.MouseHover, ccf2.MouseHover, ccf3.MouseHover, ccf4.MouseHover


        ' The tooltip shows the combo's current text, so the selected entry can be read in full on
        ' hover.
        ToolTip1.SetToolTip(CType(sender, Control), CStr(sender.Text))
    End Sub


    Private Sub ccf1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf1.SelectedIndexChanged
        ' Writing the value back through the property assigns the same index again, which does not
        ' change the selection a second time.
        Me.icombo1 = Me.ccf1.SelectedIndex
        RaiseEvent eventoCambioCombo(Me, 1)
    End Sub

    Private Sub ccf2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf2.SelectedIndexChanged
        Me.icombo2 = Me.ccf2.SelectedIndex
        RaiseEvent eventoCambioCombo(Me, 2)
    End Sub


    Private Sub ccf3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf3.SelectedIndexChanged
        Me.icombo3 = Me.ccf3.SelectedIndex
        RaiseEvent eventoCambioCombo(Me, 3)
    End Sub

    Private Sub ccf4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf4.SelectedIndexChanged
        Me.icombo4 = Me.ccf4.SelectedIndex
        RaiseEvent eventoCambioCombo(Me, 4)
    End Sub

End Class
