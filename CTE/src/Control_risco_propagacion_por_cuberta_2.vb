''' <summary>
''' Spread through the roof (DB-SI 2, 2): the meeting of roof and facade. The user picks the
''' height of the facade strip above the roof; each option stands for its distance d (option 0:
''' 0 m and 2.50 m ... option 8: 5.00 m and 0 m). Opcion_Seleccionada is -1 while none is picked.
''' </summary>
Public Class Control_risco_propagacion_por_cuberta_2
    Inherits System.Windows.Forms.UserControl

    Public Event Evento_o_rato_esta_enriba(ByVal c As Control_risco_propagacion_por_cuberta_2)
    Public Event Evento_o_rato_sae(ByVal c As Control_risco_propagacion_por_cuberta_2)
    Public Event Cambiou_situacion(ByVal c As Control_risco_propagacion_por_cuberta_2)

    ''' <summary>
    ''' Alturas(i) and Distancias(i) together form option i; option 3, for example, reads "h = 2.00
    ''' m    d = 1.50 m".
    ''' </summary>
    Private Shared ReadOnly Alturas() As String = {"0", "1.00", "1.50", "2.00", "2.50", "3.00", "3.50", "4.00", "5.00"}
    Private Shared ReadOnly Distancias() As String = {"2.50", "2.00", "1.75", "1.50", "1.25", "1.00", "0.75", "0.50", "0"}

    Friend WithEvents Pct_imaxe As New PictureBox
    Friend Lbl_Titulo As New Label
    ''' <summary>
    ''' Nine labels, indexes 0 to 8, one for each pair in Alturas and Distancias.
    ''' </summary>
    Private Opcions(8) As Label
    Friend WithEvents Ckb_cumpre_requisitos As New CheckBox
    Private _imaxe_do_rato As Image
    ''' <summary>
    ''' -1 means no option is picked, so no label is highlighted at the start.
    ''' </summary>
    Private _opcion_seleccionada As Integer = -1
    Private _color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _color_no_seleccionado As Color = Color.White

    Public Sub New()
        Pct_imaxe.Name = "Pct_imaxe"
        Lbl_Titulo.Name = "Lbl_Titulo"
        Ckb_cumpre_requisitos.Name = "Ckb_cumpre_requisitos"
        Me.Size = New Size(408, 296)
        Pct_imaxe.SetBounds(2, 24, 160, 240)
        Pct_imaxe.SizeMode = PictureBoxSizeMode.Zoom
        Lbl_Titulo.SetBounds(2, 2, 400, 20)
        Me.Controls.Add(Pct_imaxe)
        Me.Controls.Add(Lbl_Titulo)
        For i As Integer = 0 To 8
            Opcions(i) = New Label
            ' Labels step down 26 px from y 24, so option 8 sits at y 232 and ends at 256, above
            ' the check box at 268.
            Opcions(i).SetBounds(170, 24 + i * 26, 234, 24)
            Opcions(i).BorderStyle = BorderStyle.FixedSingle
            Opcions(i).Text = "h = " & Alturas(i) & " m    d = " & Distancias(i) & " m"
            ' The index kept in Tag is how Opcion_Click tells which label was clicked.
            Opcions(i).Tag = i
            AddHandler Opcions(i).Click, AddressOf Opcion_Click
            Me.Controls.Add(Opcions(i))
        Next
        Ckb_cumpre_requisitos.SetBounds(2, 268, 400, 24)
        Ckb_cumpre_requisitos.Text = "Cumple los requisitos"
        ' Starts checked; the owner can overwrite it through Cumpre_requisitos.
        Ckb_cumpre_requisitos.Checked = True
        Me.Controls.Add(Ckb_cumpre_requisitos)
    End Sub

    Private Sub Opcion_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' A click goes through the same setter as code does, so the highlighting and
        ' Cambiou_situacion follow from it.
        Opcion_Seleccionada = CInt(CType(sender, Label).Tag)
    End Sub

    Public Property Opcion_Seleccionada() As Integer
        Get
            Return _opcion_seleccionada
        End Get
        Set(ByVal value As Integer)
            ' Any value outside -1..8 becomes -1; setting 9, for example, clears every highlight
            ' and stores -1.
            If value < -1 Or value > 8 Then value = -1
            _opcion_seleccionada = value
            For i As Integer = 0 To 8
                If i = value Then
                    Opcions(i).BackColor = _color_seleccionado
                    Opcions(i).ForeColor = Color.White
                Else
                    Opcions(i).BackColor = _color_no_seleccionado
                    Opcions(i).ForeColor = Color.Black
                End If
            Next
            ' Raised on every assignment, even when the same option is clicked again.
            RaiseEvent Cambiou_situacion(Me)
        End Set
    End Property

    Public Property Cumpre_requisitos() As Boolean
        Get
            Return Ckb_cumpre_requisitos.Checked
        End Get
        Set(ByVal value As Boolean)
            Ckb_cumpre_requisitos.Checked = value
        End Set
    End Property

    Public Property Titulo_grafico() As String
        Get
            Return Lbl_Titulo.Text
        End Get
        Set(ByVal value As String)
            Lbl_Titulo.Text = value
        End Set
    End Property

    Public Property Imaxe() As Image
        Get
            Return Pct_imaxe.Image
        End Get
        Set(ByVal value As Image)
            Pct_imaxe.Image = value
        End Set
    End Property

    Public Property Imaxe_do_rato() As Image
        Get
            Return _imaxe_do_rato
        End Get
        Set(ByVal value As Image)
            ' Only stored and returned; the figure box keeps showing Imaxe.
            _imaxe_do_rato = value
        End Set
    End Property

    Public Property Color_seleccionado() As Color
        Get
            Return _color_seleccionado
        End Get
        Set(ByVal value As Color)
            ' A new colour shows only on the next assignment to Opcion_Seleccionada, because that
            ' is where the labels are painted.
            _color_seleccionado = value
        End Set
    End Property

    Public Property Color_no_seleccionado() As Color
        Get
            Return _color_no_seleccionado
        End Get
        Set(ByVal value As Color)
            _color_no_seleccionado = value
        End Set
    End Property

    Private Sub Pct_imaxe_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Pct_imaxe.MouseEnter
        ' Raised when the pointer enters the figure and, below, when it leaves; what is shown then
        ' is up to the handler.
        RaiseEvent Evento_o_rato_esta_enriba(Me)
    End Sub

    Private Sub Pct_imaxe_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Pct_imaxe.MouseLeave
        RaiseEvent Evento_o_rato_sae(Me)
    End Sub
End Class
