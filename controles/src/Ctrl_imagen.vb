' Wraps a picture box and a title label in a user control whose public properties pass straight
' through to the inner border panel, label, picture box and tooltip. Clicks on either the image or
' the title raise the same event, which carries the control itself so one handler can tell which
' instance was clicked.
Imports System.ComponentModel.Design

Public Class Ctrl_imagen
    Inherits System.Windows.Forms.UserControl

    Public Event Evento_click_sobre_la_imagen(ByVal c As Ctrl_imagen)

#Region "Propiedades_publicas"
    Public Property BordeEstilo() As System.Windows.Forms.BorderStyle
        Get
            Return Me.Pnl.BorderStyle
        End Get
        Set(ByVal estilo As System.Windows.Forms.BorderStyle)
            Me.Pnl.BorderStyle = estilo
        End Set
    End Property
    Public Property Titulo() As String
        Get
            Return Me.Lbl_titulo.Text
        End Get
        Set(ByVal value As String)
            ' An empty or Nothing title hides the label and any other text shows it; the text is
            ' assigned in both cases.
            If value = "" Or value Is Nothing Then
                Me.Lbl_titulo.Visible = False
            Else
                Me.Lbl_titulo.Visible = True
            End If
            Me.Lbl_titulo.Text = value
        End Set
    End Property
    Public Property Imagen() As Image
        Get
            Return Me.Pctbox.Image
        End Get
        Set(ByVal img As Image)
            Me.Pctbox.Image = img
        End Set
    End Property

    Public Property Modo_de_visualizacion_de_la_imagen() As PictureBoxSizeMode
        Get
            Return Me.Pctbox.SizeMode
        End Get
        Set(ByVal modo As PictureBoxSizeMode)
            Me.Pctbox.SizeMode = modo
        End Set
    End Property

    ''' <summary>
    ''' Starts empty, so the getter returns an empty string until a message is set.
    ''' </summary>
    Private _mensaje_tooltip As String = ""
    Public Property ToolTip_mensaje() As String
        Get
            Return _mensaje_tooltip
        End Get
        Set(ByVal mens As String)
            _mensaje_tooltip = mens
            ' A Nothing message is stored but leaves whatever tooltip the picture box already had
            ' unchanged.
            If _mensaje_tooltip Is Nothing Then
            Else
                TolTip.SetToolTip(Me.Pctbox, _mensaje_tooltip)
            End If
        End Set
    End Property
#End Region

#Region "Constructor"
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

    End Sub
#End Region

    Private Sub Pctbox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pctbox.Click
        RaiseEvent Evento_click_sobre_la_imagen(Me)
    End Sub

    Private Sub Lbl_titulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_titulo.Click
        RaiseEvent Evento_click_sobre_la_imagen(Me)

    End Sub
End Class
