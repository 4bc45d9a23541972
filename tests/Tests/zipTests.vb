''' <summary>
''' Checks that a stop during Comprimir leaves neither an archive nor a manifest behind. Proxecto
''' builds a throwaway project with one root file and two subfolders and returns its path, passing
''' the parent back through raiz.
''' </summary>
Public Class zipTests

    Private Shared Function Proxecto(ByRef raiz As String) As String
        raiz = IO.Path.Combine(IO.Path.GetTempPath(), "z" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim dir As String = IO.Path.Combine(raiz, "proxecto")
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "02 Planos"))
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "01 Memoria"))
        IO.File.WriteAllText(IO.Path.Combine(dir, "inicio.prox"), "datos do proxecto")
        IO.File.WriteAllText(IO.Path.Combine(dir, "02 Planos", "plano.txt"), "plano")
        IO.File.WriteAllText(IO.Path.Combine(dir, "01 Memoria", "memoria.rtf"), "memoria")
        Return dir
    End Function

    <Fact>
    Public Sub Cancelar_a_exportacion_non_deixa_nada_no_proxecto()
        Dim raiz As String = Nothing
        Dim dir As String = Proxecto(raiz)
        Dim comprime As New zip.ZipUtil
        ' A file of the work held open is named by a notice, whose Cancelar stops the export as the user's does.
        Using aberta As New IO.FileStream(IO.Path.Combine(dir, "01 Memoria", "aberta.rtf"), IO.FileMode.Create, IO.FileAccess.ReadWrite, IO.FileShare.None), reloxo As New Timer With {.Interval = 100}
            ' ShowDialog's modal loop lets this timer tick. Closing the notice returns Cancel, so
            ' getTamDir sets parar and the manifest loop stops at its first pass.
            AddHandler reloxo.Tick, Sub() Application.OpenForms.OfType(Of Idiomas.Form_mensaxe)().ToList().ForEach(Sub(x) x.Close())
            reloxo.Start()
            comprime.Comprimir(dir, Nothing, "proxecto.mem", IO.Path.Combine(raiz, "exportado"), False, True, True)
        End Using
        Assert.True(comprime.parado)
        Assert.False(IO.File.Exists(IO.Path.Combine(raiz, "exportado", "proxecto.mem")))
        ' The manifest was written at the project's top level, so finding only inicio.prox shows
        ' it was deleted.
        Assert.Equal(New String() {"inicio.prox"}, IO.Directory.GetFiles(dir).Select(Function(x) IO.Path.GetFileName(x)).ToArray())
    End Sub
End Class
