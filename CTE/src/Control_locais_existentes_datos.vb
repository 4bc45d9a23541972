' A list-row user control that shows an element name beside a checkbox and keeps the checked and
' highlighted states in step. Ticking Ckb_01, by the user or through Chequeado, runs
' Ckb_01_CheckedChanged, which sets Seleccionado to repaint the row and then raises
' Evento_chequeado with the row itself. Posicion, ID and Tipo_elemento are only stored here for
' the owner to read back.
Partial Public Class Control_locais_existentes_datos
    Inherits System.Windows.Forms.UserControl

#Region "Propiedades"
    ''' <summary>
    ''' Only the Seleccionado setter applies these colours, so changing either one does not repaint
    ''' a row that is already in that state.
    ''' </summary>
    Private _Color_seleccionado As System.Drawing.Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As System.Drawing.Color = Color.White
    Private _Seleccionado As Boolean = False
    Private _posicion As Integer = 0
    Private _ID As Integer = 0

    Public Property Nome_elemento() As String
        Get
            Return Txt_Nome_elemento.Text
        End Get
        Set(ByVal Value As String)
            Txt_Nome_elemento.Text = Value
        End Set
    End Property

    Public Property Chequeado() As Boolean
        Get
            Return Ckb_01.Checked
        End Get
        Set(ByVal Value As Boolean)
            Ckb_01.Checked = Value
            ' Raised even when the assigned value equals the current one, in which case
            ' CheckedChanged does not fire.
            RaiseEvent Evento_chequeado(Me)
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal Value As Boolean)
            ' The row repaints only on a change to selected. For example, with _Seleccionado
            ' already True and Color_Seleccionado changed, setting True again keeps the old colour
            ' until the row is first deselected.
            If Value And Not _Seleccionado Then
                Me.BackColor = _Color_seleccionado
            ElseIf Not Value Then
                Me.BackColor = _Color_no_seleccionado
            End If
            _Seleccionado = Value
            ' The checkbox background follows the row colour.
            Ckb_01.BackColor = Me.BackColor
        End Set
    End Property

    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set
    End Property

    Public Property Color_Seleccionado() As System.Drawing.Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal Value As System.Drawing.Color)
            _Color_seleccionado = Value
        End Set
    End Property

    Public Property Color_No_Seleccionado() As System.Drawing.Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal Value As System.Drawing.Color)
            _Color_no_seleccionado = Value
        End Set
    End Property

    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal Value As Integer)
            _ID = Value
        End Set
    End Property

    ''' <summary>
    ''' 0 = recinto, 1 = local (Form_mostrar_recintos_locais lists both kinds).
    ''' </summary>
    Public Property Tipo_elemento() As Integer

#End Region

#Region "Eventos"
    ''' <summary>
    ''' The argument is the row itself, so one handler can serve many rows.
    ''' </summary>
    Public Event Evento_chequeado(ByVal c As CTE.Control_locais_existentes_datos)
#End Region

#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

#End Region

    Private Sub Ckb_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_01.CheckedChanged
        ' A checked row is always shown as selected, and an unchecked row as unselected.
        Seleccionado = Ckb_01.Checked
        RaiseEvent Evento_chequeado(Me)
    End Sub

End Class
