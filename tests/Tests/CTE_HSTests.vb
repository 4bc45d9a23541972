Imports System.Windows.Forms
Imports Xunit

Public Class CTE_HSTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>A program folder holding the template dir\nom.rtf, with a project folder inside it.</summary>
    Private Shared Function Cartafoles(ByVal dir As String, ByVal nom As String, ByVal modelo As String) As String
        Dim programa As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim proxecto As String = IO.Path.Combine(programa, "proxecto")
        Dim d As String = dir.Replace("\", IO.Path.DirectorySeparatorChar)
        IO.Directory.CreateDirectory(programa & d)
        IO.Directory.CreateDirectory(proxecto & d)
        IO.File.WriteAllText(programa & d & IO.Path.DirectorySeparatorChar & nom & ".rtf", "{\rtf1 " & modelo & "\par}")
        ' The section's text also goes into the whole HS document, made from its own template.
        IO.File.WriteAllText(programa & d & IO.Path.DirectorySeparatorChar & "plantilla_DB_SI.rtf", "{\rtf1 DB HS\par}")
        Environment.CurrentDirectory = programa
        Return proxecto
    End Function

    Private Shared Function Atopar(Of T As Control)(ByVal c As Control, ByVal nome As String) As T
        Return CType(c.Controls.Find(nome, True)(0), T)
    End Function

    Private Shared Function Estados(ByVal p As OleDb.OleDbConnection, ByVal id_form As Integer, ByVal estado As Integer) As Integer
        Return BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = ? AND ESTADO = ?", id_form, estado).Rows.Count
    End Function

    <Fact>
    Public Sub O_HS2_garda_as_fraccions_do_almacenamento_inmediato_e_o_estado()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "plantilla_B_T2", "HS2")

        Using f As New CTE.Form_Codigo_Tecnico_DB_HS_S2
            f._conexionP = p
            f._conexionCat = cat
            f._ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Atopar(Of TextBox)(f, "Txt_ocupacion").Text = "4"
            Assert.Equal(4.0, Atopar(Of CTE.Control_almacens)(f, "Ctrl_almacens").Ocupacion)
            Atopar(Of Button)(f, "btn_Grabar").PerformClick()
        End Using

        Assert.Equal(5, BD_temporal.Ler(p, "SELECT * FROM DB_HS_Fraccions_E_A_I").Rows.Count)
        Assert.Equal(1, Estados(p, 101, 1))
    End Sub

    <Fact>
    Public Sub O_HS3_que_non_e_de_aplicacion_garda_o_seu_estado_e_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "plantilla_B_T2", "HS3")

        Using f As New CTE.Form_Codigo_Tecnico_DB_HS_S3
            f._conexionP = p
            f._conexionCat = cat
            f._ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Atopar(Of RadioButton)(f, "Quavirix_P01_01_No").Checked = True
            Atopar(Of Button)(f, "btn_grabar_datos").PerformClick()
        End Using

        Assert.Equal(1, Estados(p, 102, 1))
        Assert.True(IO.File.Exists(proxecto & "/01 Memoria/Justificativa/DB_HS_S3_gal_gen.rtf"))
        Assert.NotEqual(0, BD_temporal.Ler(p, "SELECT * FROM Form_Codigo_Tecnico_DB_HS_S3_controis").Rows.Count)
    End Sub

    <Fact>
    Public Sub O_HS4_garda_as_respostas_e_o_estado()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "plantilla_B_T2", "HS4")

        Using f As New CTE.Form_Codigo_Tecnico_DB_HS_S4
            f._conexionP = p
            f._conexionCAT = cat
            f._ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Atopar(Of RadioButton)(f, "Quavirix_P01_01_Si").Checked = True
            Atopar(Of Button)(f, "btn_grabar_datos").PerformClick()
        End Using

        Assert.Equal(1, Estados(p, 103, 1))
        Dim t As DataTable = BD_temporal.Ler(p, "SELECT VALOR FROM Form_Codigo_Tecnico_DB_HS_S4_controis WHERE NOME_CONTROL LIKE '%Quavirix_P01_01_Si'")
        Assert.Equal(1, t.Rows.Count)
    End Sub

    <Fact>
    Public Sub Unha_fachada_toma_a_exposicion_ao_vento_e_o_grao_minimo_do_seu_sitio()
        Using c As New CTE.Control_fachadas
            c.Fachadas = New Tipos_de_datos.Estructuras.Item_fachadas
            BD_temporal.Premer(c, "Lkl_Engadir")
            Atopar(Of ComboBox)(c, "Ccf_tipo_terreo").SelectedIndex = 4
            Atopar(Of ComboBox)(c, "Ccf_zona_eolica").SelectedIndex = 2
            Atopar(Of ComboBox)(c, "Ccf_altura_edificio").SelectedIndex = 1
            Atopar(Of ComboBox)(c, "Ccf_zona_pluviometrica_promedios").SelectedIndex = 1
            Assert.Equal("V2", Atopar(Of TextBox)(c, "Txt_grado_de_exposicion_ao_vento").Text)
            Assert.Equal("4", c.Fachadas.Fachadas(0).sGrao_impermeabilidade_CTE)
        End Using
    End Sub
    <Fact>
    Public Sub O_HS1_garda_os_muros_e_o_estado_do_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "plantilla_B_T2", "HS1")

        Using f As New CTE.Form_Codigo_Tecnico_DB_HS
            f._conexionP = p
            f._conexionCat = cat
            f._ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Dim ms As New Tipos_de_datos.Estructuras.Item_muros
            ReDim ms.Muros(0)
            ms.Muros(0).Nome_muro = "Muro de soto"
            Atopar(Of CTE.Control_muros)(f, "Control_muros").Muros = ms
            Atopar(Of RadioButton)(f, "Quavirix_P03_01_No").Checked = True
            Atopar(Of Button)(f, "btn_Grabar").PerformClick()
        End Using

        Assert.Equal(1, Estados(p, 88, 1))
        Assert.True(IO.File.Exists(proxecto & "/01 Memoria/Justificativa/DB_HS_S1_gal_gen.rtf"))
        Assert.Equal("Muro de soto", BD_temporal.Ler(p, "SELECT Nome_muro FROM DB_HS_Muros").Rows(0)(0).ToString())
    End Sub

    <Fact>
    Public Sub O_documento_HS_garda_a_aplicacion_e_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "plantilla_B_T2", "HS")

        Using f As New CTE.FCodigo_Tecnico_DB_HS
            f._conexionP = p
            f._conexionCat = cat
            f._ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Atopar(Of RadioButton)(f, "Quavirix_P01_No").Checked = True
            Atopar(Of Button)(f, "btn_Grabar").PerformClick()
        End Using

        Assert.Equal(1, Estados(p, 88, 1))
        Assert.NotEqual(0, BD_temporal.Ler(p, "SELECT * FROM FCodigo_Tecnico_DB_HS_controis").Rows.Count)
    End Sub
End Class
