''' <summary>
''' Sender of the error report that Form_Enviar_Erro holds. Nothing opens that form and its Enviar
''' button does nothing, so the form only creates this class.
''' </summary>
Public Class SocketMail

End Class
