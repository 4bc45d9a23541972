''' <summary>
''' Checks that Log.LogClase writes each gardar_log message as its own line, appending rather than
''' overwriting, that Eliminar_Log deletes the file, and that with no file a save throws an
''' exception naming the lost message.
''' </summary>
Public Class LogTests
    <Fact>
    Public Sub Gardar_log_crea_o_arquivo_e_despois_engade_sen_borrar()
        ' A random name, so the file does not exist before the first save.
        Dim arquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".log")
        Dim log As New Log.LogClase(arquivo)
        log.gardar_log("primeira")
        log.gardar_log("segunda")
        Dim linas() As String = IO.File.ReadAllLines(arquivo)
        Assert.Equal(2, linas.Length)
        Assert.StartsWith("primeira", linas(0))
        Assert.StartsWith("segunda", linas(1))
        log.Eliminar_Log()
        Assert.False(IO.File.Exists(arquivo))
    End Sub

    <Fact>
    Public Sub Sen_arquivo_de_log_o_erro_di_que_mensaxe_se_perdeu()
        Dim log As New Log.LogClase()
        Dim erro = Assert.Throws(Of Log.LogClase.ExcepcionGardandoMensaxe)(Sub() log.gardar_log("perdida"))
        Assert.Contains("perdida", erro.Message)
    End Sub
End Class
