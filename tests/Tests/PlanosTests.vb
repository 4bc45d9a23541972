Public Class PlanosTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    <Fact>
    Public Sub A_lista_de_planos_gardase_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "CREATE TABLE IF NOT EXISTS Planos_Estudio_Previo (Codigo_plano TEXT, Descripcion TEXT, Enlace TEXT)",
            "INSERT INTO Planos_Estudio_Previo VALUES ('E-01', 'Situacion', 'situacion.dwg')",
            "INSERT INTO Planos_Estudio_Previo VALUES ('E-02', 'Plantas', 'plantas.dwg')")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb",
            "DELETE FROM Documentos WHERE Id_form = 20",
            "INSERT INTO Documentos (Id_form, Id_idioma, nom_archivo, dir_archivo) VALUES (20, 1, 'planos_proba', '\02 Planos')")
        ' The report template stands in the program's folder, the document goes to the project's.
        Dim programa As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim proxecto As String = IO.Path.Combine(programa, "proxecto")
        IO.Directory.CreateDirectory(IO.Path.Combine(programa, "02 Planos"))
        IO.Directory.CreateDirectory(IO.Path.Combine(proxecto, "02 Planos"))
        IO.File.WriteAllText(IO.Path.Combine(programa, "02 Planos", "planos_proba.rtf"), "{\rtf1 Lista de planos\par}")
        Environment.CurrentDirectory = programa
        Try
            Using f As New Planos.Form_planos
                f.capitulo = "estudio_previo"
                f.oConn_P = p
                f.oConn_CAT = cat
                f.ruta_proyecto = proxecto
                f.add_idioma("galego")
                f.Show()
                Dim lista As Planos.Control_lista_planos = CType(f.Controls.Find("Control_lista_planos", True)(0), Planos.Control_lista_planos)
                Assert.Equal("Situacion", lista._controis(0).Descripcion_plano)
                lista._controis(0).Descripcion_plano = "Situacion e emprazamento"
                CType(f.Controls.Find("btn_grabar_datos", True)(0), Button).PerformClick()
            End Using
            Dim t As DataTable = BD_temporal.Ler(p, "SELECT Codigo_plano, Descripcion, Enlace FROM Planos_Estudio_Previo")
            Assert.Equal(2, t.Rows.Count)
            Assert.Equal("Situacion e emprazamento", t.Rows(0)("Descripcion"))
            Assert.Equal("situacion.dwg", t.Rows(0)("Enlace"))

            ' A plan removed from the list and not saved is saved when the window closes.
            Using f As New Planos.Form_planos
                f.capitulo = "estudio_previo"
                f.oConn_P = p
                f.oConn_CAT = cat
                f.ruta_proyecto = proxecto
                f.add_idioma("galego")
                f.Show()
                Dim lista As Planos.Control_lista_planos = CType(f.Controls.Find("Control_lista_planos", True)(0), Planos.Control_lista_planos)
                lista.Seleccionar_o_elemento(0)
                CType(lista.Controls.Find("btn_eliminar", True)(0), Button).PerformClick()
                f.Close()
            End Using
            t = BD_temporal.Ler(p, "SELECT Codigo_plano FROM Planos_Estudio_Previo")
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("E-02", t.Rows(0)(0))
        Finally
            Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        End Try

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 20 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Lista de planos", IO.File.ReadAllText(IO.Path.Combine(proxecto, "02 Planos", "planos_proba_gen.rtf")))
    End Sub
End Class
