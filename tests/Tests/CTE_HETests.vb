Imports System.Windows.Forms
Imports Xunit

Public Class CTE_HETests
    Implements IDisposable

    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    Private ReadOnly cartafol As String = Environment.CurrentDirectory

    ' The program reads decimals with a comma (obten_doble), as in its Spanish and Galician setting.
    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = cultura
        Environment.CurrentDirectory = cartafol
    End Sub

    Private Shared Function Atopar(Of T As Control)(ByVal c As Control, ByVal nome As String) As T
        Return CType(c.Controls.Find(nome, True)(0), T)
    End Function

    ''' <summary>An enclosure of one layer: 24 cm of a material of conductivity 0.6.</summary>
    Private Shared Function Con_muro(ByVal mdb As String) As OleDb.OleDbConnection
        Return BD_temporal.Copia(mdb,
            "INSERT INTO cerramiento_CTE (nombre, kc, num_materiales, srutaimaxe, he, hi, creacionK) VALUES ('Muro proba', '1.75', 1, '', '0.04', '0.13', 0)",
            "INSERT INTO Cerramientos_Materiales_CTE (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro proba', 'Ladrillo proba', 1, 24, -16777216)",
            "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Conductividad, Color, Resistividad) VALUES ('Ladrillo proba', 0, 'Fabricas', 0.6, -16777216, '10')")
    End Function

    <Fact>
    Public Sub Un_material_novo_gardase_na_biblioteca_do_proxecto()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim g As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb")
        Using f As New CTE.frm_xestion_materiais_CTE(g, p, Nothing, Tipos_de_datos.Enumerados.tipo_conexion.ACC)
            f.Show()
            Atopar(Of Button)(f, "btn_nuevo").PerformClick()
            Atopar(Of TextBox)(f, "txt_nombre_material").Text = "Lana de proba"
            Atopar(Of TextBox)(f, "txt_coef_conductividad").Text = "0,04"
            Atopar(Of TextBox)(f, "txt_coef_resistividad").Text = "1"
            Atopar(Of Button)(f, "btn_guardar").PerformClick()
            Assert.Contains("Lana de proba", Atopar(Of ListBox)(f, "lst_materiales").Items.Cast(Of Object).Select(Function(o) o.ToString()))
        End Using
        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Conductividad FROM Materiales_nuevos WHERE Nombre = 'Lana de proba'")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(0.04, CDbl(t.Rows(0)(0)), 6)
        Assert.Equal(0, BD_temporal.Ler(g, "SELECT * FROM Materiales_nuevos WHERE Nombre = 'Lana de proba'").Rows.Count)
    End Sub

    <Fact>
    Public Sub O_calculo_termico_da_U_do_peche_polas_suas_capas()
        Dim p As OleDb.OleDbConnection = Con_muro("P_000001.mdb")
        Dim g As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Using f As New CTE.Form_Calculo_Termico_Dos_Peches_CTE(g, p, cat, Tipos_de_datos.Enumerados.tipo_conexion.Proyecto, Tipos_de_datos.Enumerados.tipo_acceso.modificar)
            f.sNom_peche = "Muro proba"
            f.Show()
            ' U = 1 / (Rsi + e / lambda + Rse) = 1 / (0.13 + 0.24 / 0.6 + 0.04)
            Assert.Equal(1 / (0.13 + 0.4 + 0.04), f.peche.Kc, 3)
        End Using
    End Sub

    <Fact>
    Public Sub Importar_un_peche_doutro_proxecto_trae_as_suas_capas()
        Dim estudo As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb")
        Dim outro As OleDb.OleDbConnection = Con_muro("P_000001.mdb")
        Using f As New CTE.Form_Importar_Peches_o_estudo_CTE(estudo, outro)
            f.Show()
            Dim lista As ListView = Atopar(Of ListView)(f, "lst_peches_proxecto_out")
            lista.Items(0).Selected = True
            Atopar(Of Button)(f, "btn_engadir").PerformClick()
            Atopar(Of Button)(f, "btn_Aceptar").PerformClick()
        End Using
        Assert.Equal(1, BD_temporal.Ler(estudo, "SELECT * FROM cerramiento_CTE WHERE nombre = 'Muro proba'").Rows.Count)
        Dim capas As DataTable = BD_temporal.Ler(estudo, "SELECT nombre_material, espesor FROM Cerramientos_Materiales_CTE WHERE nombre_cerramiento = 'Muro proba'")
        Assert.Equal(1, capas.Rows.Count)
        Assert.Equal("Ladrillo proba", capas.Rows(0)(0).ToString())
        Assert.Equal(1, BD_temporal.Ler(estudo, "SELECT * FROM Materiales_nuevos WHERE Nombre = 'Ladrillo proba'").Rows.Count)
    End Sub

    <Fact>
    Public Sub O_DB_HE_garda_os_seus_datos_e_xera_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim proxecto As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Using f As New CTE.Form_DB_HE
            f.oconn_P = p
            f.oconn_G = BD_temporal.Copia("General.mdb")
            f.oconn_CAT = BD_temporal.Copia("CAT.mdb")
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Atopar(Of Control)(f, "ccf_PorcentaxeOcos_baixa_N").Text = "10"
            Atopar(Of Button)(f, "btn_Grabar").PerformClick()
        End Using
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 69 AND ESTADO = 1").Rows.Count)
        Assert.Equal("10", BD_temporal.Ler(p, "SELECT N_baja FROM DB_HE1_porcentaxe_ocos").Rows(0)(0).ToString())
        Assert.True(IO.File.Exists(proxecto & "/01 Memoria/Justificativa/DB_HE_gal_gen.rtf"))
    End Sub

    <Fact>
    Public Sub Os_valores_de_iluminacion_dun_local_dan_a_sua_superficie_e_VEEI_e_gardanse()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb", "INSERT INTO DB_HE_Estructuras_locales (sNome, boolTipoZona, bool_SistemaControl1, bool_SistemaControl2, bool_SistemaControl3, bool_SistemaControl4) VALUES ('Oficina', 0, 0, 0, 0, 0)")
        Using f As New CTE.Form_DB_HE
            f.oconn_P = p
            f.oconn_G = BD_temporal.Copia("General.mdb")
            f.oconn_CAT = BD_temporal.Copia("CAT.mdb")
            f.ruta_proyecto = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
            f.add_idioma("galego")
            f.Show()
            Atopar(Of RadioButton)(f, "quavirix_aplicacion_limitacion_eficiencia_iluminacion_si").Checked = True
            Atopar(Of Control)(f, "tb_Lonxitude").Text = "10"
            Atopar(Of Control)(f, "tb_Anchura").Text = "5"
            Atopar(Of Control)(f, "tb_distanciaLuminarias").Text = "2"
            Atopar(Of Control)(f, "tb_Em").Text = "500"
            Atopar(Of Control)(f, "tb_Potencia_total").Text = "250"
            Assert.Equal("50,00", Atopar(Of Label)(f, "lb_SuperficieLocal").Text)
            Assert.Equal("1,67", Atopar(Of Label)(f, "lb_KLocal").Text)
            Assert.Equal("1,00", Atopar(Of Label)(f, "lb_VEEI").Text)
            Atopar(Of Button)(f, "btn_Grabar").PerformClick()
        End Using
        Dim fila As DataRow = BD_temporal.Ler(p, "SELECT dSuperficie, iNumeroPuntos FROM DB_HE_Estructuras_locales").Rows(0)
        Assert.Equal(50.0, CDbl(fila(0)))
        Assert.Equal(9, CInt(fila(1)))
    End Sub

End Class
