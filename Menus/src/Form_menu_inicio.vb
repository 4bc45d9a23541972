' Handles clicks on the menu's link labels. The clicked label gets a single border and the
' previously clicked one loses it. The label's name is mapped to an option word, stored in opcion,
' and sent out through lanza_evento.
Option Explicit On
Imports formulario_resx
Imports Tipos_datos
Imports Acceso_datos
Partial Public Class Form_menu_inicio

    Public Sub New()

        'El Diseñador de Windows Forms requiere esta llamada.
        Try
            InitializeComponent()

            'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        Catch ex As Exception
            ' Initialization errors are shown as a message rather than thrown, so construction
            ' still completes.
            mostrar_mensaje(ex.Message & " --> " & ex.Source, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Event lanza_evento(ByVal a As String)
    Public opcion As String
    ''' <summary>
    ''' Holds the last clicked label; it is Nothing before the first click, so there is no border to
    ''' clear yet.
    ''' </summary>
    Dim lklabel_actual As System.Windows.Forms.LinkLabel
    Private Sub nuevo(ByVal sender As Object, ByVal e As System.EventArgs)
        If lklabel_actual Is Nothing Then
            lklabel_actual = CType(sender, System.Windows.Forms.LinkLabel)
            lklabel_actual.BorderStyle = BorderStyle.FixedSingle
        Else
            lklabel_actual.BorderStyle = BorderStyle.None
            lklabel_actual = CType(sender, System.Windows.Forms.LinkLabel)
            lklabel_actual.BorderStyle = BorderStyle.FixedSingle
        End If
        ' A label name not listed below leaves opcion empty, and the event is still raised with
        ' "".
        opcion = ""
        Select Case sender.name
            Case "Linklb_nuevo"
                opcion = "nuevo"
            Case "LinkLb_abrir"
                opcion = "cargar"
            Case "LinkLb_quitar"
                opcion = "quitar"
            Case "LinkLb_copiar"
                opcion = "copiar"
            Case "LinkLb_eliminar"
                opcion = "eliminar"
        End Select
        RaiseEvent lanza_evento(opcion)
    End Sub
    ''' <summary>
    ''' Four labels share this handler; eliminar has its own, and both call nuevo.
    ''' </summary>
    Private Sub Linklb_nuevo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linklb_nuevo.LinkClicked, LinkLb_abrir.LinkClicked, LinkLb_quitar.LinkClicked, LinkLb_copiar.LinkClicked
        nuevo(sender, e)
    End Sub
    Private Sub LinkLb_eliminar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_eliminar.LinkClicked
        nuevo(sender, e)
    End Sub
End Class
