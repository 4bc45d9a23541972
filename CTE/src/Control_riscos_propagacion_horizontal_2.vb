''' <summary>
''' One situation of horizontal spread between facades (DB-SI 2): the figure, its angle and the
''' minimum distance, with the answers "the situation exists" and "it meets the requirement".
''' Pointing at the figure raises Evento_o_rato_esta_enriba so the form shows the larger image.
''' </summary>
Public Class Control_riscos_propagacion_horizontal_2
    Inherits System.Windows.Forms.UserControl

    Public Event Evento_o_rato_esta_enriba(ByVal c As Control_riscos_propagacion_horizontal_2)
    Public Event Evento_o_rato_sae(ByVal c As Control_riscos_propagacion_horizontal_2)

    Friend WithEvents Pct_imaxe As New PictureBox
    Friend Lbl_Titulo As New Label
    Friend lbl_angulo As New Label
    Friend lbl_Distancia_Minima As New Label
    Friend WithEvents Ckb_existe_situacion As New CheckBox
    Friend WithEvents Ckb_cumpre_requisitos As New CheckBox
    ''' <summary>
    ''' Only stored and returned by Imaxe_sobre_o_rato; the figure box keeps showing Imaxe.
    ''' </summary>
    Private _imaxe_sobre_o_rato As Image

    Public Sub New()
        Pct_imaxe.Name = "Pct_imaxe"
        Lbl_Titulo.Name = "Lbl_Titulo"
        lbl_angulo.Name = "lbl_angulo"
        lbl_Distancia_Minima.Name = "lbl_Distancia_Minima"
        Ckb_existe_situacion.Name = "Ckb_existe_situacion"
        Ckb_cumpre_requisitos.Name = "Ckb_cumpre_requisitos"
        Me.Size = New Size(408, 112)
        ' The figure takes a 104 px square on the left, and the texts and check boxes start at x
        ' 110 beside it.
        Pct_imaxe.SetBounds(2, 2, 104, 104)
        Pct_imaxe.SizeMode = PictureBoxSizeMode.Zoom
        Lbl_Titulo.SetBounds(110, 2, 294, 20)
        lbl_angulo.SetBounds(110, 24, 140, 20)
        lbl_Distancia_Minima.SetBounds(254, 24, 150, 20)
        Ckb_existe_situacion.SetBounds(110, 50, 294, 22)
        Ckb_existe_situacion.Text = "Existe la situación"
        Ckb_cumpre_requisitos.SetBounds(110, 76, 294, 22)
        Ckb_cumpre_requisitos.Text = "Cumple los requisitos"
        ' Disabled until the situation is marked as existing; the CheckedChanged handler below
        ' keeps it in step.
        Ckb_cumpre_requisitos.Enabled = False
        ' Tagged, so the form's saved values keep both answers.
        Ckb_existe_situacion.Tag = "1"
        Ckb_cumpre_requisitos.Tag = "1"
        Me.Controls.AddRange(New Control() {Pct_imaxe, Lbl_Titulo, lbl_angulo, lbl_Distancia_Minima, Ckb_existe_situacion, Ckb_cumpre_requisitos})
    End Sub

    Public Property TituloImaxe() As String
        Get
            Return Lbl_Titulo.Text
        End Get
        Set(ByVal value As String)
            Lbl_Titulo.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Angulo and DistanciaMinima are plain texts shown as given, and no number is parsed from
    ''' them.
    ''' </summary>
    Public Property Angulo() As String
        Get
            Return lbl_angulo.Text
        End Get
        Set(ByVal value As String)
            lbl_angulo.Text = value
        End Set
    End Property

    Public Property DistanciaMinima() As String
        Get
            Return lbl_Distancia_Minima.Text
        End Get
        Set(ByVal value As String)
            lbl_Distancia_Minima.Text = value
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

    Public Property Imaxe_sobre_o_rato() As Image
        Get
            Return _imaxe_sobre_o_rato
        End Get
        Set(ByVal value As Image)
            _imaxe_sobre_o_rato = value
        End Set
    End Property

    Public Property ExisteSituacion() As Boolean
        Get
            Return Ckb_existe_situacion.Checked
        End Get
        Set(ByVal value As Boolean)
            ' When the value changes, assigning here fires CheckedChanged, so loading True also
            ' enables the requirement box.
            Ckb_existe_situacion.Checked = value
        End Set
    End Property

    Public Property CumpleRequisistos() As Boolean
        Get
            Return Ckb_cumpre_requisitos.Checked
        End Get
        Set(ByVal value As Boolean)
            ' Writing works while the box is disabled, so a stored True stays checked even where
            ' the situation is unmarked.
            Ckb_cumpre_requisitos.Checked = value
        End Set
    End Property

    ' Whether the requirement is met is only asked where the situation exists.
    Private Sub Ckb_existe_situacion_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Ckb_existe_situacion.CheckedChanged
        ' Unchecking the situation leaves the requirement's tick as it was; only its editing is
        ' blocked.
        Ckb_cumpre_requisitos.Enabled = Ckb_existe_situacion.Checked
    End Sub

    Private Sub Pct_imaxe_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Pct_imaxe.MouseEnter
        ' Both events pass the control itself, so one handler can serve every situation and read
        ' its images.
        RaiseEvent Evento_o_rato_esta_enriba(Me)
    End Sub

    Private Sub Pct_imaxe_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Pct_imaxe.MouseLeave
        RaiseEvent Evento_o_rato_sae(Me)
    End Sub
End Class
