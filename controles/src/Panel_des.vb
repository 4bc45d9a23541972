''' <summary>
''' Panel that unfolds in steps when shown, and collapses at once together with its registered child
''' panels. mostrar_des starts Timer1, and each tick widens the panel by 50 pixels while holding its
''' height at 8, until Ancho_fijo is reached. The height then grows by 70 until Alto_fijo, and the
''' timer stops once both are capped. ocultar_des stops the timer, sets the size to 0 x 0 and calls
''' itself on every non-null child added through add_PanelFillo.
''' </summary>
Public Class Panel_des

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Requerido para admitir el diseñador de Windows Forms
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

    Private _altura As Integer = 100
    Private _anchura As Integer = 100
    Private _TenAutoscrool As Boolean = False
    ''' <summary>
    ''' Children collapsed along with this panel; the array starts empty and grows one slot per add.
    ''' </summary>
    Public Panel_hijo() As Panel_des = New Panel_des() {}
    Public sTabla As String = ""

    <System.ComponentModel.CategoryAttribute("Appearance"), System.ComponentModel.DefaultValueAttribute(GetType(Integer), "100"), System.ComponentModel.DescriptionAttribute("Altura do panel totalmente despregado.")> _
    Public Property Alto_fijo() As Integer
        Get
            Return _altura
        End Get
        Set(ByVal Value As Integer)
            _altura = Value
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.CategoryAttribute("Appearance"), System.ComponentModel.DefaultValueAttribute(GetType(Integer), "100"), System.ComponentModel.DescriptionAttribute("Anchura do panel totalmente despregado.")> _
    Public Property Ancho_fijo() As Integer
        Get
            Return _anchura
        End Get
        Set(ByVal Value As Integer)
            _anchura = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' A panel whose Name matches one already stored is not added again.
    ''' </summary>
    Sub add_PanelFillo(ByVal panel As Panel_des)
        Dim bAdd = False
        For i = 0 To Panel_hijo.Length - 1
            If Panel_hijo(i).Name = panel.Name Then
                bAdd = True
                Exit For
            End If
        Next

        If Not bAdd Then
            ReDim Preserve Panel_hijo(Panel_hijo.Length)
            Panel_hijo(Panel_hijo.Length - 1) = panel

        End If

    End Sub

    Sub mostrar_des()
        Timer1.Enabled = True

    End Sub

    Sub ocultar_des()

        Timer1.Enabled = False
        Me.Width = 0
        Me.Height = 0

        For i As Integer = 0 To Panel_hijo.Length - 1
            If Panel_hijo(i) IsNot Nothing Then
                Panel_hijo(i).ocultar_des()
            End If
        Next

    End Sub

    ''' <summary>
    ''' From 0 x 0 with both limits at 100: tick 1 gives 50 x 8, tick 2 gives 100 x 8, tick 3 caps
    ''' the width and sets the height to 78, and tick 4 caps the height at 100 and stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim bAlto As Boolean = False
        Dim bAncho As Boolean = False

        Dim a_alto As Integer = Me.Height + 70
        Dim a_ancho As Integer = Me.Width + 50

        If (a_ancho >= 0 And a_ancho <= Ancho_fijo) Then
            Me.Width = a_ancho
            If (Me.Height < 35) Then
                Me.Width = a_ancho
            End If
        Else
            If a_ancho < 0 Then
                Me.Width = 0
            Else
                Me.Width = Ancho_fijo
            End If
            bAncho = True
        End If


        ' The height grows only in ticks where the width is already capped; until then it is held
        ' at 8.
        If (a_alto >= 0 And a_alto <= Alto_fijo) Then
            If (bAncho) Then
                Me.Height = a_alto
            Else
                Me.Height = 8
            End If

        Else
            If a_alto < 0 Then
                Me.Height = 0
            Else
                Me.Height = Alto_fijo
            End If
            bAlto = True
        End If

        If (bAlto And bAncho) Then
            Timer1.Enabled = False
        End If

        Me.Invalidate()

    End Sub

End Class
