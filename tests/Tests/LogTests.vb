Imports Xunit

Public Class LogTests
    <Fact>
    Public Sub Gardar_log_engade_a_mensaxe_ao_arquivo()
        Dim arquivo As String = IO.Path.GetTempFileName()
        Dim log As New Log.LogClase(arquivo)
        log.gardar_log("proba")
        Assert.StartsWith("proba", IO.File.ReadAllText(arquivo))
    End Sub
End Class
