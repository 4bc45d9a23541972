Public Class LibroEdificioTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>A program folder holding the section's template and a project folder for its document.</summary>
    Private Function Cartafoles(ByVal plantilla As String) As String
        Dim programa As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim proxecto As String = IO.Path.Combine(programa, "proxecto")
        IO.Directory.CreateDirectory(IO.Path.Combine(programa, "00 Documentos"))
        IO.Directory.CreateDirectory(IO.Path.Combine(proxecto, "00 Documentos", "Libro Edificio", "Docs"))
        IO.File.WriteAllText(IO.Path.Combine(programa, "00 Documentos", "le_proba.rtf"), plantilla)
        Environment.CurrentDirectory = programa
        Return proxecto
    End Function

    <Fact>
    Public Sub Os_axentes_do_libro_cargan_por_papel_e_gardanse_sen_o_eliminado()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Agentes_LOE (id, Nombre, Apellido) VALUES (7, 'Ana', 'Souto')",
            "INSERT INTO Agentes_LOE (id, Nombre, Apellido) VALUES (8, 'Xan', 'Vidal')",
            "CREATE TABLE frm_LE_Agentes_listas (nomeLista TEXT(255) NOT NULL, idAxente INT)",
            "INSERT INTO frm_LE_Agentes_listas VALUES ('Ctrl_ListaAxente_Proyectista', 7)",
            "INSERT INTO frm_LE_Agentes_listas VALUES ('Ctrl_ListaAxente_Constructor', 8)",
            "INSERT INTO frm_LE_Agentes_listas VALUES ('Ctrl_ListaAxente_Constructor', 7)")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb",
            "DELETE FROM Documentos WHERE Id_form = 106",
            "INSERT INTO Documentos (Id_form, Id_idioma, nom_archivo, dir_archivo) VALUES (106, 1, 'le_proba', '\00 Documentos')")
        Dim proxecto As String = Cartafoles("{\rtf1 Axentes\par}")

        Using f As New Libro_Edificio.frm_LE_Agentes
            f._conexionP = p
            f._conexionCat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Dim proxectista As Libro_Edificio.ctrl_ListaAxente = CType(f.Controls.Find("Ctrl_ListaAxente_Proyectista", True)(0), Libro_Edificio.ctrl_ListaAxente)
            Dim construtor As Libro_Edificio.ctrl_ListaAxente = CType(f.Controls.Find("Ctrl_ListaAxente_Constructor", True)(0), Libro_Edificio.ctrl_ListaAxente)
            Assert.Equal(New Object() {"Ana Souto"}, proxectista.Lista.Items.Cast(Of Object).ToArray())
            Assert.Equal(New Object() {"Xan Vidal", "Ana Souto"}, construtor.Lista.Items.Cast(Of Object).ToArray())
            Assert.Equal("Souto", proxectista.AxentesLOE(0).axente.apellidos)
            construtor.Lista.SelectedIndex = 0
            construtor.Eliminar_elemento()
            CType(f.Controls.Find("btn_Grabar", True)(0), Button).PerformClick()
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT nomeLista, idAxente FROM frm_LE_Agentes_listas ORDER BY nomeLista")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("Ctrl_ListaAxente_Constructor", t.Rows(0)("nomeLista"))
        Assert.Equal(7, CInt(t.Rows(0)("idAxente")))
        Assert.Equal("Ctrl_ListaAxente_Proyectista", t.Rows(1)("nomeLista"))
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 106 AND ESTADO = 1").Rows.Count)
    End Sub
    ''' <summary>Opens a book section on a project with CAT naming its document, saves it, and returns the project.</summary>
    Private Function Gardar_seccion(ByVal f As formulario_resx.form_resx, ByVal id_form As Integer, ByVal p As OleDb.OleDbConnection) As String
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        BD_temporal.Executar(cat, "DELETE FROM Documentos WHERE Id_form = ?", id_form)
        BD_temporal.Executar(cat, "INSERT INTO Documentos (Id_form, Id_idioma, nom_archivo, dir_archivo) VALUES (?, 1, 'le_proba', '\00 Documentos')", id_form)
        Dim proxecto As String = Cartafoles("{\rtf1 Libro do edificio\par}")
        IO.File.WriteAllText(IO.Path.Combine(Environment.CurrentDirectory, "00 Documentos", "plantilla_02.rtf"), "{\rtf1 Libro do edificio\par}")
        Dim s As Object = f
        If TypeOf f Is Libro_Edificio.frm_LE_Proyecto Then
            s.conexion_P = p
            s.conexion_Cat = cat
            s.ruta_proxecto = proxecto
        Else
            s._conexionP = p
            s._conexionCat = cat
            s._conexionG = BD_temporal.Copia("General.mdb")
            s.ruta_proyecto = proxecto
        End If
        f.add_idioma("galego")
        f.Show()
        For Each si As Object In f.Controls.Find("Quavirix_P01_01_Si", True)
            si.Checked = True
        Next
        CType(f.Controls.Find("btn_grabar_datos", True).Concat(f.Controls.Find("btn_Grabar", True)).First(), Button).PerformClick()
        f.Close()
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = ? AND ESTADO = 1", id_form).Rows.Count)
        Assert.Contains("Libro do edificio", IO.File.ReadAllText(IO.Path.Combine(proxecto, "00 Documentos", "le_proba_gen.rtf")))
        Return proxecto
    End Function

    <Fact>
    Public Sub Os_datos_do_proxecto_no_libro_gardanse()
        Gardar_seccion(New Libro_Edificio.frm_LE_Proyecto, 105, BD_temporal.Copia("P_000001.mdb"))
    End Sub

    <Fact>
    Public Sub A_instalacion_termica_do_libro_garda_as_suas_listas()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Gardar_seccion(New Libro_Edificio.frm_LE_InstalacionTermica, 108, p)
        Assert.Equal(0, BD_temporal.Ler(p, "SELECT * FROM frm_LE_InstalacionTermica_listas").Rows.Count)
    End Sub

    <Fact>
    Public Sub A_situacion_xuridica_do_libro_gardase()
        Gardar_seccion(New Libro_Edificio.frm_LE_SituacionJuridica, 112, BD_temporal.Copia("P_000001.mdb"))
    End Sub
    <Fact>
    Public Sub As_certificacions_de_eficiencia_gardanse_e_dan_o_seu_documento()
        For Each c As Object() In {New Object() {New Libro_Edificio.frm_LE_Certificacion_Proyecto, 116}, New Object() {New Libro_Edificio.frm_LE_Certificacion_Edificio_Terminado, 118}}
            Gardar_seccion(CType(c(0), formulario_resx.form_resx), CInt(c(1)), BD_temporal.Copia("P_000001.mdb",
                "INSERT INTO Datos_Proyecto (id_proyecto, nombre_proy, descripcion, direccion, numero_direccion, municipio, provincia, tipo_edificio) VALUES (1, 'Casa', 'Vivenda', 'Rua', '5', 'Santiago', 'A Coruña', '1')",
                "INSERT INTO Datos_Localizacion (dValorAltura, sZonaTermicaCTE) VALUES (200, 'C1')"))
        Next
    End Sub
End Class
