''' <summary>
''' Displays a message in a label placed inside two panels. Properties read and write the label's
''' text, font, alignment and size directly. Setting Alto or Ancho resizes the control, its inner
''' panels and the label by the same difference, so their margins stay fixed.
''' </summary>
Public Class control_panel_informativo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region "propiedades personalizadas"
    Public Property mensaxe() As String
        Get
            Return Lbl_mensaxe.Text
        End Get
        Set(ByVal Value As String)
            Lbl_mensaxe.Text = Value
        End Set
    End Property
    Public Property Alto() As Integer
        Get
            Return Me.Height
        End Get
        Set(ByVal v As Integer)
            Modificar_altura_do_control(v)
        End Set
    End Property
    Public Property Ancho() As Integer
        Get
            Return Me.Width
        End Get
        Set(ByVal v As Integer)
            Modificar_anchura_do_control(v)
        End Set
    End Property
    Public Property fuente() As Font
        Get
            Return Lbl_mensaxe.Font
        End Get
        Set(ByVal v As Font)
            Lbl_mensaxe.Font = v
        End Set
    End Property
    Public ReadOnly Property Tamano_Lbl_mensaxe() As Drawing.Size
        Get
            Return Lbl_mensaxe.Size
        End Get
    End Property
    Public ReadOnly Property Label_mensaxe() As System.Windows.Forms.Label
        Get
            Return Lbl_mensaxe
        End Get
    End Property
    Public Property Alineado_mensaxe() As System.Drawing.ContentAlignment
        Get
            Return Lbl_mensaxe.TextAlign
        End Get
        Set(ByVal Value As System.Drawing.ContentAlignment)
            Lbl_mensaxe.TextAlign = Value
        End Set
    End Property
#End Region
#Region "Subrutinas e funcions"
    ''' <summary>
    ''' Applies the difference between the requested and current height to the control, both panels
    ''' and the label alike, keeping their gaps unchanged. For example, going from 100 to 130 gives
    ''' diferencial 30, so each part grows by 30, while going from 100 to 80 shrinks each by 20.
    ''' </summary>
    Private Sub Modificar_altura_do_control(ByVal a As Integer)
        ' Zero or negative heights are ignored, leaving the layout as it was.
        If a > 0 Then
            Dim aux_alto As Integer = Me.Height
            Dim diferencial As Object = a - aux_alto
            Me.Height = Me.Height + diferencial
            With Me.Panel1
                .Height = .Height + diferencial
            End With
            With Me.Panel2
                .Height = .Height + diferencial
            End With
            With Me.Lbl_mensaxe
                .Height = .Height + diferencial
            End With
        End If
    End Sub
    ''' <summary>
    ''' Same scheme as the height routine, applied to the width of the control, both panels and the
    ''' label.
    ''' </summary>
    Private Sub Modificar_anchura_do_control(ByVal a As Integer)
        If a > 0 Then
            Dim aux_ancho As Integer = Me.Width
            Dim diferencial As Object = a - aux_ancho
            Me.Width = Me.Width + diferencial
            With Me.Panel1
                .Width = .Width + diferencial
            End With
            With Me.Panel2
                .Width = .Width + diferencial
            End With
            With Me.Lbl_mensaxe
                .Width = .Width + diferencial
            End With
        End If
    End Sub
#End Region

End Class
