Public Class EstudioPrevioTests

    <Fact>
    Public Sub As_advertencias_len_o_texto_do_idioma_do_formulario()
        Dim antes As String = Environment.CurrentDirectory
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        IO.File.WriteAllText(IO.Path.Combine(dir, "aviso_mem_gal.rtf"), "{\rtf1 Memoria en galego}")
        IO.File.WriteAllText(IO.Path.Combine(dir, "aviso_mem_esp.rtf"), "{\rtf1 Memoria en castelan}")
        IO.File.WriteAllText(IO.Path.Combine(dir, "aviso_plano_gal.rtf"), "{\rtf1 Planos en galego}")
        Try
            Environment.CurrentDirectory = dir
            Using f As New Estudio_Previo.Form_Estudio_Previo_advertencias
                f.add_idioma("galego")
                f.ruta_mem = "aviso_mem"
                f.ruta_plano = "aviso_plano"
                f.recargar_formulario()
                Assert.Equal("Memoria en galego", f.tbRTF_memoria.Text.Trim())
                Assert.Equal("Planos en galego", f.tbRTF_planos.Text.Trim())
            End Using
        Finally
            Environment.CurrentDirectory = antes
        End Try
    End Sub
End Class
