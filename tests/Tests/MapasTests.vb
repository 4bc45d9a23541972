Public Class MapasTests

    ''' <summary>
    ''' A working folder whose maps are each painted in one colour of its legend, so that every
    ''' point of Galicia reads the same zones.
    ''' </summary>
    Private Shared Function Cartafol_con_mapas() As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim mapas As String = IO.Path.Combine(dir, "imagenes", "mapas")
        IO.Directory.CreateDirectory(mapas)
        Dim cores As New Dictionary(Of String, Color) From {
            {"Galiza e colindantes - provincias.png", Color.FromArgb(200, 200, 200)},
            {"Galiza e colindantes - provincias con cor.png", Color.FromArgb(10, 20, 30)},
            {"Galiza e colindantes - graos dia.png", Color.FromArgb(164, 255, 165)},
            {"Galiza e colindantes - zoas climaticas.png", Color.FromArgb(255, 255, 196)},
            {"Galiza e colindantes - Zoa eolica.png", Color.FromArgb(85, 255, 0)},
            {"Galiza e colindantes - Densidade impactos de raios sobre o terreo ao ano por km2.png", Color.FromArgb(254, 0, 6)},
            {"Galiza e colindantes - zoas climaticas CTE.png", Color.FromArgb(250, 222, 68)},
            {"Mapa_Zona_Eolica_CTE_cores.png", Color.FromArgb(0, 255, 0)},
            {"Mapa_Zona_Pluviometrica_CTE_cores.png", Color.FromArgb(255, 0, 0)}}
        For Each par As KeyValuePair(Of String, Color) In cores
            Using b As New Bitmap(696, 552)
                Using g As Graphics = Graphics.FromImage(b)
                    g.Clear(par.Value)
                End Using
                b.Save(IO.Path.Combine(mapas, par.Key), ImageFormat.Png)
            End Using
        Next
        Return dir
    End Function

    <Fact>
    Public Sub O_mapa_da_as_zonas_do_punto_e_gardaas_no_proxecto()
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb",
            "UPDATE Provincias SET color = '010020030', ZonaTermicaMenos800 = 'C', ZonaTermicaMas800 = 'D' WHERE Provincia = 'Lugo'",
            "UPDATE Municipios SET Aceleracion_sismica = 0.04 WHERE municipio = 'Lugo'",
            "DELETE FROM DB_HE_Tabla_zona_climatica_localidad WHERE id_Provincia = 27",
            "INSERT INTO DB_HE_Tabla_zona_climatica_localidad (id_Provincia, Nombre_capital, Zona_capital, Altura_referencia) VALUES (27, 'Lugo', 'D1', 465)")
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim g As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb")
        Dim antes As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = Cartafol_con_mapas()
        Try
            Using f As New Mapas.form_mapa(cat, p, g, False)
                f.Show()
                Assert.Equal("Lugo", f.txt_provincia.Text)
                Assert.Equal("Lugo", f.cbx_municipio.Text)
                Assert.Equal("C", f.Controls.Find("Txt_zona_termica", True)(0).Text)
                ' The user points at the site on the provinces map.
                GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                    .Invoke(f.pbx_dibujo_mapa, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 300, 200, 0)})
                Assert.Equal(300, f.x_mapa)
                Assert.Equal(200, f.y_mapa)
                CType(f.Controls.Find("btn_Aceptar", True)(0), Button).PerformClick()
                Assert.Equal(DialogResult.OK, f.DialogResult)
                Assert.Equal("C", f.sZonaTermicaCTE)
            End Using
        Finally
            Environment.CurrentDirectory = antes
        End Try

        Dim l As DataTable = BD_temporal.Ler(p, "SELECT * FROM Datos_Localizacion")
        Assert.Equal(1, l.Rows.Count)
        Assert.Equal("C", l.Rows(0)("zona_temp_grados_dia"))
        Assert.Equal("Y", l.Rows(0)("zona_temp_minima"))
        Assert.Equal("Z", l.Rows(0)("zona_eolica"))
        Assert.Equal("C", l.Rows(0)("sZonaEolicaCTE"))
        Assert.Equal("C", l.Rows(0)("sZonaTermicaCTE"))
        Assert.Equal(1.0, CDbl(l.Rows(0)("raios_por_km2")))
        Assert.Equal("0", l.Rows(0)("temp_minima"))
        Assert.Equal("D1", BD_temporal.Ler(p, "SELECT zona_climatica FROM DB_HE_Valores").Rows(0)(0))
        Assert.Equal(3, CInt(l.Rows(0)("valor_zona_climatica_CTE")))
        Assert.Equal(4, CInt(l.Rows(0)("iValorZonaPluviometricaCTE")))
        Dim c As DataTable = BD_temporal.Ler(p, "SELECT * FROM Coordenadas_Mapa")
        Assert.Equal("300", c.Rows(0)("coordenada_x"))
        Assert.Equal("30", c.Rows(0)("huso_utm"))
    End Sub
End Class
