Imports System.Windows.Forms
Imports Xunit

Public Class CTE_SITests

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
        Environment.CurrentDirectory = programa
        Return proxecto
    End Function

    Private Shared Function Atopar(Of T As Control)(ByVal c As Control, ByVal nome As String) As T
        Return CType(c.Controls.Find(nome, True)(0), T)
    End Function

    Private Shared Sub Premer_boton(ByVal f As Control, ByVal nome As String)
        Atopar(Of Button)(f, nome).PerformClick()
    End Sub

    Private Shared Function Estados(ByVal p As OleDb.OleDbConnection, ByVal id_form As Integer, ByVal estado As Integer) As Integer
        Return BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = ? AND ESTADO = ?", id_form, estado).Rows.Count
    End Function

    <Fact>
    Public Sub Os_sectores_de_incendio_gardanse_e_volven_ao_abrir()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "DB_SI_gal", "DB SI")

        Using f As New CTE.Form_Codigo_Tecnico_DB_SI
            f.conexionP = p
            f.conexionCat = cat
            f.Ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Dim sectores As CTE.Control_sectores = Atopar(Of CTE.Control_sectores)(f, "Ctrl_sectores")
            BD_temporal.Premer(sectores, "Lkl_engadir")
            Atopar(Of TextBox)(sectores, "Txt_01").Text = "Vivendas"
            Atopar(Of TextBox)(sectores, "Txt_02").Text = "250"
            Atopar(Of RadioButton)(f, "Quavirix_P01_Si").Checked = True
            Premer_boton(f, "btn_grabar_datos")
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Nome, Superficie FROM DB_SI_Sectores")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("Vivendas", t.Rows(0)("Nome").ToString())
        Assert.Equal(250.0, CDbl(t.Rows(0)("Superficie")))
        Assert.Equal(1, Estados(p, 65, 1))
        Assert.Contains("DB SI", IO.File.ReadAllText(proxecto & "/01 Memoria/Justificativa/DB_SI_gal_gen.rtf"))

        Using f As New CTE.Form_Codigo_Tecnico_DB_SI
            f.conexionP = p
            f.conexionCat = cat
            f.Ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Dim sectores As CTE.Control_sectores = Atopar(Of CTE.Control_sectores)(f, "Ctrl_sectores")
            Assert.Equal("Vivendas", sectores.Elementos.sectores(0).Nome)
        End Using
    End Sub

    <Fact>
    Public Sub Unha_porta_para_mais_de_50_persoas_cumpre_so_abatible_e_abrindo_cara_a_evacuacion()
        Dim rs As New Tipos_de_datos.Estructuras.Recintos_novos
        ReDim rs.Recintos(0)
        rs.Recintos(0).Nome_recinto = "Aula"
        rs.Recintos(0).iRecinto_num_persoas = 120
        Using c As New CTE.Control_portas_de_evacuacion
            c.Engadir_recinto(rs, 0)
            BD_temporal.Premer(c, "Lkl_engadir")
            Atopar(Of ComboBox)(c, "Cbx_recinto").SelectedIndex = 0
            Atopar(Of ComboBox)(c, "Cbx_tipo_de_porta").SelectedIndex = 1
            Dim porta As Tipos_de_datos.Estructuras.Porta_de_evacuacion = c.Portas_de_evacuacion.portas_de_evacuacion(0)
            Assert.Equal(120, porta.iOcupacion)
            Assert.Equal(Tipos_de_datos.Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_200, porta.eNum_persoas_porta_de_evacuacion)
            Assert.False(porta.bCumpre_requisitos)

            Atopar(Of ComboBox)(c, "Cbx_tipo_de_porta").SelectedIndex = 0
            Atopar(Of CheckBox)(c, "Ckb_abre_no_sentido").Checked = True
            Assert.True(c.Portas_de_evacuacion.portas_de_evacuacion(0).bCumpre_requisitos)
        End Using
    End Sub

    <Fact>
    Public Sub O_ancho_minimo_dun_elemento_de_evacuacion_segue_a_sua_formula()
        Using c As New CTE.Control_elemento_de_evacuacion_datos_DB_SI
            Dim e As New Tipos_de_datos.Estructuras.Elemento_de_evacuacion
            e.eTipo_elemento_de_evacuacion = Tipos_de_datos.Enumerados.Tipos_elementos_de_evacuacion.Porta
            c.Elemento_de_evacuacion = e
            Atopar(Of TextBox)(c, "Txt_P").Text = "100"
            Assert.Equal(0.8, c.Elemento_de_evacuacion.dAnchura)
            Atopar(Of TextBox)(c, "Txt_P").Text = "300"
            Assert.Equal(1.5, c.Elemento_de_evacuacion.dAnchura)

            e.eTipo_elemento_de_evacuacion = Tipos_de_datos.Enumerados.Tipos_elementos_de_evacuacion.Escaleira_protexida
            c.Elemento_de_evacuacion = e
            Atopar(Of TextBox)(c, "Txt_E").Text = "400"
            Atopar(Of TextBox)(c, "Txt_S").Text = "40"
            Assert.Equal(1.75, c.Elemento_de_evacuacion.dAnchura)
        End Using
    End Sub

    ''' <summary>
    ''' The DB-SU window's designer code is one very large method: as in the program, where it runs on the main thread,
    ''' the window is built on a thread with the main thread's 8 MB stack, not on the runner's smaller one.
    ''' </summary>
    Private Shared Sub No_fio_principal(ByVal proba As Action)
        Dim erro As Exception = Nothing
        Dim fio As New Threading.Thread(Sub()
                                            Try
                                                proba()
                                            Catch ex As Exception
                                                erro = ex
                                            End Try
                                        End Sub, 8 * 1024 * 1024)
        fio.SetApartmentState(Threading.ApartmentState.STA)
        fio.Start()
        fio.Join()
        If erro IsNot Nothing Then Throw New Exception(erro.Message, erro)
    End Sub

    <Fact>
    Public Sub O_DB_SU_garda_as_respostas_e_o_estado()
        No_fio_principal(Sub()
            Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
            Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
            Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "plantilla_DB_SI", "DB SU")

            Using f As New CTE.Form_Codigo_Tecnico_DB_SU
                f._conexionP = p
                f._conexionCat = cat
                f._ruta_proxecto = proxecto
                f.add_idioma("galego")
                f.Show()
                Atopar(Of RadioButton)(f, "Quavirix_P01_No").Checked = True
                Premer_boton(f, "btn_Grabar")
            End Using

            Assert.Equal(1, Estados(p, 62, 1))
            Assert.NotEqual(0, BD_temporal.Ler(p, "SELECT * FROM Form_Codigo_Tecnico_DB_SU_controis").Rows.Count)
                         End Sub)
    End Sub

    <Fact>
    Public Sub O_risco_de_raio_do_DB_SU_sae_da_densidade_de_raios_do_lugar()
        No_fio_principal(Sub()
            Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb", "INSERT INTO Datos_localizacion (Raios_por_Km2) VALUES (2)")
            Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
            Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "plantilla_DB_SI", "DB SU")

            Using f As New CTE.Form_Codigo_Tecnico_DB_SU
                f._conexionP = p
                f._conexionCat = cat
                f._ruta_proxecto = proxecto
                f.add_idioma("galego")
                f.Show()
                ' Ne = Ng Ae C1 / 10^6: 2 strikes/km2, 5000 m2, isolated building (C1 = 2).
                Atopar(Of ComboBox)(f, "Ccf_P35_01").SelectedIndex = 3
                Atopar(Of TextBox)(f, "Txt_P35_Ae").Text = "5000"
                Assert.Equal(Format(0.02, "#0.0000"), Atopar(Of TextBox)(f, "Txt_P35_Ne").Text)
            End Using
                         End Sub)
    End Sub

    <Fact>
    Public Sub O_DB_SE_garda_o_texto_e_o_estado()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "plantilla_DB_SI", "DB SE")

        Using f As New CTE.Form_Codigo_Tecnico_DB_SE
            f._conexionP = p
            f._conexionCat = cat
            f._ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("TextControl_011", True)(0), controles.TextControl_01).TextControl.Text = "Estrutura de formigon"
            Premer_boton(f, "btn_Grabar")
        End Using

        Assert.Equal(1, Estados(p, 89, 1))
        Assert.Contains("Estrutura de formigon", IO.File.ReadAllText(proxecto & "/07 BD/Textos/Form_Codigo_Tecnico_DB_SE/TextControl_011"))
    End Sub

    <Fact>
    Public Sub O_DB_HR_pon_o_texto_no_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Justificativa", "Plantilla", "Ruido: mem_texto_rtf_mem")

        Using f As New CTE.Form_DB_HR
            f.oConn_P = p
            f.oConn_Cat = cat
            f.ruta_proxecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("TextControl_011", True)(0), controles.TextControl_01).TextControl.Text = "Illamento acustico"
            Premer_boton(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, Estados(p, 126, 1))
        Assert.Contains("Illamento acustico", IO.File.ReadAllText(proxecto & "/01 Memoria/Justificativa/DB_HR_gal_gen.rtf"))
    End Sub
End Class
