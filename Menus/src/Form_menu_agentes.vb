' Shows a menu of link labels in which the last one clicked stays highlighted as the current
' choice. Each click handler hands its label and a fixed option name to evento. evento restores
' the look of the previously highlighted label, highlights the new one, stores the option in
' opcion and raises lanza_evento with it. Calling evento with any other kind of control clears the
' highlight but still raises the event.
Option Explicit On 
Option Strict On

Public Class Form_menu_agentes
    Inherits formulario_resx.form_resx

    Public Shadows Event lanza_evento(ByVal a As String)

    ''' <summary>
    ''' The one highlighted label, or Nothing when no link is marked; evento restores its look
    ''' before replacing it.
    ''' </summary>
    Private lklabel_actual As LinkLabel
    Public opcion As String

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Añada cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub nuevo(ByVal sender As Object, ByVal e As System.EventArgs)
        'mandamos el foco de nuevo al formulario
        Me.Parent.Focus()
    End Sub

#Region "Manejadores_cada_control"

    Public Sub evento(ByVal oControl As System.Windows.Forms.Control, ByVal stext_opcion As String)
        opcion = stext_opcion

        ' Compares the runtime type's full name, so only an exact LinkLabel is highlighted; a
        ' class derived from LinkLabel falls into Case Else.
        Select Case oControl.GetType.ToString
            Case "System.Windows.Forms.LinkLabel"
                If lklabel_actual Is Nothing Then
                    'Marcamos el control pulsado
                    lklabel_actual = CType(oControl, LinkLabel)
                    lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                    lklabel_actual.BringToFront()
                    lklabel_actual.BackColor = Color.White
                    lklabel_actual.LinkColor = Color.Black
                Else
                    'Desmarcamos el anterior
                    lklabel_actual.BorderStyle = BorderStyle.None
                    lklabel_actual.BackColor = Color.Transparent
                    lklabel_actual.LinkColor = Color.White
                    lklabel_actual = CType(oControl, LinkLabel)
                    lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                    lklabel_actual.BringToFront()
                    lklabel_actual.BackColor = Color.White
                    lklabel_actual.LinkColor = Color.Black
                End If
                RaiseEvent lanza_evento(opcion)
            Case Else
                'Desmarcamos el anterior
                If Not lklabel_actual Is Nothing Then
                    lklabel_actual.BorderStyle = BorderStyle.None
                    lklabel_actual.BackColor = Color.Transparent
                    lklabel_actual.LinkColor = Color.White
                End If
                ' Cleared so the next LinkLabel click takes the first branch, with nothing to
                ' restore.
                lklabel_actual = Nothing
                RaiseEvent lanza_evento(opcion)
        End Select

    End Sub

#Region "Manejadores_menús_desplegables"


    Private Sub Lkl_Agentes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Agentes.LinkClicked
        evento(CType(sender, Control), "LOE_agentes_unico")
    End Sub


    Private Sub Lkl_definicion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_definicion.LinkClicked
        evento(CType(sender, Control), "definicion")
    End Sub

#End Region

#End Region

End Class
