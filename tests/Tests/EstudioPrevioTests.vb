Public Class EstudioPrevioTests

    <Fact>
    Public Sub As_advertencias_do_estudo_previo_amosan_os_seus_textos()
        Using principal As New Programa
            principal.Novo_proxecto("Obra das advertencias")
            Dim f As Form = principal.Abrir("lb_estudio_previo", "LinkLabel3")
            Assert.IsType(Of Estudio_Previo.Form_Estudio_Previo_advertencias)(f)
            ' The working folder's advertencias\memoria_esp.rtf and plano_esp.rtf, in the work's language.
            Assert.Equal("MEMORIA", Programa.Control(f, "tbRTF_memoria").Text.Trim())
            Assert.Equal("PLANOS", Programa.Control(f, "tbRTF_planos").Text.Trim())
        End Using
    End Sub
End Class
