Imports System.Windows.Forms

''' <summary>
''' The basic-project windows (ProyectoBasico) as a user reaches them: a new work, the stage menu's link, values typed into the
''' window, Grabar, the window reopened, and the document generated from the shipped templates.
''' </summary>
Public Class ProyectoBasicoTests
    Implements IDisposable

    Private ReadOnly principal As New Programa

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
    End Sub

    Private Shared Function Caixa(ByVal f As Control, ByVal nome As String) As Control
        Return Programa.Control(f, nome)
    End Function

    ''' <summary>The document the window generated last in the work's folder dir (nom_idioma_gen.rtf).</summary>
    Private Function Xerado_na_obra(ByVal dir As String, ByVal nom As String) As String
        Return Programa.Documento(IO.Directory.GetFiles(principal.ruta & dir, nom & "_*_gen.rtf")(0))
    End Function

    ''' <summary>Visualizar shows the window's document dir\nom_esp_gen.rtf in the viewer.</summary>
    Private Sub Visualizado(ByVal f As Form, ByVal boton As String, ByVal dir As String, ByVal nom As String)
        Premer(f, boton)
        Dim visor As VisualizadorRTF.visualizadorRTF = principal.f.MdiChildren.OfType(Of VisualizadorRTF.visualizadorRTF)().LastOrDefault()
        Assert.NotNull(visor)
        Assert.Equal(IO.Path.GetFullPath(principal.ruta & dir & "/" & nom & "_esp_gen.rtf"), IO.Path.GetFullPath(visor.fichero.Replace("\", "/")))
    End Sub

    ''' <summary>The name and area boxes of one level's room rows, top to bottom.</summary>
    Friend Shared Function Locais(ByVal f As Form, ByVal nivel As Integer) As Control()
        Return Caixa(f, "Panel2_" & nivel).Controls.Cast(Of Control)().OrderBy(Function(c) c.Top * 1000 + c.Left).ToArray()
    End Function

    <Fact>
    Public Sub O_programa_de_necesidades_garda_os_locais_de_cada_planta_e_os_pon_todos_no_documento()
        principal.Novo_proxecto("Obra do programa")
        ' The structural system saved first leaves its levels without areas.
        Premer(principal.Abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado"), "btn_grabar_datos")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel14")
        Dim nomes(,) As String = {{"Cociña", "Salón & comedor"}, {"Dormitorio", "Baño"}}
        For nivel As Integer = 0 To 1
            For n As Integer = 0 To 1
                Locais(f, nivel)(2 * n).Text = nomes(nivel, n)
                Locais(f, nivel)(2 * n + 1).Text = (10 + nivel * 2 + n).ToString
            Next
        Next
        ' A room named without its area is saved too (before: Grabar lost every room of its level).
        Locais(f, 0)(4).Text = "Trasteiro"
        ' The ground floor's built area, typed and left (its box is above the computable one).
        Dim construida As Control = Caixa(f, "Panel_0").Controls.OfType(Of controles.Textbox_num)().OrderBy(Function(c) c.Top).First()
        construida.Text = "30"
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(construida, {EventArgs.Empty})
        Premer(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel14")
        Assert.Equal("Dormitorio", Locais(f, 1)(0).Text)
        Assert.Equal("13", Locais(f, 1)(3).Text)
        Assert.Equal("Salón & comedor", Locais(f, 0)(2).Text)
        Assert.Equal("Trasteiro", Locais(f, 0)(4).Text)
        ' The columns' headings name them: the rooms and their useful areas.
        Assert.Equal({"Locales", "Superficie útil"}, {Caixa(f, "label_titulo").Text, Caixa(f, "label_titulo2").Text})
        Visualizado(f, "Btn_visualizar", "/01 Memoria/Expositiva y descriptiva", "Proy_Basico_programa_necesidades")
        Dim documento As String = Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proy_Basico_programa_necesidades")
        Assert.InRange(documento.IndexOf("{\b Programa de necesidades}\par"), 0, documento.IndexOf("Coci\'f1a"))
        For Each nome As String In {"Coci\'f1a", "Sal\'f3n & comedor", "Dormitorio", "Ba\'f1o"}
            Assert.Contains(nome, documento)
        Next
        ' The installations read the programme's totals: fire protection shows them.
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel19")
        Assert.Equal("46", Caixa(f, "lb_sup_util").Text)
        Assert.Equal("30", Caixa(f, "lb_sup_construida").Text)
        ' The first floor's built and computable totals typed and left, and the window closed without Grabar: closing saves them.
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel14")
        Dim totais As Control() = Caixa(f, "Panel_1").Controls.OfType(Of controles.Textbox_num)().OrderBy(Function(c) c.Top).ToArray()
        For n As Integer = 0 To 1
            totais(n).Text = (40 - 20 * n).ToString
            GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(totais(n), {EventArgs.Empty})
        Next
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel14")
        Assert.Equal({"40", "20"}, Caixa(f, "Panel_1").Controls.OfType(Of controles.Textbox_num)().OrderBy(Function(c) c.Top).Select(Function(c) c.Text))
        ' Counts typed in the window: a basement and a third floor get their level panels, and their rooms are saved.
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel14")
        Caixa(f, "Txt_num_sotos").Text = "1"
        Caixa(f, "Txt_num_plantas").Text = "3"
        Locais(f, 0)(0).Text = "Garaxe"
        Locais(f, 0)(1).Text = "20"
        Locais(f, 3)(0).Text = "Faiado"
        Locais(f, 3)(1).Text = "8"
        ' The first floor (now level 2) gets a built area above its rooms, so the save's check lets it through.
        construida = Caixa(f, "Panel_2").Controls.OfType(Of controles.Textbox_num)().OrderBy(Function(c) c.Top).First()
        construida.Text = "30"
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(construida, {EventArgs.Empty})
        Assert.Empty(CTE_HETests.Avisos(Sub() Premer(f, "btn_grabar_datos")))
        Assert.Matches("(?s)Garaxe.*Coci\\'f1a.*Dormitorio.*Faiado", Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proy_Basico_programa_necesidades"))
        ' In Galician the levels' built total is labelled in Galician, relabelled in the open window and on reopening.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Contains("Total construída", Caixa(f, "Panel_0").Controls.OfType(Of Label)().Select(Function(l) l.Text))
        ' The building's drawing names the basement typed above in Galician too.
        Assert.Contains("Soto -1", Caixa(f, "Pnl_grafico").Controls.OfType(Of Button)().Select(Function(c) c.Text))
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel14")
        Assert.Contains("Total construída", Caixa(f, "Panel_0").Controls.OfType(Of Label)().Select(Function(l) l.Text))
        ' The floors' list beside them speaks Galician too.
        Assert.Equal("Engadir", Caixa(Caixa(f, "Ctrl_plantas"), "Lkl_Engadir").Text)
        Assert.Equal("Superficie total construída", Caixa(Caixa(f, "Ctrl_plantas"), "Label4").Text)
        ' The fire protection sheet's link to the programme opens it in Galician too.
        Programa.Clic(Caixa(Caixa(principal.Volver_abrir("lb_proyecto_basico", "LinkLabel19"), "Control_ir_a_01"), "Lbl_axuda"))
        Dim desde_incendios As Form = principal.f.MdiChildren.OfType(Of Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades)().Single()
        Assert.Equal("Seguinte", Caixa(desde_incendios, "LinkLabel_siguiente").Text)
        desde_incendios.Close()
        ' The prior study's programme labels it alike, on opening and when the language changes with it open.
        f = principal.Volver_abrir("lb_estudio_previo", "LinkLabel14")
        Assert.Contains("Total construída", Caixa(f, "Panel_0").Controls.OfType(Of Label)().Select(Function(l) l.Text))
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.Contains("Total construida", Caixa(f, "Panel_0").Controls.OfType(Of Label)().Select(Function(l) l.Text))
    End Sub

    <Fact>
    Public Sub Baleirar_a_superficie_construida_dunha_planta_non_garda_a_anterior()
        principal.Novo_proxecto("Obra sen superficie")
        ' In the prior study's programme and in the basic project's, the ground floor's built area typed and left, then emptied and left.
        For Each etiqueta As String In {"lb_estudio_previo", "lb_proyecto_basico"}
            Dim f As Form = principal.Volver_abrir(etiqueta, "LinkLabel14")
            Dim construida As Control = Caixa(f, "Panel_0").Controls.OfType(Of controles.Textbox_num)().OrderBy(Function(c) c.Top).First()
            For Each valor As String In {"30", ""}
                construida.Text = valor
                GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(construida, {EventArgs.Empty})
            Next
            Premer(f, "btn_grabar_datos")
            ' Before: the emptied level's 30 stayed in its consolidated label and was saved.
            Assert.Equal(0.0, CDbl(BD_temporal.Ler(principal.P(), "SELECT total FROM Est_Niv_Tab WHERE id_nivel = 0").Rows(0)(0)))
        Next
    End Sub

    <Fact>
    Public Sub O_programa_de_necesidades_garda_outra_vez_o_local_que_sobe_ao_borrar_o_primeiro()
        principal.Novo_proxecto("Obra de dous locais")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel14")
        Locais(f, 0)(0).Text = "Cociña"
        Locais(f, 0)(2).Text = "Salón"
        Premer(f, "btn_grabar_datos")
        ' The first room blanked and saved: the second moves up, and a second Grabar keeps it (before: it deleted it).
        Locais(f, 0)(0).Text = ""
        Locais(f, 0)(1).Text = ""
        Premer(f, "btn_grabar_datos")
        Premer(f, "btn_grabar_datos")
        Assert.Equal("Salón", Locais(principal.Volver_abrir("lb_proyecto_basico", "LinkLabel14"), 0)(0).Text)
    End Sub

    <Fact>
    Public Sub O_programa_de_necesidades_do_estudo_previo_garda_outra_vez_o_local_que_sobe_ao_borrar_o_primeiro()
        principal.Novo_proxecto("Obra previa de dous locais")
        Dim f As Form = principal.Abrir("lb_estudio_previo", "LinkLabel14")
        Assert.IsType(Of Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades)(f)
        Locais(f, 0)(0).Text = "Cociña"
        Locais(f, 0)(2).Text = "Salón"
        Premer(f, "btn_grabar_datos")
        ' The first room's name cleared and saved: the second moves up, and a second Grabar keeps it (before: it deleted it).
        Locais(f, 0)(0).Text = ""
        Premer(f, "btn_grabar_datos")
        Premer(f, "btn_grabar_datos")
        Assert.Equal("Salón", Locais(principal.Volver_abrir("lb_estudio_previo", "LinkLabel14"), 0)(0).Text)
    End Sub

    <Fact>
    Public Sub A_finca_e_o_seu_contorno_recarga_as_suas_caixas_despois_dos_antecedentes()
        principal.Novo_proxecto("Obra da finca")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "Lkl_antecedentes")
        Caixa(f, "tb_parcelacion").Text = "P-12"
        Premer(f, "btn_grabar_datos")
        f = principal.Abrir("lb_proyecto_basico", "LinkLabel13")
        Caixa(f, "tb_superficie_parcela").Text = "850,5"
        Caixa(f, "tb_linde_N").Text = "Camiño real"
        Caixa(f, "tb_linde_O").Text = "Parcela 14"
        CType(Caixa(f, "ck_norte_3"), CheckBox).Checked = True
        Caixa(f, "tb_norte_otros").Text = "Catastro"
        ' "Otros" ticked with its box empty names no one: the boundary ends at its text.
        CType(Caixa(f, "ck_oeste_3"), CheckBox).Checked = True
        Texto(f, "TextControl_01").Text = "Solar en esquina"
        Texto(f, "TextControl_02").Text = "Rectangular"
        Texto(f, "TextControl_05").Text = "Chan"
        CType(Caixa(f, "Radio_01_Si"), RadioButton).Checked = True
        ' A typed "&" in a boundary is text, not XML markup: saving shows no message.
        Caixa(f, "tb_linde_E").Text = "Horta & muro"
        Assert.Empty(CTE_HETests.Avisos(Sub() Premer(f, "btn_grabar_datos")))

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel13")
        Assert.Equal("850,5", Caixa(f, "tb_superficie_parcela").Text)
        Assert.Equal("Camiño real", Caixa(f, "tb_linde_N").Text)
        Assert.Equal("Parcela 14", Caixa(f, "tb_linde_O").Text)
        Assert.Equal("Catastro", Caixa(f, "tb_norte_otros").Text)
        ' The orientation and area editors were left empty: the reopened window prints neither label.
        Visualizado(f, "Btn_visualizar", "/01 Memoria/Expositiva y descriptiva", "Proy_Basico_definicion_finca_e_entorno")
        Dim documento As String = Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proy_Basico_definicion_finca_e_entorno")
        Assert.DoesNotContain("Orientaci\'F3n:", documento, StringComparison.OrdinalIgnoreCase)
        Assert.DoesNotContain("Superficie:", documento)
        Assert.Contains("850,5", documento)
        Assert.Contains("Cami\'f1o real", documento, StringComparison.OrdinalIgnoreCase)
        Assert.Matches("Parcela 14\s*\\par", documento)
        Assert.Contains("Horta & muro", documento)
        Assert.Contains("Se dispone de informe geot\'E9cnico.", documento)
        ' Each label is followed by its own text; the plot's surface makes a sentence and the boundaries follow it whole.
        Dim orde As Integer() = {"Situaci\'f3n:", "Solar en esquina", "Forma:", "Rectangular", "La superficie de la parcela, en metros cuadrados, es de 850,5", "Linda al norte con Cami", "Linda al oeste con Parcela 14"}.Select(Function(t) documento.IndexOf(t, StringComparison.OrdinalIgnoreCase)).ToArray()
        Assert.True(orde(0) > -1 AndAlso orde.SequenceEqual(orde.OrderBy(Function(i) i)), String.Join(",", orde))
        Assert.InRange(documento.IndexOf("\b Datos de la finca y entorno f\'edsico", StringComparison.OrdinalIgnoreCase), 0, orde(0))
        ' The south boundary was left blank: no label without its text, and the empty orientation and area leave no empty line.
        Assert.DoesNotContain("Linda al sur con", documento)
        Assert.Matches("Rectangular\s*\\par\s*Topograf", documento)
        ' With the plot's area emptied, its sentence is not printed.
        Caixa(f, "tb_superficie_parcela").Text = ""
        Visualizado(f, "Btn_visualizar", "/01 Memoria/Expositiva y descriptiva", "Proy_Basico_definicion_finca_e_entorno")
        Assert.DoesNotContain("La superficie de la parcela", Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proy_Basico_definicion_finca_e_entorno"))
        ' After Grabar, the south boundary and the west one's other source typed and the window closed without Grabar: closing saves them.
        Premer(f, "btn_grabar_datos")
        Caixa(f, "tb_linde_S").Text = "Rego"
        Caixa(f, "tb_oeste_otros").Text = "Rexistro"
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel13")
        Assert.Equal({"Rego", "Rexistro"}, {Caixa(f, "tb_linde_S").Text, Caixa(f, "tb_oeste_otros").Text})
    End Sub

    <Fact>
    Public Sub Os_datos_da_parcela_do_estudo_previo_van_ao_seu_documento()
        principal.Novo_proxecto("Obra da parcela", direccion:="Rúa do Sol & Lúa <3>")
        Dim f As Form = principal.Abrir("lb_estudio_previo", "LinkLabel13")
        Caixa(f, "tb_superficie_parcela").Text = "620"
        Caixa(f, "tb_linde_S").Text = "Rego do Muíño"
        Texto(f, "TextControl_desc_topografica").Text = "Pendente suave cara ao río"
        Texto(f, "TextControl_desc_orientacion").Text = "Fachada principal ao mediodía"
        Caixa(f, "tb_linde_N").Text = "Horta & muro"
        For Each fonte As String In {"ck_norte_1", "ck_norte_2", "ck_norte_3"}
            CType(Caixa(f, fonte), CheckBox).Checked = True
        Next
        Caixa(f, "tb_norte_otros").Text = "Catastro"
        ' "Otros" ticked with its box empty names no one (the south boundary ends at its text below).
        CType(Caixa(f, "ck_sur_3"), CheckBox).Checked = True
        Assert.Empty(CTE_HETests.Avisos(Sub() Premer(f, "btn_grabar_datos")))

        f = principal.Volver_abrir("lb_estudio_previo", "LinkLabel13")
        Assert.Equal("620", Caixa(f, "tb_superficie_parcela").Text)
        Assert.Equal("Rego do Muíño", Caixa(f, "tb_linde_S").Text)
        Dim documento As String = Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proyecto_Basico_datos_finca")
        Assert.Contains("R\'faa do Sol & L\'faa <3> 3, Lugo (Lugo)", documento, StringComparison.OrdinalIgnoreCase)
        Assert.Contains("620 m2", documento)
        Assert.Contains("Rego do Mu\'ed\'f1o", documento, StringComparison.OrdinalIgnoreCase)
        Assert.Contains("NORTE:Horta & muro", documento)
        ' Who gave the boundary's data follows it in one sentence, its words spaced as written.
        Assert.Contains("NORTE:Horta & muro, datos proporcionados por el propietario, la escritura de la propiedad y Catastro", documento)
        ' The typed topography and orientation, each under its label, where the template's marks stood.
        Assert.Matches("(?is)Topograf\\'eda:.*Pendente suave cara ao r\\'edo.*Orientaci\\'f3n:.*Fachada principal ao mediod\\'eda", documento)
        Assert.DoesNotContain("des_topografica", documento)
        Assert.DoesNotContain("des_orientacion", documento)
        Assert.Contains("Situaci\'f3n: R\'faa do Sol", documento, StringComparison.OrdinalIgnoreCase)
        Assert.Contains("Superficie: 620 m2", documento)
        Assert.InRange(documento.IndexOf("\b Datos de la parcela o solar"), 0, documento.IndexOf("Situaci\'f3n: R", StringComparison.OrdinalIgnoreCase))
        ' With the topography emptied, its label is not printed; the orientation keeps its own; Visualizar shows it.
        Texto(f, "TextControl_desc_topografica").Text = ""
        Visualizado(f, "Button3", "/01 Memoria/Expositiva y descriptiva", "Proyecto_Basico_datos_finca")
        documento = Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proyecto_Basico_datos_finca")
        Assert.DoesNotContain("Topograf\'eda:", documento, StringComparison.OrdinalIgnoreCase)
        Assert.Matches("(?is)Orientaci\\'f3n:.*Fachada principal", documento)
        ' The east and west boundaries were left blank: their labels are not printed, and the emptied topography leaves no empty line.
        Assert.Matches("(?i)SUR:Rego do Mu\\'ed\\'f1o\s*\\par\s*\\par\s*Orientaci", documento)
        ' In Galician a typed east boundary prints under the Galician label.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_estudio_previo", "LinkLabel13")
        Caixa(f, "tb_linde_E").Text = "Camiño vello"
        ' The plot's area emptied: its label is not printed.
        Caixa(f, "tb_superficie_parcela").Text = ""
        Premer(f, "btn_grabar_datos")
        documento = Programa.Documento(principal.ruta & "/01 Memoria/Expositiva y descriptiva/Proyecto_Basico_datos_finca_gal_gen.rtf")
        Assert.Contains("LESTE:Cami", documento)
        Assert.Contains("R\'faa do Sol & L\'faa <3> 3, Lugo (Lugo)", documento, StringComparison.OrdinalIgnoreCase)
        Assert.DoesNotContain("Superficie:", documento)
        ' The boundaries' heading goes with them: with every boundary emptied it is not printed.
        Assert.Contains("Lindes:", documento)
        For Each linde As String In {"tb_linde_N", "tb_linde_S", "tb_linde_E", "tb_linde_O"}
            Caixa(f, linde).Text = ""
        Next
        Premer(f, "btn_grabar_datos")
        Assert.DoesNotContain("Lindes:", Programa.Documento(principal.ruta & "/01 Memoria/Expositiva y descriptiva/Proyecto_Basico_datos_finca_gal_gen.rtf"))
        ' The emptied area stays empty when the window is reopened, and its label is still not printed.
        f = principal.Volver_abrir("lb_estudio_previo", "LinkLabel13")
        Assert.Equal("", Caixa(f, "tb_superficie_parcela").Text)
        Premer(f, "btn_grabar_datos")
        Assert.DoesNotContain("Superficie:", Programa.Documento(principal.ruta & "/01 Memoria/Expositiva y descriptiva/Proyecto_Basico_datos_finca_gal_gen.rtf"))
    End Sub

    ''' <summary>
    ''' The mandatory rules annex: two chapters of the national rules ticked and Finalizar; after each chapter's heading
    ''' and each rule's line the text goes on in a new paragraph (a fragment ending in a bare \par ran into the next word);
    ''' each chapter prints once. Then a regional chapter: the region's title prints before the regional chapters.
    ''' </summary>
    <Fact>
    Public Sub O_anexo_de_normativa_separa_cada_capitulo_do_texto_que_o_segue()
        principal.Novo_proxecto("Obra da normativa obrigada")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel29")
        CType(Caixa(f, "Ckb_P01_01"), CheckBox).Checked = True
        Dim capitulos As CheckBox() = Caixa(f, "Panel1_NOC_Nacional").Controls.OfType(Of CheckBox)().OrderBy(Function(c) c.Top).Take(2).ToArray()
        Assert.Equal(2, capitulos.Length)
        For Each c As CheckBox In capitulos
            c.Checked = True
        Next
        Premer(f, "WinButton3")

        Dim documento As String = Xerado_na_obra("/01 Memoria/Justificativa", "normativa_oblig_cump")
        Assert.Contains("NORMATIVA ESTATAL DE OBLIGADO CUMPLIMIENTO", documento)
        ' An RTF control word is lower case: \par followed by a capital is a paragraph mark run into the next word.
        Assert.Matches("\\par[ \r\n]+Real Decreto", documento)
        Assert.DoesNotMatch("\\par[A-Z]", documento)
        ' Each chapter prints once, under the heading whose mark holds the chapters.
        Assert.Single(Text.RegularExpressions.Regex.Matches(documento, "ACCIONES EN LA EDIFICACI"))
        Assert.Matches("(?s)OBLIGADO CUMPLIMIENTO.*ACCIONES EN LA EDIFICACI.*ESTRUCTURAS", documento)
        ' The region's title and the sections not ticked print nothing: no empty heading and its empty lines.
        Assert.DoesNotContain("{\b }", documento)

        ' The regional section: its title goes before its chapters.
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel29")
        CType(Caixa(f, "Ckb_P01_02"), CheckBox).Checked = True
        Caixa(f, "Panel1_NOC_Autonomico").Controls.OfType(Of CheckBox)().OrderBy(Function(c) c.Top).First().Checked = True
        Premer(f, "WinButton3")
        documento = Xerado_na_obra("/01 Memoria/Justificativa", "normativa_oblig_cump")
        Assert.Single(Text.RegularExpressions.Regex.Matches(documento, "NORMATIVA AUTON\\'[Dd]3MICA DE GALICIA"))
        Assert.Matches("(?s)DE GALICIA.*OBLIGADO CUMPLIMIENTO.*ACCESIBILIDAD", documento)
        ' In Galician the window's captions are Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel29")
        Assert.Equal({"Normativa de referencia do CTE", "Seleccione as materias utilizadas"}, {Caixa(f, "Ckb_P01_03").Text, Caixa(f, "Label3").Text.Trim()})
        Assert.Equal("Normas incluídas no DB-SE-ACEIRO", Caixa(f, "Label8").Text)
        ' Back in Spanish with the window open, its captions are Spanish again.
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.Equal("Normas incluídas en el DB-SE-ACERO", Caixa(f, "Label8").Text)
        ' The regional tick keeps naming the work's region over the switch.
        Assert.Equal("Normativa autonómica de Galicia", Caixa(f, "Ckb_P01_02").Text)
        ' Gravar writes the annex too: the regional section unticked and saved is gone from the document (before: the old one stood).
        CType(Caixa(f, "Ckb_P01_02"), CheckBox).Checked = False
        CType(Caixa(f, "Ckb_P01_03"), CheckBox).Checked = True
        Premer(f, "WinButton1")
        documento = Programa.Documento(principal.ruta & "/01 Memoria/Justificativa/normativa_oblig_cump_esp_gen.rtf")
        Assert.DoesNotContain("DE GALICIA", documento)
        ' The CTE section, ticked too, opens as the other sections do, with no paragraph mark of its own before its heading.
        Assert.Matches("(?<!\\par)\{\\b C\\'d3DIGO", documento)
    End Sub

    ''' <summary>A click on the annex's step bar shows the step under it: with the national rules ticked (two steps), a click
    ''' just past the bar's middle shows the second step (before: the bar's left offset was taken off the click, and the first stayed).</summary>
    <Fact>
    Public Sub A_barra_de_pasos_do_anexo_de_normativa_abre_o_paso_premido()
        principal.Novo_proxecto("Obra dos pasos da normativa")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel29")
        CType(Caixa(f, "Ckb_P01_01"), CheckBox).Checked = True
        Dim barra As Object = Caixa(f, "progressCaracteristicas")
        Assert.Equal(2, barra.PasosTotales)
        Premer_barra(barra, barra.Width \ 2 + 4)
        Assert.Equal(2, barra.PosicionActual)
    End Sub

    ''' <summary>The habitability sheet's link, for a work type it does not open for (a dwelling), says so.</summary>
    <Fact>
    Public Sub A_ficha_de_habitabilidade_di_que_non_se_abre_para_este_tipo_de_obra()
        principal.Novo_proxecto("Obra sen habitabilidade")
        Dim mensaxes As New List(Of String), vistas As New HashSet(Of Form)
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                            If TypeOf x Is Idiomas.Form_mensaxe AndAlso x.Modal Then
                                                ' A box the start's splash still disables drops its Close and is met again: counted once
                                                If Not vistas.Contains(x) Then mensaxes.Add(CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text)
                                                vistas.Add(x)
                                                x.Close()
                                            End If
                                        Next
                                    End Sub
            reloxo.Start()
            principal.Abrir("lb_proyecto_basico", "Lkl_habitabilidad_galicia")
        End Using
        Assert.Equal({"La ficha de habitabilidad no se abre para este tipo de obra."}, mensaxes.ToArray())
    End Sub

    <Fact>
    Public Sub O_orzamento_por_porcentaxes_do_PEC_pedido_recarga_as_porcentaxes_gardadas()
        principal.Novo_proxecto("Obra do orzamento")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel30")
        CType(Caixa(f, "Radio_orzamento_porcentaxes"), RadioButton).Checked = True
        Caixa(f, "tb_gg").Text = "13"
        Caixa(f, "tb_bi").Text = "6"
        Caixa(f, "tb_iva").Text = "21"
        ' The wanted PEC is asked in a box; the PEM is what gives it after overheads, profit and VAT.
        Dim reloxo As New Timer With {.Interval = 50}
        AddHandler reloxo.Tick, Sub()
                                    For Each aberto As Form In Application.OpenForms
                                        If aberto.Modal Then
                                            reloxo.Stop()
                                            For Each c As Control In aberto.Controls
                                                If TypeOf c Is TextBox Then c.Text = "143990"
                                            Next
                                            aberto.DialogResult = DialogResult.OK
                                            Exit For
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        Dim axustar As LinkLabel = CType(Caixa(f, "linkAjustarPEC"), LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(axustar, New Object() {New LinkLabelLinkClickedEventArgs(axustar.Links(0))})
        Caixa(f, "Txt_p_01").Text = "31"
        Caixa(f, "Txt_p_02").Text = "63"
        Caixa(f, "Txt_p_43").Text = "4"
        Caixa(f, "Txt_p_44").Text = "1"
        Caixa(f, "Txt_p_61_bis").Text = "1"
        Assert.Equal("31000", Caixa(f, "tb1").Text)
        Premer(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel30")
        Assert.True(CType(Caixa(f, "Radio_orzamento_porcentaxes"), RadioButton).Checked)
        Assert.Equal("31", Caixa(f, "Txt_p_01").Text)
        Assert.Equal("63", Caixa(f, "Txt_p_02").Text)
        Assert.Equal("21", Caixa(f, "tb_iva").Text)
        Assert.Equal("143990", Caixa(f, "lb_Pec").Text)
        Dim documento As String = Xerado_na_obra("/01 Memoria/Presupuesto", "Proy_Bas_orzamento")
        Assert.Contains("143990", documento)
        Assert.Contains("SEÑALIZACIÓN Y EQUIPAMIENTO \par Indicadores \tab 4000", documento)
        ' Each total under its label, the rates beside their amounts, and no empty line after the total.
        Assert.Contains("(P.E.C.): 143990", documento)
        Assert.Matches("Gastos generales: 13 % = [0-9,.]+ \\'80\\par", documento)
        Assert.Matches("Beneficio industrial: 6 % = [0-9,.]+ \\'80\\par", documento)
        Assert.Matches("I.V.A.: 21 % = [0-9,.]+ \\'80\\par", documento)
        Assert.Matches("\(P.E.M.\): [0-9,.]+ \\'80\\par", documento)
        Assert.Matches("143990 \\'80\\par\s*}", documento)
        ' The title first; each non-empty block under its window caption, residues in the quality-control block as the window sums them; no run of empty lines
        Assert.InRange(documento.IndexOf("{\b Presupuesto}\par"), 0, documento.IndexOf("{\b Edificaci\'f3n}\par  \par "))
        Assert.InRange(documento.IndexOf("Indicadores \tab 4000"), 0, documento.IndexOf("{\b Urbanizaci\'f3n}\par  \par ACONDICIONAMIENTO"))
        Assert.InRange(documento.IndexOf("Contenciones \tab 1000"), 0, documento.IndexOf("{\b Control de calidad y seguridad y salud}\par Gestión de residuos \tab 1000"))
        Assert.DoesNotMatch("(\\par\s*){3}", documento)
        ' In Galician the lawn line's caption is Galician too.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Equal("21", Caixa(principal.f.m_frm_actual, "tb_iva").Text)
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel30")
        Assert.Equal("Formación do céspede", Caixa(f, "Label103").Text)
        ' The rates typed stay over the language change (the window was open, and saved on closing).
        Assert.Equal("21", Caixa(f, "tb_iva").Text)
        ' Shares typed in the chapters' boxes and the window closed without Grabar: closing saves them too.
        Caixa(f, "Txt_p_01").Text = "30"
        Caixa(f, "Txt_p_43").Text = "5"
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel30")
        Assert.Equal({"30", "5"}, {Caixa(f, "Txt_p_01").Text, Caixa(f, "Txt_p_43").Text})
        ' Back in Spanish with the window open, the lawn line is Spanish again; the budget's option and the last chapter's
        ' frame, on show, are invalidated once they hold their Spanish captions, so they are drawn again (the screen had
        ' kept the Galician ones).
        For i As Integer = 1 To 3
            BD_temporal.Premer(f, "LinkLabelSig")
        Next
        Dim redebuxados As New List(Of String)
        For Each c As Control In {Caixa(f, "Radio_orzamento_valores"), Caixa(f, "Gb_04")}
            AddHandler c.Invalidated, Sub(s, e) redebuxados.Add(CType(s, Control).Text)
        Next
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.Equal("Formación del cesped", Caixa(f, "Label103").Text)
        Assert.Equal({"Control de calidad y seguridad y salud", "Presupuesto mediante importes"}, redebuxados.Distinct().OrderBy(Function(t) t).ToArray())
        ' The execution project's budget (no residues box) shows the quality-control and safety amounts saved here in their own boxes.
        CType(Caixa(f, "Radio_orzamento_valores"), RadioButton).Checked = True
        Caixa(f, "tb63").Text = "2000"
        Dim pem As String = Caixa(f, "lb_pem").Text
        f.Close()
        Programa.Clic(Caixa(principal.f, "lb_proyecto_ejecucion"))
        Programa.Clic(Caixa(principal.f.m_frmmenu_actual, "Lkl_presupuesto"))
        ' (Before: the residues' 1000 stood as quality control, and the 2000 was lost.)
        Assert.Equal({"", "2000"}, {Caixa(principal.f.m_frm_actual, "tb62").Text, Caixa(principal.f.m_frm_actual, "tb63").Text})
        ' Grabar there keeps the basic project's residues in the file both windows save: reopened (amounts mode, chosen above), its box and PEM are as saved.
        Premer(principal.f.m_frm_actual, "btn_grabar_datos")
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel30")
        ' (Before: the residues box empty, and the PEM short of its 1000.)
        Assert.Equal({"1000", pem}, {Caixa(f, "tb61_bis").Text, Caixa(f, "lb_pem").Text})
    End Sub

    ''' <summary>A click on the budget's progress bar shows the chapter under it: the bar's four steps span its whole width.</summary>
    <Fact>
    Public Sub Un_clic_na_barra_do_orzamento_mostra_o_capitulo_baixo_el()
        principal.Novo_proxecto("Obra da barra")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel30")
        Dim barra As Control = Caixa(f, "progressCaracteristicas")
        For Each clic As Integer() In {New Integer() {barra.Width - 4, 4}, New Integer() {600, 3}}
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(barra, New Object() {New MouseEventArgs(MouseButtons.Left, 1, clic(0), 5, 0)})
            Assert.Equal({"Pnl_0" & clic(1)}, {"Pnl_01", "Pnl_02", "Pnl_03", "Pnl_04"}.Where(Function(p) Caixa(f, p).Visible).ToArray())
        Next
    End Sub

    ''' <summary>A click on the execution project's budget step bar shows the step under it: four steps over the bar, a click
    ''' just short of the last quarter shows the third (before: the step width was taken from the bar's width less its left offset,
    ''' and the fourth came up).</summary>
    <Fact>
    Public Sub A_barra_de_pasos_do_orzamento_da_execucion_abre_o_paso_premido()
        principal.Novo_proxecto("Obra dos pasos do orzamento")
        Programa.Clic(Caixa(principal.f, "lb_proyecto_ejecucion"))
        Programa.Clic(Caixa(principal.f.m_frmmenu_actual, "Lkl_presupuesto"))
        Dim f As Form = principal.f.m_frm_actual
        Dim barra As Object = Caixa(f, "progressCaracteristicas")
        Assert.Equal(4, barra.PasosTotales)
        Premer_barra(barra, barra.Width * 3 \ 4 - 6)
        Assert.Equal(3, barra.PosicionActual)
        Assert.True(Caixa(f, "Pnl_03").Visible)
    End Sub

    <Fact>
    Public Sub O_orzamento_do_estudo_previo_recarga_as_porcentaxes_gardadas()
        principal.Novo_proxecto("Obra do estudo")
        Dim f As Form = principal.Abrir("lb_estudio_previo", "LinkLabel7")
        Caixa(f, "tb1").Text = "50000"
        Caixa(f, "tb_gg").Text = "12"
        Caixa(f, "tb_bi").Text = "5"
        Caixa(f, "tb_iva").Text = "21"
        Premer(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_estudio_previo", "LinkLabel7")
        Assert.Equal("50000", Caixa(f, "tb1").Text)
        Assert.Equal("12", Caixa(f, "tb_gg").Text)
        Assert.Equal("5", Caixa(f, "tb_bi").Text)
        Assert.Equal("21", Caixa(f, "tb_iva").Text)
        Dim documento As String = Xerado_na_obra("/01 Memoria/Presupuesto", "Proy_Bas_orzamento")
        Assert.Contains("(P.E.C.): 70785", documento)
        ' The title, then the building block under its caption; the empty urbanization block has none
        Assert.InRange(documento.IndexOf("{\b Presupuesto}\par"), 0, documento.IndexOf("{\b Edificaci\'f3n}\par  \par "))
        Assert.DoesNotContain("Urbanizaci\'f3n}", documento)
        Assert.DoesNotMatch("(\\par\s*){3}", documento)
        ' In Galician the lawn line's caption is Galician too.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_estudio_previo", "LinkLabel7")
        Assert.Equal("Formación do céspede", Caixa(f, "Label103").Text)
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.Equal("Formación del cesped", Caixa(f, "Label103").Text)
    End Sub

    <Fact>
    Public Sub A_normativa_urbanistica_garda_os_parametros_e_os_pon_todos_na_taboa_do_documento()
        principal.Novo_proxecto("Obra da normativa")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel20")
        CType(Caixa(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Caixa(f, "tbPlaneamiento").Text = "Plan xeral de Lugo"
        Dim valores(,) As String = {{"Altura", "7 m", "6,5 m"}, {"Ocupación", "60 %", "45 %"}}
        For n As Integer = 0 To 1
            Premer(f, "btn_engadir")
            f.Controls.Find("Txt_parametro", True)(n).Text = valores(n, 0)
            f.Controls.Find("Txt_normativa", True)(n).Text = valores(n, 1)
            f.Controls.Find("Txt_proyecto", True)(n).Text = valores(n, 2)
        Next
        Premer(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel20")
        Assert.Equal("Plan xeral de Lugo", Caixa(f, "tbPlaneamiento").Text)
        Assert.Equal({"Altura", "Ocupación"}, f.Controls.Find("Txt_parametro", True).Select(Function(c) c.Text).OrderBy(Function(t) t).ToArray())
        Dim documento As String = Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proy_Basi_normativa_urbanistica_valencia")
        Assert.Contains("Planeamiento vigente: Plan xeral de Lugo", documento)
        Assert.Contains("Municipio: Lugo", documento)
        Assert.DoesNotContain("Volumen edificado", documento)
        ' The classification and volume left empty leave no empty lines before the table.
        Assert.Matches("Plan xeral de Lugo\\par\s*(\{\\\*\\grupo \\row \}\s*)*\\trowd", documento)
        Assert.Matches("(?s)PAR\\'[Cc]1METRO URBAN\\'[Cc][Dd]STICO.*NORMATIVA.*PROYECTO.*Altura", documento)
        Assert.Contains("6,5 m", documento)
        Assert.Contains("Ocupaci\'f3n", documento, StringComparison.OrdinalIgnoreCase)
        Assert.Contains("45 %", documento)
        ' In Galician the window's and the document's headings are Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel20")
        Assert.Equal("Engadir", Caixa(f, "btn_engadir").Text)
        Premer(f, "btn_grabar_datos")
        documento = Programa.Documento(IO.Directory.GetFiles(principal.ruta, "*valencia_gal_gen.rtf", IO.SearchOption.AllDirectories)(0))
        Assert.Matches("(?s)Concello: Lugo.*PROXECTO.*6,5 m", documento)
        ' The planning boxes typed and the window closed without Grabar, as the other windows save on closing.
        Caixa(f, "tbPlaneamiento").Text = "Normas subsidiarias"
        Caixa(f, "tbClasificacionUrb").Text = "Solo urbano"
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel20")
        Assert.Equal({"Normas subsidiarias", "Solo urbano"}, {Caixa(f, "tbPlaneamiento").Text, Caixa(f, "tbClasificacionUrb").Text})
        ' Back in Spanish with the window open, the list's heading and the Spanish document's are Spanish again.
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Premer(f, "btn_grabar_datos")
        Assert.Matches("(?s)Municipio: Lugo.*PROYECTO.*6,5 m", Programa.Documento(principal.ruta & "/01 Memoria/Expositiva y descriptiva/Proy_Basi_normativa_urbanistica_valencia_esp_gen.rtf"))
    End Sub

    <Fact>
    Public Sub A_normativa_urbanistica_que_a_base_de_datos_non_garda_avisa_e_non_queda_gardada()
        principal.Novo_proxecto("Obra da normativa sen taboa")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel20")
        Premer(f, "btn_engadir")
        f.Controls.Find("Txt_parametro", True)(0).Text = "Altura"
        ' The work's parameters table, with the window open, left with its first column alone: the parameter can't be stored.
        BD_temporal.Executar(principal.P(), "DROP TABLE Cumplimiento_Normativa_urb")
        BD_temporal.Executar(principal.P(), "CREATE TABLE Cumplimiento_Normativa_urb (posicion INT)")
        ' Before: no warning, and the failed save was recorded as the saved state.
        Assert.NotEmpty(CTE_HETests.Avisos(Sub() Premer(f, "btn_grabar_datos")))
        Assert.Empty(BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = ?", CObj(f).Id_Form).Rows)
    End Sub

    Private Shared Function Texto(ByVal f As Form, ByVal nome As String) As Control
        Return CType(Caixa(f, nome), controles.TextControl_01).TextControl
    End Function

    <Fact>
    Public Sub Os_antecedentes_gardan_a_parcelacion_e_a_reforma_e_van_ao_documento()
        principal.Novo_proxecto("Obra dos antecedentes")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "Lkl_antecedentes")
        CType(Caixa(f, "Radio_01_Si"), RadioButton).Checked = True
        Caixa(f, "tb_parcelacion").Text = "P-12"
        CType(Caixa(f, "Radio_02_Si"), RadioButton).Checked = True
        Caixa(f, "tb_arq_reforma").Text = "Ana Pena & Souto"
        Texto(f, "TextControl_011").Text = "Vivenda de 1960"
        ' A typed "&" is text, not XML markup: saving shows no message.
        Assert.Empty(CTE_HETests.Avisos(Sub() Premer(f, "btn_grabar_datos")))

        f = principal.Volver_abrir("lb_proyecto_basico", "Lkl_antecedentes")
        Assert.Equal("P-12", Caixa(f, "tb_parcelacion").Text)
        Assert.True(CType(Caixa(f, "Radio_02_Si"), RadioButton).Checked)
        Assert.Equal("Ana Pena & Souto", Caixa(f, "tb_arq_reforma").Text)
        Assert.Equal("Vivenda de 1960", Texto(f, "TextControl_011").Text.TrimEnd())
        Visualizado(f, "Button_visualizar", "/01 Memoria/Expositiva y descriptiva", "Proyecto_Basico_antecendentes")
        Dim documento As String = Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proyecto_Basico_antecendentes")
        ' Each value under the window's caption.
        Assert.Contains("Parcelaci\'F3n previa con licencia n\'BA: P-12", documento)
        Assert.Matches("Plan parcial aprobado con fecha: \d+ de \w+ de \d{4}", documento)
        Assert.Matches("Arquitecto de la obra inicial: Ana Pena & Souto, fecha de la licencia: \d+ de \w+ de \d{4}", documento)
        Assert.Contains("Vivenda de 1960", documento)
        Assert.Matches("\\b Antecedentes\s*\\par", documento)
        ' With no parcelling and no earlier works their marks stay unwritten and leave no empty lines.
        CType(Caixa(f, "Radio_01_No"), RadioButton).Checked = True
        CType(Caixa(f, "Radio_02_No"), RadioButton).Checked = True
        Premer(f, "btn_grabar_datos")
        Assert.DoesNotMatch("(\\par\s*){3}", Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proyecto_Basico_antecendentes"))
        ' The language changed with the window open: the plan's date takes the Galician month's name.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        CType(Caixa(f, "Radio_01_Si"), RadioButton).Checked = True
        CType(Caixa(f, "Date_aprobacion"), DateTimePicker).Value = New Date(2010, 6, 5)
        Premer(f, "btn_grabar_datos")
        Assert.Contains("5 de Xu\'f1o de 2010", Programa.Documento(principal.ruta & "/01 Memoria/Expositiva y descriptiva/Proyecto_Basico_antecendentes_gal_gen.rtf"), StringComparison.OrdinalIgnoreCase)
    End Sub

    <Fact>
    Public Sub O_equipamento_urbano_garda_os_servizos_e_o_texto_e_van_ao_documento()
        principal.Novo_proxecto("Obra do equipamento")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel4")
        CType(Caixa(f, "ck_1"), CheckBox).Checked = True
        CType(Caixa(f, "ck_6"), CheckBox).Checked = True
        Texto(f, "TextControl_011").Text = "Fosa séptica"
        Premer(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel4")
        Assert.True(CType(Caixa(f, "ck_1"), CheckBox).Checked)
        Assert.False(CType(Caixa(f, "ck_2"), CheckBox).Checked)
        Assert.True(CType(Caixa(f, "ck_6"), CheckBox).Checked)
        Assert.Equal("Fosa séptica", Texto(f, "TextControl_011").Text.TrimEnd())
        Dim documento As String = Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proyecto_Basico_equipamiento_urbano")
        Assert.Matches("(?is)Justificaci\\'f3n de los equipamientos urbanos.*Abastecimiento", documento)
        Assert.Contains(Caixa(f, "ck_1").Text, documento)
        Assert.Contains("Fosa s\'e9ptica", documento, StringComparison.OrdinalIgnoreCase)
    End Sub

    ''' <summary>
    ''' A chapter window of one typed text and the general template (plantilla): the text is saved, comes back on reopening
    ''' and stands in the chapter's document under its title, which Visualizar shows.
    ''' </summary>
    Private Sub Capitulo(ByVal ligazon As String, ByVal documento As String)
        principal.Novo_proxecto("Obra do capítulo")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", ligazon)
        Texto(f, "TextControl_011").Text = "Vivenda unifamiliar illada"
        Premer(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_proyecto_basico", ligazon)
        Assert.Equal("Vivenda unifamiliar illada", Texto(f, "TextControl_011").Text.TrimEnd())
        Visualizado(f, "Btn_visualizar", "/01 Memoria/Expositiva y descriptiva", documento)
        Assert.Contains("Vivenda unifamiliar illada", Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", documento))
    End Sub

    <Fact>
    Public Sub A_definicion_do_traballo_garda_o_seu_texto_e_o_pon_no_documento()
        Capitulo("LinkLabel12", "Proyecto_Basico_def_trabajo")
    End Sub

    <Fact>
    Public Sub A_sustentacion_do_edificio_garda_o_seu_texto_e_o_pon_no_documento()
        Capitulo("Lkl_memoria_constructiva", "Proy_Basico_sustentacion_do_edificio")
    End Sub

    <Fact>
    Public Sub Os_requisitos_basicos_rematados_seguen_rematados_ao_pechar_a_xanela()
        principal.Novo_proxecto("Obra dos requisitos")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "Lkl_requisitos_basicos")
        ' Typed as a user types: a key pressed in the editor marks the window changed.
        Dim editor As Control = Texto(f, "TextControl_011")
        editor.Text = "Seguridade estrutural"
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(editor, {New KeyEventArgs(Keys.A)})
        Premer(f, "Btn_rematar")
        f.Close()
        ' Closing after Rematar keeps the section finished (state 2).
        Assert.Equal(2, CInt(BD_temporal.Ler(principal.P(), "SELECT estado FROM estados WHERE id_form = 82").Rows(0)(0)))
    End Sub

    ''' <summary>Grabar with the window's report in use (a folder holds its name, so it can be neither deleted nor replaced) says so.</summary>
    Private Sub Informe_en_uso(ByVal ligazon As String)
        principal.Novo_proxecto("Obra do informe en uso")
        Dim f As Object = principal.Abrir("lb_proyecto_basico", ligazon)
        Premer(f, "btn_grabar_datos")
        Dim informe As String = (principal.ruta & f.directorio & "/" & f.fichero & "_gen.rtf").Replace("\", "/")
        IO.File.Delete(informe)
        IO.Directory.CreateDirectory(informe)
        Assert.NotEmpty(CTE_HETests.Avisos(Sub() Premer(f, "btn_grabar_datos")))
    End Sub

    <Fact>
    Public Sub Os_parametros_de_prevision_tecnica_avisan_se_o_informe_non_se_pode_substituir()
        Informe_en_uso("LinkLabel17")
    End Sub

    <Fact>
    Public Sub A_solucion_adoptada_avisa_se_o_informe_non_se_pode_substituir()
        Informe_en_uso("LinkLabel15")
    End Sub

    <Fact>
    Public Sub Borrar_a_planta_do_medio_selecciona_a_que_sobe_ao_seu_sitio()
        principal.Novo_proxecto("Obra de tres plantas")
        Dim plantas As Proyecto_Basico.Control_plantas = CType(Caixa(principal.Abrir("lb_proyecto_basico", "LinkLabel14"), "Ctrl_plantas"), Proyecto_Basico.Control_plantas)
        Dim ligar As Action(Of String) = Sub(nome) GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Caixa(plantas, nome), {New LinkLabelLinkClickedEventArgs(CType(Caixa(plantas, nome), LinkLabel).Links(0))})
        For n As Integer = 1 To 3
            ligar("Lkl_Engadir")
            Application.DoEvents()
        Next
        Caixa(plantas, "pnl_elementos").Controls.Cast(Of Control)().OrderBy(Function(c) c.Top).ElementAt(1).Focus()
        Application.DoEvents()
        Dim seleccions As Integer = 0
        AddHandler plantas.Evento_seleccionouse_un_control, Sub(c) seleccions += 1
        ' The third floor moves up into the deleted second's slot and is the one selected now.
        ligar("Lkl_Eliminar")
        Application.DoEvents()
        Assert.Equal(1, seleccions)
        Assert.Equal(1, plantas.Posicion_elemento_seleccionado)
    End Sub

#Region "Shared with InstalacionesTests and documentostortafenTests until those move to the shipped working folder"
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

    ''' <summary>Presses a window's step bar x pixels from its left edge, as the mouse does.</summary>
    Private Shared Sub Premer_barra(ByVal barra As Control, ByVal x As Integer)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(barra, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, 10, 0)})
    End Sub
#End Region
End Class
