' Modal choice dialog with two options. LinkLabel_PecheConocido and PictureBox1 store option 1,
' and LinkLabel_CalculoPeche and PictureBox2 store option 2. Each of these clicks also sets
' DialogResult to OK, which ends a ShowDialog call. After the dialog returns, the caller reads the
' choice through OpcionPeche.
Imports Acceso_datos.Acceso_datos
Imports funciones.funciones

Partial Public Class form_cerr_conocido
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Stays 0, or keeps whatever a caller assigned through OpcionPeche, when the form closes
    ''' without any of the four clicks.
    ''' </summary>
    Private _opcion As Integer = 0

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    <System.ComponentModel.CategoryAttribute("Appearance"), System.ComponentModel.DescriptionAttribute("Opcion de seleccion de creación do peche"), System.ComponentModel.DefaultValueAttribute(GetType(Integer), "0")> Public Property OpcionPeche() As Integer
        Get
            Return _opcion
        End Get
        Set(ByVal Value As Integer)
            _opcion = Value
        End Set
    End Property

    Private Sub LinkLabel_PecheConocido_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_PecheConocido.LinkClicked
        _opcion = 1
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub LinkLabel_CalculoPeche_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_CalculoPeche.LinkClicked
        _opcion = 2
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Each picture repeats the result of the link beside it, so either control can make the same
    ''' choice.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        _opcion = 1
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        _opcion = 2
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub form_cerr_conocido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
