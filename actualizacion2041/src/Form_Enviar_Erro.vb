Option Strict On
Option Explicit On 

Partial Public Class Form_Enviar_Erro
    Private socket As New SocketMail

    ''' <summary>
    ''' The message and both buttons are fixed by InitializeComponent.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

    Private Sub btn_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Enviar.Click

    End Sub

End Class
