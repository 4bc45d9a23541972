Imports System.Threading

Public Class frm_inicio_cat

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier constructor de inicialización después de la llamada a InitializeComponent()
        If Timer1.Enabled = False Then
            Timer1.Enabled = True
        End If
    End Sub

    Public Sub New(ByVal segundos As Integer, ByRef t As Thread)
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        ' Seconds become milliseconds, so 3 gives 3000; values below 1 make the Timer throw.
        Timer1.Interval = segundos * 1000
        Me._intervalo = segundos * 1000
        Me._subProceso = t
        'Agregue cualquier constructor de inicialización después de la llamada a InitializeComponent()
        If Timer1.Enabled = False Then
            Timer1.Enabled = True
        End If

    End Sub

    Private Sub frm_inicio_cat_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed

    End Sub

    Private _subProceso As Thread
    Private _intervalo As Integer = 5000
    Public contador As Integer = 0

    Private Sub Timer1_Tick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopped first so no further tick fires; Close ends the caller's ShowDialog.
        Me.Timer1.Stop()
        Me.Close()
    End Sub


    Private Sub frm_inicio_cat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs after either constructor; 5000 ms unless a duration was given there.
        Me.Timer1.Interval = Me._intervalo
        Me.Timer1.Enabled = True
        Me.Timer1.Start()

    End Sub
End Class
