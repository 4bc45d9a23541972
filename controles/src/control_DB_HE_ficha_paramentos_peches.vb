''' <summary>
''' Shows one row made of a caption label, a name text box and a flat combo box of types, and
''' reports edits back to its owner as events tagged with the integer id given to the constructor.
''' The owner fills the types through cargaCombo, sets the name and type through sNombre and sTipo,
''' and listens for CambioNomepeche, CambioTipo, focus_peche and perde_focus. The id is never
''' changed after construction, so every event names the row it came from.
''' </summary>
Public Class control_DB_HE_ficha_paramentos_peches

    Public Event CambioTipo(ByVal menu As String, ByVal id As Integer)
    Public Event CambioNomepeche(ByVal menu As String, ByVal id As Integer)
    Public Event perde_focus(ByVal menu As Integer)
    Public Event focus_peche(ByVal menu As Integer)

    'FUNCIONIO GENERAL DEL CONTROL'
    'private Me.identificador' del elemento de masa al que pertenece'
    Private _identificador As Integer
    Private _label_izda As Boolean = False
    'constructor del control con el id del posible componente'
    Public Sub New(ByVal id As Integer)
        'inicializacion del elemento de masa al que pertenece'
        Me._identificador = id
        ' Llamada necesaria al diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
    Public Property label_izda() As Boolean
        Get
            Return Me._label_izda
        End Get
        Set(ByVal Value As Boolean)
            Me._label_izda = Value
            ' The left layout uses a 218-pixel row with a left-aligned caption; the centered
            ' layout uses a 442-pixel row.
            If (Me._label_izda) Then
                Me.Label1.TextAlign = ContentAlignment.MiddleLeft
                Me.Width = 218
            Else
                Me.Label1.TextAlign = ContentAlignment.MiddleCenter
                Me.Width = 442
            End If
        End Set
    End Property
    Private _snombre As String = ""
    Public Property sNombre() As String
        Get
            Return _snombre
        End Get
        Set(ByVal Value As String)
            _snombre = Value
            ' Writing the text box fires TextChanged when the text differs, so setting sNombre in
            ' code also raises CambioNomepeche with the new name.
            Me.TextBox1.Text = _snombre
        End Set
    End Property
    Private _stipo As String = ""
    Public Property sTipo() As String
        Get
            Return _stipo
        End Get
        Set(ByVal Value As String)
            _stipo = Value
            Me.Control_combo_flat1.Text = _stipo
        End Set
    End Property
    ''' <summary>
    ''' Shared by the label, text box and combo, so focusing any part of the row raises focus_peche
    ''' with this row's id.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus, Label1.GotFocus, Control_combo_flat1.GotFocus
        RaiseEvent focus_peche(Me._identificador)
        If (sender.name = "TextBox1") Then
        End If
    End Sub
    ''' <summary>
    ''' A single type is shown as fixed caption text with the combo hidden. Two or more types, or an
    ''' empty array, refill and show the combo. Nothing leaves the row as it was.
    ''' </summary>
    Public Sub cargaCombo(ByVal tipos_peche() As String)
        If (Not tipos_peche Is Nothing) Then
            If tipos_peche.Length = 1 Then
                Me.Label1.Text = tipos_peche(0)
                Me.Control_combo_flat1.Visible = False
            Else
                Me.Control_combo_flat1.Items.Clear()
                Me.Control_combo_flat1.Visible = True
                Dim g As Graphics = Me.Control_combo_flat1.CreateGraphics()
                ' The drop-down starts as wide as the combo minus 24 pixels and only grows to fit
                ' the widest measured item. For example, with a 200-pixel combo the floor is 176,
                ' and an item measuring 190.4 sets DropDownWidth to 190 after conversion to
                ' Integer.
                Dim maxAncho As Integer = Me.Control_combo_flat1.Width - 24
                Dim i As Integer
                For i = 0 To tipos_peche.Length - 1
                    Me.Control_combo_flat1.Items.Add(tipos_peche(i))
                    If (maxAncho < g.MeasureString(tipos_peche(i), Me.Control_combo_flat1.Font).Width) Then
                        Dim temp As SizeF = g.MeasureString(tipos_peche(i), Me.Control_combo_flat1.Font)
                        maxAncho = temp.Width
                        Me.Control_combo_flat1.DropDownWidth = maxAncho
                    End If
                Next
                g.Dispose()
            End If
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Keeps the tooltip showing the full name, which helps when the name is wider than the
        ' box.
        ToolTip.SetToolTip(TextBox1, TextBox1.Text)
        RaiseEvent CambioNomepeche(Me.TextBox1.Text, Me._identificador)

    End Sub
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        ' Collapses the selection to the start so the row does not stay highlighted after focus
        ' leaves, then tells the owner.
        Me.TextBox1.SelectionStart = 0
        Me.TextBox1.SelectionLength = 0
        RaiseEvent perde_focus(Me._identificador)
    End Sub
    Private Sub Control_combo_flat1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_combo_flat1.SelectedIndexChanged
        ' Skips empty text so that a selection leaving the combo blank raises no CambioTipo. The
        ' event passes the type text first, then the row id.
        If sender.text <> "" Then
            RaiseEvent CambioTipo(sender.Text, Me._identificador)
        End If
    End Sub
    Private Sub TextBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseEnter
        If Me.TextBox1.Text <> "" Then
            ToolTip.SetToolTip(TextBox1, TextBox1.Text)
        End If
    End Sub
End Class
