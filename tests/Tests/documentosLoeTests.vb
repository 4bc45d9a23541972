Public Class documentosLoeTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>A project with its building, CAT naming the act's document, and the act's template in the program's folder.</summary>
    Private Function Preparar(ByVal id_form As Integer, ByVal plantilla As String, ByRef p As OleDb.OleDbConnection, ByRef cat As OleDb.OleDbConnection) As String
        p = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Datos_Proyecto (id_proyecto, descripcion, direccion, numero_direccion, municipio) VALUES (1, 'Vivenda unifamiliar', 'Rua do Vilar', '5', 'Santiago')")
        cat = BD_temporal.Copia("CAT.mdb")
        BD_temporal.Executar(cat, "DELETE FROM Documentos WHERE Id_form = ?", id_form)
        BD_temporal.Executar(cat, "INSERT INTO Documentos (Id_form, Id_idioma, nom_archivo, dir_archivo) VALUES (?, 1, 'loe_proba', '\00 Documentos')", id_form)
        Dim programa As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim proxecto As String = IO.Path.Combine(programa, "proxecto")
        IO.Directory.CreateDirectory(IO.Path.Combine(programa, "00 Documentos"))
        IO.Directory.CreateDirectory(IO.Path.Combine(proxecto, "00 Documentos"))
        IO.File.WriteAllText(IO.Path.Combine(programa, "00 Documentos", "loe_proba.rtf"), plantilla)
        Environment.CurrentDirectory = programa
        Return proxecto
    End Function

    <Fact>
    Public Sub A_acta_de_recepcion_garda_os_seus_datos_e_xera_o_documento()
        Dim p, cat As OleDb.OleDbConnection
        Dim proxecto As String = Preparar(47, "{\rtf1 Acta de @edificio! en @emplazamiento!, prazo @plazo!\par}", p, cat)

        Using f As New documentos_Loe.Frm_doc_loe2
            f.oConn_P = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("tb_licencia", True)(0), TextBox).Text = "L-27/2024"
            CType(f.Controls.Find("tb_plazo", True)(0), TextBox).Text = "seis meses"
            CType(f.Controls.Find("btn_grabar", True)(0), Button).PerformClick()
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT licencia_obra, plazo FROM doc_loe2")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("L-27/2024", t.Rows(0)("licencia_obra"))
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 47 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Dim documento As String = IO.File.ReadAllText(IO.Path.Combine(proxecto, "00 Documentos", "loe_proba_gen.rtf"))
        Assert.Contains("Acta de Vivenda unifamiliar en Rua do Vilar 5,Santiago, prazo seis meses", documento)
    End Sub

    <Fact>
    Public Sub O_acta_editada_gardase_ao_pechala_e_sen_cambios_non()
        Dim p, cat As OleDb.OleDbConnection
        Dim proxecto As String = Preparar(51, "{\rtf1 Rexeitamento\par}", p, cat)

        Using f As New documentos_Loe.Frm_doc_loe6
            f.oConn_P = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            f.Close()
        End Using
        Assert.Equal(0, BD_temporal.Ler(p, "SELECT * FROM doc_loe6").Rows.Count)

        Using f As New documentos_Loe.Frm_doc_loe6
            f.oConn_P = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("tb_licencia", True)(0), TextBox).Text = "L-3/2025"
            f.Close()
        End Using
        Dim t As DataTable = BD_temporal.Ler(p, "SELECT licencia_obra FROM doc_loe6")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("L-3/2025", t.Rows(0)("licencia_obra"))
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 51 AND ESTADO = 1").Rows.Count)
    End Sub
    ''' <summary>Fills the act's works licence, saves it, and checks its row, its state and its document.</summary>
    Private Sub Gardar_acta(ByVal f As formulario_resx.form_resx, ByVal id_form As Integer, ByVal taboa As String)
        Dim p, cat As OleDb.OleDbConnection
        Dim proxecto As String = Preparar(id_form, "{\rtf1 Documento LOE\par}", p, cat)
        Dim a As Object = f
        a.oConn_P = p
        a.oConn_Cat = cat
        a.ruta_proyecto = proxecto
        f.add_idioma("galego")
        f.Show()
        CType(f.Controls.Find("tb_licencia", True)(0), TextBox).Text = "L-9/2025"
        CType(f.Controls.Find("btn_grabar", True)(0), Button).PerformClick()
        f.Close()
        Assert.Equal("L-9/2025", BD_temporal.Ler(p, "SELECT licencia_obra FROM " & taboa).Rows(0)(0))
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = ? AND ESTADO = 1", id_form).Rows.Count)
        Assert.Contains("Documento LOE", IO.File.ReadAllText(IO.Path.Combine(proxecto, "00 Documentos", "loe_proba_gen.rtf")))
    End Sub

    <Fact>
    Public Sub A_acta_de_emenda_de_defectos_gardase()
        Gardar_acta(New documentos_Loe.Frm_doc_loe3, 48, "doc_loe3")
    End Sub

    <Fact>
    Public Sub A_acta_de_recepcion_parcial_gardase()
        Gardar_acta(New documentos_Loe.Frm_doc_loe4, 49, "doc_loe4")
    End Sub

    <Fact>
    Public Sub A_acta_de_emenda_de_reservas_gardase()
        Gardar_acta(New documentos_Loe.Frm_doc_loe5, 50, "doc_loe5")
    End Sub

    <Fact>
    Public Sub A_acta_de_manifestacions_gardase()
        Gardar_acta(New documentos_Loe.Frm_doc_loe7, 52, "doc_loe7")
    End Sub

    <Fact>
    Public Sub A_liquidacion_final_gardase()
        Gardar_acta(New documentos_Loe.Frm_doc_loe8, 53, "doc_loe8")
    End Sub

    <Fact>
    Public Sub A_notificacion_final_gardase()
        Gardar_acta(New documentos_Loe.Frm_doc_loe9, 54, "doc_loe9")
    End Sub

    <Fact>
    Public Sub A_relacion_de_axentes_da_o_seu_documento()
        Dim p, cat As OleDb.OleDbConnection
        Dim proxecto As String = Preparar(55, "{\rtf1 Relacion de axentes\par}", p, cat)
        Using f As New documentos_Loe.Frm_doc_loe10
            f.oConn_P = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("btn_grabar", True)(0), Button).PerformClick()
        End Using
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 55 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Relacion de axentes", IO.File.ReadAllText(IO.Path.Combine(proxecto, "00 Documentos", "loe_proba_gen.rtf")))
    End Sub
End Class
