Public Class ProyectoBasicoTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>
    ''' A program folder holding the report template that CAT.mdb names for the document (dir\nom.rtf),
    ''' with a project folder inside it; the current directory moves to the program folder.
    ''' </summary>
    Friend Shared Function Cartafoles(ByVal dir As String, ByVal nom As String, ByVal modelo As String) As String
        Dim programa As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim proxecto As String = IO.Path.Combine(programa, "proxecto")
        IO.Directory.CreateDirectory(programa & dir.Replace("\", IO.Path.DirectorySeparatorChar))
        IO.Directory.CreateDirectory(proxecto & dir.Replace("\", IO.Path.DirectorySeparatorChar))
        IO.File.WriteAllText(programa & dir.Replace("\", IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar & nom & ".rtf", "{\rtf1 " & modelo & "\par}")
        Environment.CurrentDirectory = programa
        Return proxecto
    End Function

    Friend Shared Function Xerado(ByVal proxecto As String, ByVal dir As String, ByVal nom As String) As String
        Return IO.File.ReadAllText(proxecto & dir.Replace("\", IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar & nom & "_gen.rtf")
    End Function

    Friend Shared Sub Premer(ByVal f As Form, ByVal boton As String)
        CType(f.Controls.Find(boton, True)(0), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub O_orzamento_garda_PEM_e_PEC_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Presupuesto", "Proy_Bas_orzamento_gal", "PEM @PEM!")

        Using f As New Proyecto_Basico.Form_Proy_Bas_orzamento
            f.conexion_p = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("Quavirix_orzamento_valores", True)(0), RadioButton).Checked = True
            f.Controls.Find("tb_gg", True)(0).Text = "13"
            f.Controls.Find("tb_bi", True)(0).Text = "6"
            f.Controls.Find("tb_iva", True)(0).Text = "21"
            f.Controls.Find("tb1", True)(0).Text = "100000"
            Premer(f, "btn_grabar_datos")
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT pem, pec FROM Presupuesto_basico")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("100000", t.Rows(0)("pem").ToString())
        Assert.Equal("143990", t.Rows(0)("pec").ToString())
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 21 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("PEM 100000", Xerado(proxecto, "\01 Memoria\Presupuesto", "Proy_Bas_orzamento_gal"))
    End Sub
    <Fact>
    Public Sub Os_datos_da_parcela_gardanse_e_dan_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_datos_finca_gal", "Datos da parcela")

        Using f As New Proyecto_Basico.Form_Proyecto_Basico_datos_finca
            f.oConn_P = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            f.Controls.Find("tb_superficie_parcela", True)(0).Text = "850"
            f.Controls.Find("tb_linde_N", True)(0).Text = "Rua Nova"
            Premer(f, "btn_grabar_datos")
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Superficie_parcela, Linde_norte FROM Pro_Nec_Dat_Fin")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(850.0, CDbl(t.Rows(0)("Superficie_parcela")))
        Assert.Equal("Rua Nova", t.Rows(0)("Linde_norte").ToString())
        Assert.Equal(4, BD_temporal.Ler(p, "SELECT * FROM datos_finca_lindes").Rows.Count)
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 13 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Datos da parcela", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_datos_finca_gal"))
    End Sub
    <Fact>
    Public Sub A_definicion_do_traballo_garda_o_texto_e_o_pon_no_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        ' The text goes in through the general template (Plantilla), at its mark.
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Plantilla", "Definicion: mem_texto_rtf_mem")

        Using f As New Proyecto_Basico.Form_Proyecto_Basico_def_trabajo
            f.oConn_P = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("TextControl_011", True)(0), controles.TextControl_01).TextControl.Text = "Vivenda unifamiliar"
            Premer(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 12 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.True(IO.File.Exists(proxecto & "/07 BD/Textos/Form_Proyecto_Basico_def_trabajo/TextControl_011"))
        Assert.Contains("Vivenda unifamiliar", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_def_trabajo_gal"))
    End Sub
    <Fact>
    Public Sub A_normativa_urbanistica_garda_os_parametros_e_o_planeamento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        ' With the program's assistance the document comes from the general template plantilla_B_T1.
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "plantilla_B_T1", "Planeamento: @planeamiento!")

        Using f As New Proyecto_Basico.Form_Proyecto_Basico_normativa_urbanistica
            f.oConn_P = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("Quavirix_01_asistencia", True)(0), RadioButton).Checked = True
            f.Controls.Find("tbPlaneamiento", True)(0).Text = "Plan xeral de Lugo"
            Dim altura As New Tipos_de_datos.Clase_parametro_urbanistico
            altura.Parametro = "Altura"
            altura.Normativa = "7 m"
            altura.Proxecto = "6,5 m"
            CType(f.Controls.Find("Control_lista_normativa_urbanistica", True)(0), controles.Control_lista_normativa_urbanistica).Engadir_elemento(altura)
            Premer(f, "btn_grabar_datos")
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Parametro, Normativa, Proyecto FROM Cumplimiento_Normativa_urb")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("Altura", t.Rows(0)("Parametro").ToString())
        Assert.Equal("6,5 m", t.Rows(0)("Proyecto").ToString())
        Assert.Contains("Planeamento: Plan xeral de Lugo", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "Proy_Basi_normativa_urbanistica_valencia_gal"))
    End Sub
    <Fact>
    Public Sub O_equipamento_urbano_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_equipamiento_urbano_gal", "Capitulo 58")

        Using f As New Proyecto_Basico.Form_Proyecto_Basico_equipamiento_urbano
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Premer(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 58 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Capitulo 58", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_equipamiento_urbano_gal"))
    End Sub

    <Fact>
    Public Sub As_servidumes_aparentes_gardan_o_seu_estado_e_dan_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Plantilla", "Capitulo 59")

        Using f As New Proyecto_Basico.Form_Proyecto_Basico_servidumbres_aparentes
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Premer(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 59 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Capitulo 59", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_servidumbres_aparentes_gal"))
    End Sub

    <Fact>
    Public Sub A_solucion_adoptada_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Plantilla", "Capitulo 15")

        Using f As New Proyecto_Basico.Form_solucion_adoptada
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Premer(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 15 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Capitulo 15", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "solucion_adoptada_gal"))
    End Sub

    <Fact>
    Public Sub O_cumprimento_do_CTE_garda_o_seu_estado_e_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Plantilla", "Capitulo 91")

        Using f As New Proyecto_Basico.Form_cumplimiento_CTE
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Premer(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 91 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Capitulo 91", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "cumplimiento_CTE_gal"))
    End Sub

    <Fact>
    Public Sub Os_requisitos_basicos_gardan_o_seu_estado_e_dan_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Plantilla", "Capitulo 82")

        Using f As New Proyecto_Basico.Form_Proy_Basico_requisitos_basicos
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Premer(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 82 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Capitulo 82", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "Proy_Basico_requisitos_basicos_gal"))
    End Sub

    <Fact>
    Public Sub Os_antecedentes_gardan_o_seu_estado_e_dan_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_antecendentes_gal", "Capitulo 67")

        Using f As New Proyecto_Basico.Form_Proyecto_Basico_antecendentes
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Premer(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 67 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Capitulo 67", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_antecendentes_gal"))
    End Sub

    <Fact>
    Public Sub A_finca_e_o_seu_contorno_gardan_o_seu_estado_e_dan_o_seu_documento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Proy_Basico_definicion_finca_e_entorno_gal", "Capitulo 68")

        Using f As New Proyecto_Basico.Form_Proy_Basico_definicion_finca_e_entorno
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Premer(f, "btn_grabar_datos")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 68 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Capitulo 68", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "Proy_Basico_definicion_finca_e_entorno_gal"))
    End Sub

    <Fact>
    Public Sub A_habitabilidade_das_vivendas_garda_o_seu_estado_e_da_o_seu_documento()
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_habitabilidad_viviendas_galicia_gal", "Capitulo 27")
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        BD_temporal.Executar(p, "INSERT INTO Datos_Proyecto (nombre_proy, direccion, municipio, provincia, ruta_proyecto) VALUES ('Casa', 'Rua Nova', 'Lugo', 'Lugo', ?)", proxecto)
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")

        Using f As New Proyecto_Basico.Form_Proyecto_Basico_habitabilidad_viviendas_galicia
            f.oConn_P = p
            f.oConn_G = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            Premer(f, "boton_grabar")
        End Using

        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 27 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Capitulo 27", Xerado(proxecto, "\01 Memoria\Expositiva y descriptiva", "Proyecto_Basico_habitabilidad_viviendas_galicia_gal"))
    End Sub
    <Fact>
    Public Sub O_programa_de_necesidades_garda_os_locais_de_cada_planta()
        Dim proxecto As String = Cartafoles("\01 Memoria\Expositiva y descriptiva", "Proy_Basico_programa_necesidades_gal", "Programa")
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        BD_temporal.Executar(p, "INSERT INTO Datos_Proyecto (num_plantas, num_sotanos, ruta_proyecto) VALUES (1, 0, ?)", proxecto)
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")

        Using f As New Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades(p, p, cat)
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            ' The first room row of the ground floor: its name box, left of its area box.
            Dim superficie As controles.Textbox_num = Nothing
            Dim pila As New Stack(Of Control)
            pila.Push(f)
            While pila.Count > 0 AndAlso superficie Is Nothing
                Dim c As Control = pila.Pop()
                If TypeOf c Is controles.Textbox_num AndAlso c.Location = New Drawing.Point(232, 0) Then superficie = CType(c, controles.Textbox_num)
                For Each h As Control In c.Controls
                    pila.Push(h)
                Next
            End While
            Dim nome As Control = superficie.Parent.GetChildAtPoint(New Drawing.Point(20, 2))
            nome.Text = "Cocina"
            Premer(f, "btn_grabar_datos")
        End Using

        Dim t As DataTable = BD_temporal.Ler(p, "SELECT id_nivel, nombre_local, superficie_local FROM Pro_Nec_Niv_Loc_Tab")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("Cocina", t.Rows(0)("nombre_local").ToString())
        Assert.Equal(1, BD_temporal.Ler(p, "SELECT * FROM estados WHERE ID_FORM = 14 AND ID_IDIOMA = 1 AND ESTADO = 1").Rows.Count)
    End Sub
    <Fact>
    Public Sub Axustar_o_PEC_escala_os_capitulos_do_orzamento()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb")
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Dim proxecto As String = Cartafoles("\01 Memoria\Presupuesto", "Proy_Bas_orzamento_gal", "PEM @PEM!")

        Using f As New Proyecto_Basico.Form_Proy_Bas_orzamento
            f.conexion_p = p
            f.oConn_Cat = cat
            f.ruta_proyecto = proxecto
            f.add_idioma("galego")
            f.Show()
            CType(f.Controls.Find("Quavirix_orzamento_valores", True)(0), RadioButton).Checked = True
            f.Controls.Find("tb_gg", True)(0).Text = "13"
            f.Controls.Find("tb_bi", True)(0).Text = "6"
            f.Controls.Find("tb_iva", True)(0).Text = "21"
            f.Controls.Find("tb1", True)(0).Text = "100000"
            ' The wanted PEC is asked in a box: twice the present one doubles every chapter.
            Dim reloxo As New Timer With {.Interval = 50}
            AddHandler reloxo.Tick, Sub()
                                        For Each aberto As Form In Application.OpenForms
                                            If aberto IsNot f Then
                                                reloxo.Stop()
                                                For Each c As Control In aberto.Controls
                                                    If TypeOf c Is TextBox Then c.Text = "287980"
                                                Next
                                                aberto.DialogResult = DialogResult.OK
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            reloxo.Start()
            Dim axustar As LinkLabel = CType(f.Controls.Find("linkAjustarPEC", True)(0), LinkLabel)
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(axustar, New Object() {New LinkLabelLinkClickedEventArgs(axustar.Links(0))})
            Assert.Equal("200000", f.Controls.Find("tb1", True)(0).Text)
            Assert.Equal("287980", f.Controls.Find("lb_Pec", True)(0).Text)
        End Using
    End Sub
End Class
