''' <summary>
''' One row of Control_listado_sectores: the sector's name, read-only. Focus on the row raises
''' sector_got_focus so the list selects it.
''' </summary>
Public Class Control_datos_sector_listado
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised from txt_Nome_GotFocus with this row as the argument. This lets the owner tell which
    ''' row took focus.
    ''' </summary>
    Public Event sector_got_focus(ByVal sender As Control_datos_sector_listado)

    Friend WithEvents txt_Nome As New TextBox
    Private _posicion As Integer
    Private _seleccionado As Boolean = False
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White

    Public Sub New()
        txt_Nome.Name = "txt_Nome"
        Me.Size = New Size(300, 22)
        txt_Nome.BorderStyle = BorderStyle.FixedSingle
        txt_Nome.SetBounds(0, 0, 300, 22)
        Me.Controls.Add(txt_Nome)
        Me.BackColor = _Color_no_seleccionado
    End Sub

    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            _posicion = value
        End Set
    End Property

    ''' <summary>
    ''' The setter applies the colours on every set, even when the value is unchanged. It colours
    ''' the text box rather than the control and raises no event.
    ''' </summary>
    Public Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal value As Boolean)
            _seleccionado = value
            If value Then
                txt_Nome.BackColor = _Color_seleccionado
                txt_Nome.ForeColor = Color.White
            Else
                txt_Nome.BackColor = _Color_no_seleccionado
                txt_Nome.ForeColor = Color.Black
            End If
        End Set
    End Property

    ''' <summary>
    ''' Focus is the only trigger for selection here. Seleccionado itself must be set by the owner.
    ''' </summary>
    Private Sub txt_Nome_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt_Nome.GotFocus
        RaiseEvent sector_got_focus(Me)
    End Sub
End Class
