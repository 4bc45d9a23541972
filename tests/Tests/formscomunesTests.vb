Imports System.Threading

Public Class formscomunesTests
    Implements IDisposable

    Private ReadOnly cultura_anterior As CultureInfo = Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' The forms read and write numbers the way a Galician or Spanish machine writes them.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = cultura_anterior
    End Sub

    Private Shared Function Buscar(Of T As Control)(ByVal f As Control, ByVal nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    <Fact>
    Public Sub O_calculo_termico_da_o_K_do_peche_e_gardao()
        Dim g As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb")
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim antes As String = Environment.CurrentDirectory
        Try
            Using f As New forms_comunes.Form_Calculo_Termico_Dos_Peches(g, p, Tipos_de_datos.Enumerados.tipo_conexion.Estudio_actual, Tipos_de_datos.Enumerados.tipo_acceso.nuevo)
                f.Show()
                ' One layer: 10 cm of conductivity 0,1 between Hi 0,11 and He 0,06.
                Buscar(Of ComboBox)(f, "Control_combo_flat1").SelectedIndex = 0
                Assert.Equal(1 / 1.17, f.Kc, 6)
                ' A wall inside instead of outside: He 0,11.
                Buscar(Of RadioButton)(f, "Control_radio_flat5").Checked = True
                Assert.Equal(1 / 1.22, f.Kc, 6)
                Buscar(Of TextBox)(f, "txt_espesor").Text = "20"
                Assert.Equal(1 / 2.22, f.Kc, 6)

                Buscar(Of TextBox)(f, "lbl_nome_peche").Text = "Muro de proba"
                Dim capa As TextBox = Buscar(Of TextBox)(f, "txt_nom_mat")
                capa.Text = "Ladrillo"
                capa.Focus()
                Buscar(Of Button)(f, "btn_gardar_peche").Focus()
                Buscar(Of Button)(f, "btn_gardar_peche").PerformClick()
            End Using
        Finally
            Environment.CurrentDirectory = antes
        End Try
        Dim c As DataTable = BD_temporal.Ler(g, "SELECT nombre, num_materiales, Kc FROM cerramiento")
        Assert.Equal(1, c.Rows.Count)
        Assert.Equal("Muro de proba", c.Rows(0)("nombre"))
        Assert.Equal(1 / 2.22, Double.Parse(CStr(c.Rows(0)("Kc"))), 6)
        Dim capas As DataTable = BD_temporal.Ler(g, "SELECT nombre_material, espesor FROM Cerramientos_Materiales")
        Assert.Equal("Ladrillo", capas.Rows(0)("nombre_material"))
        Assert.Equal(20.0, CDbl(capas.Rows(0)("espesor")))
    End Sub
    <Fact>
    Public Sub A_xestion_de_materiais_garda_un_material_novo_e_borra_un_sen_uso()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO material (nombre, conductividad, en_norma) VALUES ('Area', 0.5, 0)")
        Using f As New forms_comunes.frm_xestion_materiais(Nothing, p, Tipos_de_datos.Enumerados.tipo_conexion.Proxecto)
            f.Show()
            Dim lista As ListBox = Buscar(Of ListBox)(f, "lst_materiales")
            Assert.Equal("Area", lista.Text)
            Assert.Equal("0,5", Buscar(Of TextBox)(f, "txt_coef_conductividad").Text)

            Buscar(Of Button)(f, "btn_nuevo").PerformClick()
            Buscar(Of TextBox)(f, "txt_nombre_material").Text = "Corcho"
            Buscar(Of TextBox)(f, "txt_coef_conductividad").Text = "0,04"
            Buscar(Of Button)(f, "btn_guardar").PerformClick()
            Assert.Equal(2, lista.Items.Count)
            Assert.Equal("Corcho", lista.Text)

            lista.SelectedItem = "Area"
            Buscar(Of Button)(f, "btn_eliminar").PerformClick()
            f.Close()
        End Using
        Dim m As DataTable = BD_temporal.Ler(p, "SELECT nombre FROM material")
        Assert.Equal(1, m.Rows.Count)
        Assert.Equal("Corcho", m.Rows(0)("nombre"))
    End Sub
    <Fact>
    Public Sub Modificar_o_nome_do_proxecto_cambiao_no_proxecto_e_na_lista()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Datos_Proyecto (nombre_proy, num_plantas, num_sotanos, ruta_proyecto, tipo_edificio) VALUES ('Vella', 2, 0, '/obras/a', '1')")
        Dim g As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb",
            "INSERT INTO Proyectos (nombre_proy, ruta_proyecto) VALUES ('Vella', '/obras/a')",
            "INSERT INTO Proyectos (nombre_proy, ruta_proyecto) VALUES ('Outra', '/obras/b')")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Using f As New forms_comunes.form_modificar_proxecto(cat, p, g, forms_comunes.tipo_datos_proxecto.nome_proxecto)
            f.Show()
            Dim nome As TextBox = Buscar(Of TextBox)(f, "txt_nome_proxecto")
            Assert.Equal("Vella", nome.Text)
            nome.Text = "Casa do Campo"
            Buscar(Of Button)(f, "btn_aceptar").PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Assert.Equal("Casa do Campo", BD_temporal.Ler(p, "SELECT nombre_proy FROM Datos_Proyecto").Rows(0)(0))
        Dim lista As DataTable = BD_temporal.Ler(g, "SELECT nombre_proy FROM Proyectos ORDER BY ruta_proyecto")
        Assert.Equal("Casa do Campo", lista.Rows(0)(0))
        Assert.Equal("Outra", lista.Rows(1)(0))
    End Sub

    <Fact>
    Public Sub Un_peche_de_K_coñecido_gardase_sen_capas()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Using f As New forms_comunes.form_cerramientoK(p, Nothing)
            f.Show()
            Buscar(Of TextBox)(f, "tbNombre").Text = "Fachada antiga"
            Buscar(Of TextBox)(f, "tbK").Text = "1,25"
            Buscar(Of Button)(f, "btnAceptar").PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Dim c As DataTable = BD_temporal.Ler(p, "SELECT nombre, num_materiales, Kc, creacionK FROM cerramiento")
        Assert.Equal(1, c.Rows.Count)
        Assert.Equal("Fachada antiga", c.Rows(0)("nombre"))
        Assert.Equal(0, CInt(c.Rows(0)("num_materiales")))
        Assert.Equal(1.25, Double.Parse(CStr(c.Rows(0)("Kc"))))
        Assert.Equal(1, CInt(c.Rows(0)("creacionK")))
    End Sub
    <Fact>
    Public Sub A_condensacion_abre_o_peche_coas_temperaturas_da_obra_e_garda_a_sua_imaxe()
        ' The project folder is given relative to the working folder.
        Dim antes As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Dim obra As String = IO.Path.GetRandomFileName()
        IO.Directory.CreateDirectory(obra)
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Datos_Localizacion (temp_terreno, temp_minima, temp_interior, temp_local_no_calefactado) VALUES ('6', '-2', '20', '12')",
            "INSERT INTO material (nombre, conductividad) VALUES ('Ladrillo', 0.5)",
            "INSERT INTO cerramiento (nombre, num_materiales, Kc, he, hi) VALUES ('Muro', 1, '1,5', '0,06', '0,11')",
            "INSERT INTO Cerramientos_Materiales (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro', 'Ladrillo', 0, 20, '-16776961')")
        BD_temporal.Executar(p, "INSERT INTO Datos_Proyecto (nombre_proy, ruta_proyecto) VALUES ('Obra', ?)", obra)
        Using f As New forms_comunes.Form_Calculo_Condensacion_Dos_Peches(Nothing, p, Nothing, Tipos_de_datos.Enumerados.tipo_conexion.proxecto, "Muro")
            f.Show()
            Assert.Equal("Muro", Buscar(Of ComboBox)(f, "cbx_Nome_Peche").Text)
            Assert.Equal("-2", Buscar(Of TextBox)(f, "txt_Valor_Exterior_Exterior").Text)
            Assert.True(Buscar(Of Control)(f, "gbx_Medidas").Controls(0).Enabled)
            Buscar(Of Button)(f, "btn_Aceptar").PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Environment.CurrentDirectory = antes
        Assert.EndsWith("peches" & IO.Path.DirectorySeparatorChar & "Muro.Gif",
                        CStr(BD_temporal.Ler(p, "SELECT srutaimaxe FROM cerramiento").Rows(0)(0)))
    End Sub
    <Fact>
    Public Sub Importar_un_peche_doutro_proxecto_traeo_cos_seus_materiais()
        Dim muro As String() = {
            "INSERT INTO Datos_Proyecto (nombre_proy, ruta_proyecto) VALUES ('Outra obra', '/obras/b')",
            "INSERT INTO material (nombre, conductividad) VALUES ('Ladrillo', 0.5)",
            "INSERT INTO cerramiento (nombre, num_materiales, Kc, he, hi) VALUES ('Muro', 1, '1,5', '0,06', '0,11')",
            "INSERT INTO Cerramientos_Materiales (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro', 'Ladrillo', 0, 20, '-16776961')"}
        Dim outro As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb", muro)
        Dim este As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Datos_Proyecto (nombre_proy, ruta_proyecto) VALUES ('Esta obra', '/obras/a')")
        Using f As New forms_comunes.Form_Importar_Peches_o_proxecto(este, outro)
            f.Show()
            Dim lista_outro As ListView = Buscar(Of ListView)(f, "lst_peches_proxecto_out")
            Assert.Equal("Muro", lista_outro.Items(0).Text)
            lista_outro.Items(0).Selected = True
            Buscar(Of Button)(f, "btn_engadir").PerformClick()
            Assert.Equal("Muro", Buscar(Of ListView)(f, "lst_peches_proxecto_in").Items(0).Text)
            Buscar(Of Button)(f, "btn_Aceptar").PerformClick()
        End Using
        Assert.Equal("Muro", BD_temporal.Ler(este, "SELECT nombre FROM cerramiento").Rows(0)(0))
        Assert.Equal("Ladrillo", BD_temporal.Ler(este, "SELECT nombre_material FROM Cerramientos_Materiales WHERE nombre_cerramiento = 'Muro'").Rows(0)(0))
        Assert.Equal(1, BD_temporal.Ler(este, "SELECT * FROM material WHERE nombre = 'Ladrillo'").Rows.Count)
    End Sub
    <Fact>
    Public Sub Cargar_un_peche_ofrece_so_os_que_teñen_capas_e_devolveo_enteiro()
        Dim g As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb",
            "INSERT INTO cerramiento (nombre, num_materiales, Kc, he, hi) VALUES ('Sen capas', 0, '2', '0,06', '0,11')",
            "INSERT INTO cerramiento (nombre, num_materiales, Kc, he, hi) VALUES ('Muro', 1, '1,5', '0,06', '0,11')",
            "INSERT INTO Cerramientos_Materiales (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro', 'Ladrillo', 0, 20, '-16776961')")
        Using f As New forms_comunes.frm_cargarCerr(g, Tipos_de_datos.Enumerados.tipo_conexion.central, False)
            f.Show()
            Dim lista As ComboBox = Buscar(Of ComboBox)(f, "cmb_cerramientos")
            Assert.Equal(1, lista.Items.Count)
            Assert.Equal("Muro", lista.Text)
            Buscar(Of Button)(f, "Btn_Aceptar").PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.Equal(1, f.peche.num_materiais)
            Assert.Equal("Ladrillo", f.peche.materiais(0).nome)
            Assert.Equal(1.5, f.peche.Kc, 6)
        End Using
    End Sub
End Class
