Public Class EstudioPrevioTests

    <Fact>
    Public Sub As_advertencias_do_estudo_previo_amosan_os_seus_textos()
        Using principal As New Programa
            principal.Novo_proxecto("Obra das advertencias")
            Dim f As Form = principal.Abrir("lb_estudio_previo", "LinkLabel3")
            Assert.IsType(Of Estudio_Previo.Form_Estudio_Previo_advertencias)(f)
            ' The working folder's advertencias\memoria_esp.rtf and plano_esp.rtf, in the work's language.
            For Each caixa_arquivo As String() In {New String() {"tbRTF_memoria", "memoria_esp.rtf"}, New String() {"tbRTF_planos", "plano_esp.rtf"}}
                Using arquivo As New RichTextBox With {.Rtf = IO.File.ReadAllText(IO.Path.Combine("advertencias", caixa_arquivo(1)))}
                    Assert.Equal(arquivo.Text, Programa.Control(f, caixa_arquivo(0)).Text)
                End Using
            Next
        End Using
    End Sub
End Class
