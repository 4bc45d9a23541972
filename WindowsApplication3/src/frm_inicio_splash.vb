Option Strict Off
Option Explicit On

''' <summary>
''' Callers poll activo to know when the splash may be closed.
''' </summary>
Public Class frm_inicio_splash

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        Timer1.Interval = 15000
        If Timer1.Enabled = False Then Timer1.Enabled = True

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Public Event lanza_evento()

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.activo = False
        ' Impide que vuelva a ejecutarse el evento
        Me.Timer1.Stop()
    End Sub

    ' Indicador de que el splash está activo
    Public activo As Boolean = True

    ''' <summary>
    ''' Disposes on close, so a closed instance cannot be shown again.
    ''' </summary>
    Private Sub frm_inicio_splash_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub

    Private Sub frm_inicio_splash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Overrides the constructor's 15000, so activo turns False five seconds after Load.
        Me.Timer1.Interval = 5000
        Me.Timer1.Enabled = True
        Me.Timer1.Start()
    End Sub

    Public Sub cierra()
        Me.Close()
    End Sub

    ' Método para cambiar el texto del estado 
    Private _StatusInfo As String = ""
    ''' <summary>
    ''' Setting this updates the label at once.
    ''' </summary>
    Public Property StatusInfo() As String
        Get
            Return _StatusInfo
        End Get
        Set(ByVal Value As String)
            _StatusInfo = Value
            ' Es necesario cambiar el texto del status de forma externa porque el cambiar el texto de un Label
            ' es una acción relativamente larga, por tal, forzaremos el cambio del texto desde el código
            ' y no solo de la llamada al set de la propiedad
            ChangeStatusText()
        End Set
    End Property
    Public Sub ChangeStatusText()
        ' Errors setting the label are swallowed so status updates never throw.
        Try
            Me.lb_accion.Text = _StatusInfo
        Catch ex As Exception
        End Try
    End Sub
End Class
