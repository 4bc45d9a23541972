''' <summary>
''' Loads resources embedded in the running assembly. Get_Stream_Recurso_Incrustado finds a manifest
''' resource by the end of its name and opens it, and Cargar_Imaxe_Dun_Recurso_Incrustado decodes
''' that stream as an image. Both return Nothing on failure instead of throwing.
''' </summary>
Public Class Funciones_Instalaciones

    Public Shared Function Cargar_Imaxe_Dun_Recurso_Incrustado(ByVal nome_imaxe As String) As System.Drawing.Image
        Dim imaxe As System.Drawing.Image
        Try
            ' Any exception while decoding, including one caused by a Nothing stream, leaves the
            ' result Nothing.
            imaxe = System.Drawing.Image.FromStream(Get_Stream_Recurso_Incrustado(nome_imaxe))
        Catch ex As Exception
            imaxe = Nothing
        End Try
        Return imaxe
    End Function

    Public Shared Function Get_Stream_Recurso_Incrustado(ByVal nome_recurso As String) As System.IO.Stream
        Dim nome_completo As String
        Dim fluxo As System.IO.Stream
        Dim ensamblado As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim recursos() As String = ensamblado.GetManifestResourceNames()
        nome_completo = ""
        Dim i As Integer
        If Not recursos Is Nothing Then
            ' The first name that ends with the given text wins, so "logo.png" matches
            ' "App.logo.png", and the order of GetManifestResourceNames decides between several
            ' matches.
            For i = 0 To recursos.Length - 1
                If recursos(i).EndsWith(nome_recurso) Then
                    nome_completo = recursos(i)
                    Exit For
                End If
            Next
        End If
        Try
            fluxo = ensamblado.GetManifestResourceStream(nome_completo)
        Catch ex As Exception
            fluxo = Nothing
        End Try
        Return fluxo
    End Function

End Class
