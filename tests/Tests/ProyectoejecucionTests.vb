Public Class ProyectoejecucionTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>CAT names the section's document; the program's folder holds the section template, the project's gets the document.</summary>
    Private Function Preparar(ByVal id_form As Integer, ByVal modelo As String, ByVal plantilla As String, ByRef p As OleDb.OleDbConnection, ByRef cat As OleDb.OleDbConnection) As String
        p = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Datos_Proyecto (id_proyecto, descripcion, direccion, numero_direccion, municipio) VALUES (1, 'Vivenda unifamiliar', 'Rua do Vilar', '5', 'Santiago')")
        cat = BD_temporal.Copia("CAT.mdb")
        BD_temporal.Executar(cat, "DELETE FROM Documentos WHERE Id_form = ?", id_form)
        BD_temporal.Executar(cat, "INSERT INTO Documentos (Id_form, Id_idioma, nom_archivo, dir_archivo) VALUES (?, 1, 'seccion_proba', '\01 Memoria')", id_form)
        Dim programa As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim proxecto As String = IO.Path.Combine(programa, "proxecto")
        IO.Directory.CreateDirectory(IO.Path.Combine(programa, "01 Memoria"))
        IO.Directory.CreateDirectory(IO.Path.Combine(proxecto, "01 Memoria"))
        IO.File.WriteAllText(IO.Path.Combine(programa, "01 Memoria", modelo), plantilla)
        Environment.CurrentDirectory = programa
        Return proxecto
    End Function

    ''' <summary>Types the section's text, saves it, and reads the section's document back.</summary>
    Private Function Gardar_seccion(ByVal f As formulario_resx.form_resx, ByVal id_form As Integer, ByVal texto As String) As String
        Dim p, cat As OleDb.OleDbConnection
        Dim plantilla As String = "{\rtf1 Seccion\par mem_texto_rtf_mem\par mem_texto_envolvinte_mem\par}"
        Dim proxecto As String = Preparar(id_form, "Plantilla.rtf", plantilla, p, cat)
        IO.File.WriteAllText(IO.Path.Combine(Environment.CurrentDirectory, "01 Memoria", "seccion_proba.rtf"), plantilla)
        Dim s As Object = f
        s.oConn_P = p
        s.oConn_Cat = cat
        s.ruta_proxecto = proxecto
        f.add_idioma("galego")
        f.Show()
        CType(f.Controls.Find("TextControl_011", True)(0), controles.TextControl_01).TextControl.Text = texto
        CType(f.Controls.Find("btn_grabar_datos", True)(0), Button).PerformClick()
        f.Close()
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = ? AND ID_IDIOMA = 1 AND ESTADO = 1", id_form).Rows.Count)
        Assert.True(IO.File.Exists(IO.Path.Combine(proxecto, "07 BD", "Textos", f.Name, "TextControl_011")))
        Return IO.File.ReadAllText(IO.Path.Combine(proxecto, "01 Memoria", "seccion_proba_gen.rtf"))
    End Function

    <Fact>
    Public Sub Os_acabados_gardan_o_seu_texto_e_dan_o_documento_da_seccion()
        Assert.Contains("Solado de granito pulido", Gardar_seccion(New Proyecto_ejecucion.Form_Proy_Ejecucion_acabados, 72, "Solado de granito pulido"))
    End Sub

    <Fact>
    Public Sub O_sistema_estrutural_CTE_da_o_seu_documento()
        Assert.Contains("Formigon armado HA-25", Gardar_seccion(New Proyecto_ejecucion.Form_Proy_Ejecucion_sistema_estructural_CTE, 90, "Formigon armado HA-25"))
    End Sub

    <Fact>
    Public Sub A_envolvente_da_o_seu_documento()
        Assert.Contains("Fachada ventilada", Gardar_seccion(New Proyecto_ejecucion.Form_Proy_Ejecucion_envolvinte_compartimentacion, 71, "Fachada ventilada"))
    End Sub

    <Fact>
    Public Sub O_acondicionamento_da_o_seu_documento()
        Assert.Contains("Caldeira de condensacion", Gardar_seccion(New Proyecto_ejecucion.Form_Proy_Ejecucion_sistema_acodicionamento, 92, "Caldeira de condensacion"))
    End Sub

    <Fact>
    Public Sub O_control_de_calidade_da_o_seu_documento()
        Assert.Contains("Ensaios de formigon", Gardar_seccion(New Proyecto_ejecucion.Form_Proy_Ejecucion_ctrl_calidade_galicia, 80, "Ensaios de formigon"))
    End Sub

    <Fact>
    Public Sub O_control_de_obra_da_o_seu_documento()
        Assert.Contains("Recepcion de materiais", Gardar_seccion(New Proyecto_ejecucion.Form_Proy_Ejecucion_control_obra, 81, "Recepcion de materiais"))
    End Sub

    <Fact>
    Public Sub O_prego_de_seguridade_e_saude_da_o_seu_documento()
        Assert.Contains("Proteccions colectivas", Gardar_seccion(New Proyecto_ejecucion.Form_Proy_Ejecucion_Pliego_cond_Seg_Sal, 94, "Proteccions colectivas"))
    End Sub

    <Fact>
    Public Sub O_prego_xeral_copia_o_modelo_das_obras_marcadas()
        Dim p, cat As OleDb.OleDbConnection
        Dim proxecto As String = Preparar(44, "12-Pliego_de_Condiciones_generales.rtf", "{\rtf1 Prego de edificacion\par}", p, cat)

        Using f As New Proyecto_ejecucion.Form_Proyecto_Ejecucion_pliego_generales
            f.oConn_P = p
            f.oConn_CAT = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("ck_edificacion", True)(0), CheckBox).Checked = True
            CType(f.Controls.Find("ck_urbanizacion", True)(0), CheckBox).Checked = False
            CType(f.Controls.Find("btn_grabar_datos", True)(0), Button).PerformClick()
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT incorporacion, valor FROM pliego_condiciones_generales ORDER BY incorporacion")
        Assert.Equal(2, t.Rows.Count)
        Assert.True(CBool(t.Rows(0)("valor")))
        Assert.False(CBool(t.Rows(1)("valor")))
        Assert.Contains("Prego de edificacion", IO.File.ReadAllText(IO.Path.Combine(proxecto, "01 Memoria", "seccion_proba.rtf")))
    End Sub
    ''' <summary>A project with one room, saved from a heating window built as the menu builds it.</summary>
    Private Sub Gardar_calefaccion(ByVal tipo As Type, ByVal id_form As Integer)
        Dim p, cat As OleDb.OleDbConnection
        Dim proxecto As String = Preparar(id_form, "seccion_proba.rtf", "{\rtf1 Calefaccion\par}", p, cat)
        IO.File.WriteAllText(IO.Path.Combine(Environment.CurrentDirectory, "01 Memoria", "Plantilla.rtf"), "{\rtf1 Calefaccion\par}")
        Dim g As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb")
        Dim bd As New Acceso_datos.Acceso_datos
        bd.conexion = p
        bd.ejecuta_actualizacion("UPDATE Datos_Proyecto SET num_plantas = 1, num_sotanos = 0")
        bd.ejecuta_actualizacion("INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (1, 'Salon', '20')")
        bd.cerrar_conexion()

        Using f As formulario_resx.form_resx = CType(Activator.CreateInstance(tipo, 1, p, g, cat), formulario_resx.form_resx)
            Dim c As Object = f
            c.ruta_proyecto = proxecto
            c.Plantilla = "Plantilla"
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("WinButton1", True)(0), Button).PerformClick()
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Local, Superficie FROM Ins_Cal_Loc_Tab")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("Salon", t.Rows(0)("Local"))
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = ? AND ESTADO = 1", id_form).Rows.Count)
        Assert.True(IO.File.Exists(IO.Path.Combine(proxecto, "01 Memoria", "seccion_proba_gen.rtf")))
    End Sub

    <Fact>
    Public Sub O_calculo_de_calefaccion_garda_os_locais_e_o_seu_documento()
        Gardar_calefaccion(GetType(Proyecto_ejecucion.Form_calculo_calefaccion_CT79), 83)
    End Sub

    <Fact>
    Public Sub A_instalacion_de_calefaccion_garda_os_locais_e_o_seu_documento()
        Gardar_calefaccion(GetType(Proyecto_ejecucion.Form_instal_calefaccion_CT79), 35)
    End Sub
    <Fact>
    Public Sub O_prego_do_CTE_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p, cat As OleDb.OleDbConnection
        Dim proxecto As String = Preparar(125, "Plantilla.rtf", "{\rtf1 Prego CTE\par mem_texto_rtf_mem\par}", p, cat)
        Using f As New Proyecto_ejecucion.Form_proy_ejec_PGCTE
            f.oConn_P = p
            f.oConn_CAT = cat
            f.ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Dim texto As Object = f.Controls.Find("Quavirix_01_texto", True)(0)
            texto.Checked = True
            CType(f.Controls.Find("btn_grabar_datos", True)(0), Button).PerformClick()
        End Using
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 125 AND ESTADO = 1").Rows.Count)
        Assert.True(IO.File.Exists(IO.Path.Combine(proxecto, "01 Memoria", "seccion_proba_gen.rtf")))
    End Sub
End Class
