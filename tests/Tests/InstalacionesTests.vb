Public Class InstalacionesTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Private Shared Sub Perder_o_foco(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub As_telecomunicacions_dimensionan_o_recinto_polo_numero_de_vivendas()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\01 Memoria\Justificativa", "instal_teleco_gal", "Recinto @dimensiones!, tubos @num_tubos!")

        Using f As New Instalaciones.frm_instal_teleco(1)
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("Quavirix_01_asistencia", True)(0), RadioButton).Checked = True
            Dim vivendas As Control = f.Controls.Find("Tb_num_viviendas", True)(0)
            vivendas.Text = "30"
            Perder_o_foco(vivendas)
            ProyectoBasicoTests.Premer(f, "WinButton1")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 37 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Recinto 600x600x800, tubos 5", ProyectoBasicoTests.Xerado(proxecto, "\01 Memoria\Justificativa", "instal_teleco_gal"))
    End Sub
    <Fact>
    Public Sub A_auga_fria_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\01 Memoria\Justificativa", "instal_aguaf_gal", "Auga fria")

        Using f As New Instalaciones.frm_instal_aguaf(1)
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("Quavirix_01_asistencia", True)(0), RadioButton).Checked = True
            ProyectoBasicoTests.Premer(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 32 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Auga fria", ProyectoBasicoTests.Xerado(proxecto, "\01 Memoria\Justificativa", "instal_aguaf_gal"))
    End Sub

    <Fact>
    Public Sub A_electricidade_garda_as_seccions_dos_condutores()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\01 Memoria\Justificativa", "instal_electricidad_gal", "Electricidade")

        Using f As New Instalaciones.frm_instal_electricidad(1)
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("Quavirix_01_asistencia", True)(0), RadioButton).Checked = True
            Dim acometida As Instalaciones.Ctrl_seccion_item = CType(f.Controls.Find("Ctrl_seccion_item_01", True)(0), Instalaciones.Ctrl_seccion_item)
            acometida.Tipo_de_conductor = "Cobre"
            acometida.Seccion = "16"
            ProyectoBasicoTests.Premer(f, "WinButton1")
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Acometida_con, Acometida_sec FROM Ins_Ele_Con_Sec_Tab")
        Assert.Equal("Cobre", t.Rows(0)("Acometida_con").ToString())
        Assert.Equal("16", t.Rows(0)("Acometida_sec").ToString())
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 36 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Electricidade", ProyectoBasicoTests.Xerado(proxecto, "\01 Memoria\Justificativa", "instal_electricidad_gal"))
    End Sub
    ''' <summary>Answers the next modal window of type T that the code opens, then closes it with OK.</summary>
    Private Shared Sub Responder(Of T As Form)(ByVal resposta As Action(Of T))
        Dim reloxo As New Timer With {.Interval = 50}
        AddHandler reloxo.Tick, Sub()
                                    For Each aberto As Form In Application.OpenForms
                                        If TypeOf aberto Is T Then
                                            reloxo.Stop()
                                            resposta(CType(aberto, T))
                                            aberto.DialogResult = DialogResult.OK
                                            Exit For
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
    End Sub

    <Fact>
    Public Sub A_auga_quente_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\01 Memoria\Justificativa", "Auga_Quente_gal", "Auga quente")

        Using f As New Instalaciones.frm_instal_aguacalsan(1)
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("Quavirix_01_asistencia", True)(0), RadioButton).Checked = True
            ProyectoBasicoTests.Premer(f, "WinButton1")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 33 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Auga quente", ProyectoBasicoTests.Xerado(proxecto, "\01 Memoria\Justificativa", "Auga_Quente_gal"))
    End Sub

    <Fact>
    Public Sub O_saneamento_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\01 Memoria\Justificativa", "instal_saneamiento_gal", "Saneamento")

        Using f As New Instalaciones.frm_instal_saneamiento(1)
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("Quavirix_01_asistencia", True)(0), RadioButton).Checked = True
            ProyectoBasicoTests.Premer(f, "WinButton1")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 34 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Saneamento", ProyectoBasicoTests.Xerado(proxecto, "\01 Memoria\Justificativa", "instal_saneamiento_gal"))
    End Sub

    <Fact>
    Public Sub A_proteccion_contra_incendios_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = ProyectoBasicoTests.Cartafoles("\01 Memoria\Justificativa", "instal_cpi_gal", "Proteccion contra incendios")

        Using f As New Instalaciones.frm_instal_cpi(1)
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("Quavirix_01_asistencia", True)(0), RadioButton).Checked = True
            ProyectoBasicoTests.Premer(f, "WinButton1")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 26 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Proteccion contra incendios", ProyectoBasicoTests.Xerado(proxecto, "\01 Memoria\Justificativa", "instal_cpi_gal"))
    End Sub

    <Fact>
    Public Sub A_calefaccion_conta_os_elementos_do_emisor_polas_perdas_do_local()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Datos_Proyecto (num_plantas, num_sotanos) VALUES (1, 0)",
            "INSERT INTO Pro_Nec_Niv_Loc_Tab (id, id_nivel, nombre_local, superficie_local) VALUES (1, 0, 'Salon', '20')")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")

        Using f As New Instalaciones.frm_instal_calefaccion_CTE(1, p, p, cat)
            f.ruta_proyecto = ProyectoBasicoTests.Cartafoles("\01 Memoria\Justificativa", "instal_calefaccion_CTE_gal", "Calefaccion")
            f.add_idioma("galego")
            f.Show()
            ' 20 degrees inside, 0 outside: a wall of 50 m2 with U = 1 to the south loses 1.1 x 1000 W.
            CType(f.Controls.Find("panel_locales", True)(0).Controls(0), controles.control_locales_calefaccion).ck.Checked = True
            Dim local As controles.control_perdidas_local = CType(f.Controls.Find("Panel_perdidas", True)(0).Controls(0), controles.control_perdidas_local)
            Responder(Of Instalaciones.frm_calefaccion_perdidas_CTE)(Sub(perdas)
                                                                       ReDim perdas.array_cerramientos(0)
                                                                       perdas.array_cerramientos(0).sNombre_cerr = "Muro"
                                                                       perdas.array_cerramientos(0).dKc = 1
                                                                       perdas.array_cerramientos(0).dSuperficie = 50
                                                                       perdas.array_cerramientos(0).sOrientacion = "S"
                                                                       perdas.array_cerramientos(0).iExterior = 2
                                                                       perdas.dRenovaciones = 0
                                                                   End Sub)
            local.btn_perdida.PerformClick()
            Assert.Equal("1100", local.txt_perdidas.Text)
            ' 110 W an element: 1100 W take exactly ten.
            Responder(Of Instalaciones.frm_calefaccion_emisores)(Sub(emisor)
                                                                  emisor.nombre_radiador = "Radiador 110"
                                                                  emisor.dW_emitidos = 110
                                                              End Sub)
            local.btn_emisor.PerformClick()
            Assert.Equal("Radiador 110", local.txt_emisores.Text)
            Assert.Equal("10", local.txt_num_elementos.Text)
        End Using
    End Sub
End Class
