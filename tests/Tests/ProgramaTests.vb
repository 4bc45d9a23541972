Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The main program (WindowsApplication3) behind its activation: frmPrincipal as the start builds it, its menus and
''' toolbar, and the projects it creates and opens. General.mdb is a temporary copy whose projects
''' folder is a temporary one.
''' </summary>
Public Class ProgramaTests
    Implements IDisposable

    Private ReadOnly principal As New Programa
    Private ReadOnly proxectos As String = principal.proxectos
    Private ReadOnly xeral As OleDb.OleDbConnection = principal.xeral
    Private ReadOnly f As WindowsApplication3.frmPrincipal = principal.f

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
    End Sub

    Private Function Campo(ByVal nome As String) As Object
        Return GetType(WindowsApplication3.frmPrincipal).GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    Private Function Elemento(ByVal nome As String) As MenuItem
        Return principal.Elemento(nome)
    End Function

    ''' <summary>Clicks a menu item and gives the type of the window it opens modally, which is closed.</summary>
    Private Function Abre(ByVal nome As String) As String
        Dim aberta As String = Nothing
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If x.Modal Then
                                            If aberta Is Nothing Then aberta = x.GetType().Name
                                            x.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        Elemento(nome).PerformClick()
        reloxo.Stop()
        ' The thermal calculation makes the executable's folder current, which under the runner is not the working folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Return aberta
    End Function

    Private Shared Function Control(ByVal pai As Control, ByVal nome As String) As Control
        Return Programa.Control(pai, nome)
    End Function

    Private Shared Sub Clic(ByVal c As Control)
        Programa.Clic(c)
    End Sub

    Private Function Novo_proxecto(ByVal nome As String) As String
        Return principal.Novo_proxecto(nome)
    End Function

    <Fact>
    Public Sub Sen_clave_gardada_o_arranque_so_mostra_a_activacion()
        Dim programa As Type = GetType(WindowsApplication3.frmPrincipal).Assembly.GetType("WindowsApplication3.Module1")
        Dim primeira As String = Nothing
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If TypeOf x Is WindowsApplication3.FormValidaMemorias Then
                                            primeira = x.GetType().Name
                                            x.Close()
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        programa.GetMethod("Main", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
        reloxo.Stop()
        Assert.Equal("FormValidaMemorias", primeira)
        ' Closed without a key, the start ends before the main window.
        Assert.Null(programa.GetField("form_ppal").GetValue(Nothing))
    End Sub

    <Fact>
    Public Sub A_xanela_principal_abre_co_menu_de_inicio_e_a_lista_de_proxectos()
        Assert.Same(f.ofrm_menu_inicio, f.m_frmmenu_actual)
        Assert.Same(f, f.ofrm_menu_inicio.MdiParent)
        Assert.Equal(192, f.ofrm_menu_inicio.Width)
        Assert.True(f.ofrminicio.Visible)
        ' The menu texts come from idiomas\espanol, the language General.mdb keeps.
        Assert.Equal("&Archivo", f.Menu.MenuItems(0).Text)
        Assert.False(Control(f, "Panel_botones").Visible)
    End Sub

    <Fact>
    Public Sub Un_proxecto_novo_crease_e_volve_abrirse_desde_a_lista()
        Dim ruta As String = Novo_proxecto("Obra de proba")
        Assert.Equal(IO.Path.Combine(proxectos, "Obra de proba"), ruta)
        Assert.True(IO.File.Exists(IO.Path.Combine(ruta, "P_000001.mdb")))
        Assert.True(IO.File.Exists(IO.Path.Combine(ruta, "inicio.prox")))
        Assert.True(IO.Directory.Exists(IO.Path.Combine(ruta, "07 BD")))
        Assert.Equal(1, BD_temporal.Ler(xeral, "SELECT * FROM Proyectos WHERE nombre_proy = 'Obra de proba'").Rows.Count)
        Dim p As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(ruta, "P_000001.mdb"))
        Assert.Equal("Rúa Nova", BD_temporal.Ler(p, "SELECT direccion FROM Datos_Proyecto").Rows(0)(0))

        ' Back to the start screen, the work is in the list and opens again.
        Elemento("MenuItemArquivoInicio").PerformClick()
        Assert.Same(f.ofrm_menu_inicio, f.m_frmmenu_actual)
        Control(f, "lbl_nome_proxecto").Text = ""
        Dim lista As ListView = CType(Control(f.ofrminicio, "WinListView1"), ListView)
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Obra de proba").Selected = True
        CType(Control(f.ofrminicio, "WinButton1"), Button).PerformClick()
        Assert.Equal("Obra de proba", Control(f, "lbl_nome_proxecto").Text)
        Assert.Same(f.ofrm_menu_vacio, f.m_frmmenu_actual)
        Assert.True(Control(f, "Panel_botones").Visible)
        ' A name with an apostrophe is listed as typed.
        Novo_proxecto("Casa d'Ana")
        ' Its row keeps the folder as named, so the new work finds its id.
        Assert.Equal(IO.Path.Combine(proxectos, "Casa d'Ana"), BD_temporal.Ler(xeral, "SELECT ruta_proyecto FROM Proyectos WHERE id_proyecto = ?", Campo("id_proyecto")).Rows(0)(0))
        Elemento("MenuItemArquivoInicio").PerformClick()
        Assert.Contains("Casa d'Ana", lista.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        ' Abrir from the list opens it with no message; with two works chosen, the last one, under its own name.
        Dim avisos As New List(Of String)
        ' Each message read once: one still closing is met again on the next tick.
        Dim lidas As New List(Of Form)
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().Where(Function(m) m.Modal AndAlso m.GetType().Name <> "frm_inicio_cat").ToArray()
                                        If Not lidas.Contains(x) Then avisos.Add(Control(x, "lbl_mensaxe").Text)
                                        lidas.Add(x)
                                        x.Close()
                                    Next
                                End Sub
        reloxo.Start()
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Obra de proba").Selected = True
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Casa d'Ana").Selected = True
        CType(Control(f.ofrminicio, "WinButton1"), Button).PerformClick()
        reloxo.Stop()
        Assert.Empty(avisos)
        Assert.Equal("Casa d'Ana", Control(f, "lbl_nome_proxecto").Text)
        ' Opened from its folder, it is the work in the list, not a second row, and the main window names it as typed too.
        Elemento("MenuItemArquivoInicio").PerformClick()
        reloxo.Start()
        f.Abrir_Proxecto_exterior(IO.Path.Combine(proxectos, "Casa d'Ana"))
        reloxo.Stop()
        Assert.Equal({"El proyecto ya está en la lista."}, avisos)
        Assert.Equal(1, BD_temporal.Ler(xeral, "SELECT * FROM Proyectos WHERE ruta_proyecto = ?", IO.Path.Combine(proxectos, "Casa d'Ana")).Rows.Count)
        Assert.Equal("Casa d'Ana", Control(f, "lbl_nome_proxecto").Text)
    End Sub

    <Fact>
    Public Sub Os_botons_da_barra_mostran_o_seu_menu_e_os_links_abren_a_sua_xanela()
        Novo_proxecto("Obra dos menus")
        ' The toolbar's strip shows its labels whole, with the captions at their bottom.
        Assert.True(Control(f, "WinToolbar1").Height >= Control(f, "lb_agentes").Bottom)
        Clic(Control(f, "lb_estudio_previo"))
        Assert.Same(f.ofrm_menu_estudio_previo, f.m_frmmenu_actual)
        Assert.Equal(192, f.ofrm_menu_estudio_previo.Width)
        Assert.Equal(BorderStyle.FixedSingle, CType(Control(f, "lb_estudio_previo"), Label).BorderStyle)

        ' The plans link (id 20) opens the plans window beside the menu, on the open project.
        Premer(f.ofrm_menu_estudio_previo, "LinkLabel10")
        Assert.IsType(Of Planos.Form_planos)(f.m_frm_actual)
        Assert.Same(f, f.m_frm_actual.MdiParent)
        Assert.Equal(IO.Path.Combine(proxectos, "Obra dos menus"), CType(f.m_frm_actual, Planos.Form_planos).ruta_proyecto)
        Assert.Equal("estudio_previo", CType(f.m_frm_actual, Planos.Form_planos).capitulo)
        ' The draft project's plans link (id 84) opens the same window on its own table.
        Clic(Control(f, "lb_anteproyecto"))
        Premer(f.ofrm_menu_anteproyecto, "LinkLabel10")
        Assert.Equal("anteproyecto", CType(f.m_frm_actual, Planos.Form_planos).capitulo)
        Assert.Equal(84, CType(f.m_frm_actual, Planos.Form_planos).Id_Form)

        Clic(Control(f, "lb_final_obra"))
        Assert.Same(f.ofrm_menu_libro_edificio, f.m_frmmenu_actual)
        Assert.Null(f.m_frm_actual)

        ' The project's agents, and the browser of its associated documents.
        Clic(Control(f, "lb_agentes"))
        Premer(f.ofrm_menu_agentes, "Lkl_Agentes")
        Assert.IsType(Of Agentes.Form_axentes_xestion_proxecto)(f.m_frm_actual)
        Clic(Control(f, "lb_navegador"))
        Assert.Equal("Form_visor", f.m_frm_actual.GetType().Name)
        Assert.True(IO.Directory.Exists(IO.Path.Combine(proxectos, "Obra dos menus", "05 Documentos asociados")))

        ' Each other label shows its own stage menu.
        Dim barra As New Dictionary(Of String, Form) From {{"lb_documentacion", f.ofrm_menu_documentacion}, {"lb_anteproyecto", f.ofrm_menu_anteproyecto},
            {"lb_proyecto_basico", f.ofrm_menu_Proy_Bas}, {"lb_composicion_memorias", f.ofrm_menu_crear_memoria}, {"lb_direccion_obra", f.ofrm_menu_obra}}
        For Each boton As KeyValuePair(Of String, Form) In barra
            Clic(Control(f, boton.Key))
            Assert.Same(boton.Value, f.m_frmmenu_actual)
        Next
        ' The site supervision's files are browsed in its own folder.
        Premer(f.ofrm_menu_obra, "Lkl_doc_archivos")
        Assert.Equal("Form_visor", f.m_frm_actual.GetType().Name)
        Assert.Equal(IO.Path.Combine(proxectos, "Obra dos menus", "03 Direccion de obra"), f.m_frm_actual.GetType().GetField("ruta_proyecto").GetValue(f.m_frm_actual))
        Assert.Equal("", Control(f, "Label_pantalla").Text)
        Clic(Control(f, "lb_proyecto_basico"))
        Premer(f.ofrm_menu_Proy_Bas, "Lkl_decreto_accesibilidad")
        Assert.IsType(Of Proyecto_Basico.Form_Proyecto_Basico_accesibilidad_edificios)(f.m_frm_actual)
        ' The label under the work's name shows no link's internal key.
        Assert.Equal("", Control(f, "Label_pantalla").Text)
        ' Every menu's white links stand on its background panel's picture, in the menus' blue-grey.
        For Each menu As Form In {f.ofrm_menu_inicio, f.ofrm_menu_vacio, f.ofrm_menu_agentes, f.ofrm_menu_documentacion, f.ofrm_menu_estudio_previo, f.ofrm_menu_anteproyecto,
                                  f.ofrm_menu_Proy_Bas, f.ofrm_menu_proyecto_ejec, f.ofrm_menu_obra, f.ofrm_menu_libro_edificio, f.ofrm_menu_crear_memoria}
            Dim fondo As Image = menu.Controls.OfType(Of Menus.PnlFondoMenuDesplegable)().Single().BackgroundImage
            Assert.True(fondo IsNot Nothing, menu.Name)
            Assert.Equal(Color.FromArgb(91, 124, 148).ToArgb(), CType(fondo, Bitmap).GetPixel(0, 0).ToArgb())
        Next
    End Sub

    <Fact>
    Public Sub O_menu_do_proxecto_de_execucion_abre_a_xanela_da_sua_ligazon()
        Novo_proxecto("Obra de execucion")
        Clic(Control(f, "lb_proyecto_ejecucion"))
        Assert.Same(f.ofrm_menu_proyecto_ejec, f.m_frmmenu_actual)
        Premer(f.ofrm_menu_proyecto_ejec, "LinkLabel7")
        Assert.IsType(Of Instalaciones.frm_instal_aguaf)(f.m_frm_actual)
        Assert.Same(f, f.m_frm_actual.MdiParent)
        Premer(f.ofrm_menu_proyecto_ejec, "Lkl_DB_HR")
        Assert.IsType(Of CTE.Form_DB_HR)(f.m_frm_actual)
        Premer(f.ofrm_menu_proyecto_ejec, "Lkl_PGCTE")
        Assert.IsType(Of Proyecto_ejecucion.Form_proy_ejec_PGCTE)(f.m_frm_actual)
        ' Galicia's acoustic justification prints its title, the zone chosen (the others not) and each answer beside its question.
        Premer(f.ofrm_menu_proyecto_ejec, "LinkLabel29")
        Dim acustica As Form = f.m_frm_actual
        CType(Control(acustica, "rbtn_2"), RadioButton).Checked = True
        CType(Control(acustica, "CheckBox1"), CheckBox).Checked = True
        CType(Control(acustica, "Button1"), Button).PerformClick()
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "contaminacion_acus_regulacion_esp_gen.rtf"))
        Assert.Matches("(?s)Justificaci\\'f3n ac\\'fastica Galicia}.*intbl Moderada sensibilidad: viviendas.*\(NBE-CA-88\)\?\\cell\\pard\\intbl CUMPLE\\cell.*intbl NO CUMPLE\\cell", documento)
        Assert.DoesNotContain("Alta sensibilidad", documento)
        ' In Galician, its questions and answers in Galician.
        Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.StartsWith("As condicións esixibles", Control(acustica, "CheckBox1").Text)
        CType(Control(acustica, "Button1"), Button).PerformClick()
        Assert.Contains("\intbl CUMPRE\cell", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "contaminacion_acus_regulacion_gal_gen.rtf")))
    End Sub

    <Fact>
    Public Sub A_ficha_NBE_CA_88_engade_un_peche_coa_sua_masa_e_gardao()
        Dim ruta As String = Novo_proxecto("Obra acustica")
        Dim p As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(ruta, "P_000001.mdb"))
        Dim bd As New Acceso_datos.Acceso_datos
        bd.conexion = xeral
        Assert.Equal("", bd.ejecuta_actualizacion("INSERT INTO cerramiento (nombre, Kc) VALUES ('Muro de ladrillo', '1,2')"))
        Assert.Equal("", bd.ejecuta_actualizacion("INSERT INTO cerramiento (nombre, Kc) VALUES ('Tabique da cociña & baño <1>', '2,1')"))
        bd.cerrar_conexion()
        Clic(Control(f, "lb_proyecto_ejecucion"))
        Premer(f.ofrm_menu_proyecto_ejec, "LinkLabel18")
        Dim ficha As Form = f.m_frm_actual
        Assert.IsType(Of WindowsApplication3.frm_ficha_acustica)(ficha)

        ' Each closure is picked in frm_anadir_cerr, and its mass (200, then 120 kg/m²) is typed in the input box.
        Dim peche As String = "Muro de ladrillo", masa As String = "200", titulo As String = ""
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If TypeOf x Is WindowsApplication3.frm_anadir_cerr Then
                                            titulo = x.Text
                                            Control(x, "cmb_cerramientos").Text = peche
                                            CType(Control(x, "WinButton1"), Button).PerformClick()
                                        ElseIf x.Modal AndAlso x.GetType() Is GetType(Form) Then
                                            x.Controls.OfType(Of TextBox)().First().Text = masa
                                            CType(x.AcceptButton, Button).PerformClick()
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        Premer(ficha, "WinLinkLabel1")
        peche = "Tabique da cociña & baño <1>" : masa = "120"
        Premer(ficha, "WinLinkLabel1")
        peche = "Muro de ladrillo" : masa = "300"
        ' In Galician, the dialog in Galician.
        Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Premer(ficha, "WinLinkLabel17")
        Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        reloxo.Stop()
        Assert.Equal("Seleccione ou cree un peche", titulo)
        Assert.Equal("Muro de ladrillo", CType(Control(ficha, "ListBox1"), ListBox).Items(0))
        Assert.Equal("Tabique da cociña & baño <1>", CType(Control(ficha, "ListBox1"), ListBox).Items(1))
        ' m > 150 kg/m²: 36.5 lg 200 - 41.5 = 42.5 dBA; m <= 150: 16.6 lg 120 + 2 = 36.5 dBA.
        Assert.Equal(42.5, CDbl(CType(Control(ficha, "ListBox5"), ListBox).Items(0)))
        Assert.Equal(36.5, CDbl(CType(Control(ficha, "ListBox5"), ListBox).Items(1)))
        CType(Control(ficha, "Radio_01_asistencia"), RadioButton).Checked = True

        CType(Control(ficha, "Btn_grabar_datos"), Button).PerformClick()
        Dim fila As DataRow = BD_temporal.Ler(p, "SELECT * FROM CA_valores_ficha").Rows(0)
        Assert.Equal("Muro de ladrillo", fila("lista1"))
        Assert.Equal(42.5, CDbl(fila("lista3")))

        ' Reopened, its document holds a row per closure under the group's heading and the columns' labels, and the title.
        ficha = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel18")
        CType(Control(ficha, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Control(ficha, "Btn_visualizar"), Button).PerformClick()
        Dim documento As String = Programa.Documento(IO.Path.Combine(ruta, "01 Memoria", "Justificativa", "ficha_acustica_esp_gen.rtf"))
        Assert.Contains("Justificaci\'f3n de la norma NBE-CA-88", documento)
        Assert.Contains("{\b Particiones interiores entre \'e1reas de igual uso}", documento)
        Assert.Contains("{\b Aislamiento en dBA}", documento)
        Assert.Matches("Muro de ladrillo\\cell\\pard\\intbl 200\\cell\\pard\\intbl 42,5\\cell", documento)
        ' A name with '&' or '<' prints as typed.
        Assert.Matches("Tabique da coci\\'[fF]1a & ba\\'[fF]1o <1>\\cell\\pard\\intbl 120\\cell\\pard\\intbl 36,5\\cell", documento)
        ' The closure added with the panel's first link prints under its heading there, not under the next one's (roofs).
        Assert.Matches("(?s)Elementos horizontales de separaci\\'f3n}((?!\\trowd\\cellx8504).)*intbl 300\\cell", documento)
        ' No heading for a group with no closures.
        Assert.DoesNotContain("{\b Fachadas}", documento)
        Assert.DoesNotContain("mem_texto_rtf_mem", documento)
        Assert.DoesNotContain("@", documento)
    End Sub

    <Fact>
    Public Sub Un_proxecto_quitase_da_lista_engadese_de_novo_e_eliminase()
        Dim outra As String = Novo_proxecto("Obra a conservar")
        Dim ruta As String = Novo_proxecto("Obra a quitar")
        Elemento("MenuItemArquivoInicio").PerformClick()
        Dim lista As ListView = CType(Control(f.ofrminicio, "WinListView1"), ListView)
        ' With no work chosen, Eliminar and Abrir ask for one and leave the list as it was.
        lista.SelectedIndices.Clear()
        Dim avisos As List(Of String) = CTE_HETests.Avisos(Sub()
                                                               Premer(f.ofrm_menu_inicio, "LinkLb_eliminar")
                                                               CType(Control(f.ofrminicio, "WinButton1"), Button).PerformClick()
                                                           End Sub)
        Assert.Equal({"Elija un proyecto de la lista.", "Elija un proyecto de la lista."}, avisos)
        Assert.True(IO.Directory.Exists(ruta))
        ' With two works chosen, Quitar and Eliminar act on the one Abrir opens, the last chosen.
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Obra a conservar").Selected = True
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Obra a quitar").Selected = True
        Premer(f.ofrm_menu_inicio, "LinkLb_quitar")
        Assert.Equal(0, BD_temporal.Ler(xeral, "SELECT * FROM Proyectos WHERE nombre_proy = 'Obra a quitar'").Rows.Count)
        Assert.Equal(1, BD_temporal.Ler(xeral, "SELECT * FROM Proyectos WHERE nombre_proy = 'Obra a conservar'").Rows.Count)
        Assert.True(IO.Directory.Exists(ruta))

        ' Its folder, added again, goes back on the list and opens.
        f.Abrir_Proxecto_exterior(ruta)
        Assert.Equal(1, BD_temporal.Ler(xeral, "SELECT * FROM Proyectos WHERE nombre_proy = 'Obra a quitar'").Rows.Count)
        Assert.Equal("Obra a quitar", Control(f, "lbl_nome_proxecto").Text)

        Elemento("MenuItemArquivoInicio").PerformClick()
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Obra a conservar").Selected = True
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Obra a quitar").Selected = True
        Premer(f.ofrm_menu_inicio, "LinkLb_eliminar")
        Assert.Equal(0, BD_temporal.Ler(xeral, "SELECT * FROM Proyectos WHERE nombre_proy = 'Obra a quitar'").Rows.Count)
        Assert.False(IO.Directory.Exists(ruta))
        Assert.True(IO.Directory.Exists(outra))
        Assert.False(lista.Items.Cast(Of ListViewItem).Any(Function(i) i.Text = "Obra a quitar"))
    End Sub

    <Fact>
    Public Sub Os_elementos_do_menu_abren_a_xanela_que_nomean()
        Assert.Equal("frm_conversion_unidades", Abre("MenuItemUtilidadesConversionUnidades"))
        Assert.Equal("Form_calc_deps_auxi_alim", Abre("MenuItemUtilidadesCalcGrpPresion_01"))
        Assert.Equal("Form_calc_deps_pres", Abre("MenuItemUtilidadesCalcGrpPresion_02"))
        Assert.Equal("frm_xestion_materiais", Abre("MenuItemEstudoPechesXestionMateriais"))
        Assert.Equal("frm_xestion_peches_CTE", Abre("MenuItemEstudoPechesXestionPeches_CTE"))
        Assert.Equal("frm_xestion_materiais_CTE", Abre("MenuItemEstudoPechesXestionMateriais_CTE"))
        ' With no update file in the working folder, the online update names the running version (message 173).
        Assert.Equal("Form_mensaxe", Abre("MenuItemFerramentasActualizacionEnLinea"))
        Assert.Equal("Form_xestion_axentes_estudo", Abre("MenuItemEstudoAxentesXestion"))
        Assert.Equal("frm_cargarCerr", Abre("MenuItemEstudoPechesXestionPeches"))
        Assert.Equal("Form_Calculo_Termico_Dos_Peches", Abre("MenuItemEstudoPechesCalculoTermico"))
        Assert.Equal("frm_acerca", Abre("MenuItemAxudaAcercaMemoriasDesenvolvemento"))
        Assert.Equal("Form_aviso_inicial", Abre("MenuItemAxudaCondicionsUso"))
        Assert.Equal("Form_importar_proxecto", Abre("MenuItemArquivoImportar"))
        ' With a project open, the works menus act on it.
        Novo_proxecto("Obra do menu")
        Assert.Equal("Form_exportar_proxecto", Abre("MenuItemArquivoExportar"))
        Assert.Equal("form_modificar_proxecto", Abre("MenuItemObraDatosNome"))
        Assert.Equal("Form_Calculo_Condensacion_Dos_Peches", Abre("MenuItemObraPechesCalculoCondensacion"))
    End Sub

    <Fact>
    Public Sub O_idioma_cambia_nos_menus_e_na_xanela_aberta()
        Dim ruta As String = Novo_proxecto("Obra do idioma")
        ' A Galician project opens in Galician, the main menu and the side menus too: Galician chosen while the new work is open
        ' stays the work's when Spanish is chosen back at the start screen.
        Dim p As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(ruta, "P_000001.mdb"))
        Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Elemento("MenuItemArquivoInicio").PerformClick()
        Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Dim lista As ListView = CType(Control(f.ofrminicio, "WinListView1"), ListView)
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Obra do idioma").Selected = True
        CType(Control(f.ofrminicio, "WinButton1"), Button).PerformClick()
        Assert.Equal("&Arquivo", f.Menu.MenuItems(0).Text)
        Assert.Equal("GoolZoom (google maps e catastro)", Elemento("MenuItemUtilidadesGoolZoom").Text)
        Assert.Equal("Novo proxecto", Control(f.ofrm_menu_inicio, "LinkLb_nuevo").Text)
        Assert.Equal("Proxecto", Control(f.ofrm_menu_inicio, "Lbl_titulo").Text)
        Assert.Equal("XENERALIDADES", Control(Control(f.ofrm_menu_Proy_Bas, "CollapsiblePanel_definicion"), "Lbl_titulo").Text)
        ' The LOE acts' links of the works menu and the college documents menu too.
        Assert.Equal("Notificación pola Dirección Facultativa ao Promotor da Terminación da Obra.", Control(f.ofrm_menu_obra, "Lkl_fo_doc_09").Text)
        Assert.Equal("Acta de Manifestacións para os supostos en que coincidan na mesma persoa, física ou xurídica, a condición de Promotor e Construtor.", Control(f.ofrm_menu_documentacion, "LinkLabel5").Text)
        Dim aviso As String = Nothing
        principal.Menu_modal("MenuItemObraDatosLocalizacion", Sub(x As Form)
                                                                  If TypeOf x Is forms_comunes.form_modificar_proxecto Then aviso = Control(x, "lbl_info").Text
                                                                  x.Close()
                                                              End Sub)
        Assert.Equal("A provincia e o concello obtivéronse dos datos xerais; para modificalos prema na imaxe", aviso)
        principal.Menu_modal("MenuItemAxudaAcercaMemoriasXuntaGoberno", Sub(x As Form)
                                                                          aviso = Control(x, "Label2").Text
                                                                          x.Close()
                                                                      End Sub)
        Assert.Equal("-Xunta de Goberno do Colexio Profesional de Exemplo:", aviso)
        Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.Equal("&Archivo", f.Menu.MenuItems(0).Text)
        Assert.Equal("Notificación por la Dirección Facultativa al Promotor de la Terminación de la Obra.", Control(f.ofrm_menu_obra, "Lkl_fo_doc_09").Text)
        Clic(Control(f, "lb_agentes"))
        Premer(f.ofrm_menu_agentes, "Lkl_Agentes")
        Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Equal("&Arquivo", f.Menu.MenuItems(0).Text)
        Assert.Equal("Novo proxecto", Control(f.ofrm_menu_inicio, "LinkLb_nuevo").Text)
        Assert.True(Elemento("MenuItemFerramentasIdiomaGalego").Checked)
        Assert.False(Elemento("MenuItemFerramentasIdiomaEspanol").Checked)
        Assert.Equal(Idiomas.IdiomasUtilidades.Idiomas.galego, CType(Control(f.m_frm_actual, "Control_agentes1"), Agentes.Control_agentes).Idioma)
        ' The new-work window's notice of a college the licence leaves out, in Galician too.
        Assert.Equal("A licenza que posúe non lle permite realizar proxectos para esta estrutura colexial", Control(CType(Campo("ofrmtipo_obra"), Form), "lb_colexio_non_disponhible").Text)
        ' Back at the start screen no project is current: a language chosen there leaves the last one's alone.
        Elemento("MenuItemArquivoInicio").PerformClick()
        Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.Equal("galego", BD_temporal.Ler(p, "SELECT Idioma FROM Idioma_Proyecto").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Salir_garda_unha_copia_de_General_e_o_idioma_e_remata_o_programa()
        Dim copia As String = IO.Path.Combine(Environment.CurrentDirectory, "General_bak.mdb")
        IO.File.Delete(copia)
        Novo_proxecto("Obra ao sair")
        Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    ' Once the start's splash is gone: while it stands the main window takes no click.
                                    If Not f.Enabled OrElse Application.OpenForms.Cast(Of Form)().Any(Function(x) x.Modal) Then Return
                                    reloxo.Stop()
                                    Elemento("MenuItemArquivoSair").PerformClick()
                                End Sub
        reloxo.Start()
        ' As the start runs it: the message loop returns once Salir has closed the main window.
        Application.Run(f)
        Assert.True(f.IsDisposed)
        Assert.True(IO.File.Exists(copia))
        Assert.Equal("galego", BD_temporal.Ler(xeral, "SELECT Idioma FROM idioma_memoria").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Cambiar_o_nome_da_obra_amosao_sen_avisos()
        ' A work whose folder has an apostrophe.
        Novo_proxecto("Casa d'Ana")
        Dim avisos As New List(Of String)
        principal.Menu_modal("MenuItemObraDatosNome", Sub(x As Form)
                                                           If TypeOf x Is forms_comunes.form_modificar_proxecto Then
                                                               Control(x, "txt_nome_proxecto").Text = "Casa Souto & Pérez"
                                                               CType(Control(x, "btn_aceptar"), Button).PerformClick()
                                                           ElseIf TypeOf x Is Idiomas.Form_mensaxe Then
                                                               avisos.Add(String.Join(" ", x.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                                               x.Close()
                                                           End If
                                                       End Sub)
        Assert.Empty(avisos)
        ' The label shows the name as typed: its "&" is no mnemonic.
        Assert.Equal("Casa Souto & Pérez", Control(f, "lbl_nome_proxecto").Text)
        Assert.False(CType(Control(f, "lbl_nome_proxecto"), Label).UseMnemonic)
        ' Both the list's row and the work's own data are renamed.
        Assert.Equal(1, BD_temporal.Ler(xeral, "SELECT * FROM Proyectos WHERE nombre_proy = 'Casa Souto & Pérez'").Rows.Count)
        Assert.Equal("Casa Souto & Pérez", BD_temporal.Ler(principal.P(), "SELECT nombre_proy FROM Datos_Proyecto").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Unha_obra_nova_cuxos_datos_a_base_de_datos_non_garda_avisa()
        ' The template each new work's database is copied from, its Datos_Proyecto left with one column, refuses the work's row.
        Dim modelo As String = IO.Path.Combine(BD_temporal.Cartafol_de_traballo(), "P_000001.mdb")
        Dim orixinal As String = IO.Path.GetTempFileName()
        IO.File.Copy(modelo, orixinal, True)
        Dim avisos As List(Of String)
        Try
            Dim m As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & modelo)
            BD_temporal.Executar(m, "DROP TABLE Datos_Proyecto")
            BD_temporal.Executar(m, "CREATE TABLE Datos_Proyecto (id_proyecto INT)")
            avisos = CTE_HETests.Avisos(Sub() Novo_proxecto("Obra sen datos"))
        Finally
            IO.File.Copy(orixinal, modelo, True)
        End Try
        ' The user is told, and the work is not set up as made.
        Assert.Single(avisos)
        Assert.False(Elemento("MenuItemElementosObra").Visible)
    End Sub

    <Fact>
    Public Sub A_xanela_de_obra_nova_rexeita_un_numero_de_plantas_non_valido_coa_sua_mensaxe()
        Premer(f.ofrm_menu_inicio, "Linklb_nuevo")
        Dim tipo As Form = CType(Campo("ofrmtipo_obra"), Form)
        Control(tipo, "txt_nome_proxecto").Text = "Obra sen plantas"
        Control(tipo, "TextBox2").Text = "Vivenda unifamiliar"
        Control(tipo, "TextBox3").Text = "Rúa Nova"
        Control(tipo, "TextBox4").Text = "3"
        Control(tipo, "lbl_provincia").Text = "Lugo"
        Control(tipo, "lbl_valor_municipio").Text = "Lugo"
        Dim aceptar As Action = Sub() Clic(Control(tipo, "WinButton1"))
        ' Each count the window refuses is named in the message, not the work's name, folder or place, which are filled.
        Control(tipo, "tb_num_plantas").Text = "dúas"
        Assert.Equal({"El número de plantas sobre rasante no es válido."}, CTE_HETests.Avisos(aceptar).ToArray())
        Control(tipo, "tb_num_plantas").Text = "0"
        Control(tipo, "tb_num_sotanos").Text = "-1"
        Assert.Equal({"El número de plantas bajo rasante no es válido."}, CTE_HETests.Avisos(aceptar).ToArray())
        Control(tipo, "tb_num_sotanos").Text = "0"
        Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Equal({"A obra debe ter polo menos unha planta."}, CTE_HETests.Avisos(aceptar).ToArray())
    End Sub

    <Fact>
    Public Sub Na_xanela_de_obra_nova_un_clic_na_barra_de_pasos_amosa_o_paso_premido()
        Premer(f.ofrm_menu_inicio, "Linklb_nuevo")
        Dim barra As controles.BarraProgreso = CType(Control(CType(Campo("ofrmtipo_obra"), Form), "progressCaracteristicas"), controles.BarraProgreso)
        ' The bar's 3 steps share its width: a click just inside the second one, in the bar's own coordinates, shows the second step.
        Dim x As Integer = CInt(barra.Width / 3) + 8
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(barra, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, 5, 0)})
        Assert.Equal(2, barra.PosicionActual)
    End Sub

    <Fact>
    Public Sub Un_proxecto_copiase_co_seu_cartafol_e_os_seus_datos()
        Novo_proxecto("Outra obra")
        Dim ruta As String = Novo_proxecto("Obra orixinal & Cía")
        Elemento("MenuItemArquivoInicio").PerformClick()
        Dim lista As ListView = CType(Control(f.ofrminicio, "WinListView1"), ListView)
        ' With two works chosen, the last one, the one Abrir opens, is copied.
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Outra obra").Selected = True
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Obra orixinal & Cía").Selected = True
        ' In Galician, the copy window speaks Galician.
        Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim orixe As String = Nothing
        Dim nome_orixe As Label = Nothing
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If TypeOf x Is WindowsApplication3.frm_copy_proyecto Then
                                            orixe = Control(x, "Groupb1").Text
                                            nome_orixe = CType(Control(x, "lb_nombre_origen"), Label)
                                            Control(x, "lb_ruta_destino").Text = proxectos
                                            Control(x, "tb_nombre_destino").Text = "Obra copiada"
                                            CType(Control(x, "btn_aceptar"), Button).PerformClick()
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        Premer(f.ofrm_menu_inicio, "LinkLb_copiar")
        reloxo.Stop()
        Dim copia As String = IO.Path.Combine(proxectos, "Obra copiada")
        Assert.True(IO.File.Exists(IO.Path.Combine(copia, "P_000001.mdb")))
        Assert.True(IO.File.Exists(IO.Path.Combine(ruta, "P_000001.mdb")))
        Assert.Equal(copia, BD_temporal.Ler(xeral, "SELECT ruta_proyecto FROM Proyectos WHERE nombre_proy = 'Obra copiada'").Rows(0)(0))
        Dim p As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(copia, "P_000001.mdb"))
        Assert.Equal("Obra copiada", BD_temporal.Ler(p, "SELECT nombre_proy FROM Datos_Proyecto").Rows(0)(0))
        Assert.True(lista.Items.Cast(Of ListViewItem).Any(Function(i) i.Text = "Obra copiada"))
        Assert.Equal("Proxecto orixe", orixe)
        ' The source's name shows as typed, its "&" no mnemonic.
        Assert.Equal("Obra orixinal & Cía", nome_orixe.Text)
        Assert.False(nome_orixe.UseMnemonic)
    End Sub

    <Fact>
    Public Sub Un_proxecto_dunha_version_anterior_actualizase_ao_abrilo()
        Dim ruta As String = Novo_proxecto("Obra vella")
        Dim p As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(ruta, "P_000001.mdb"))
        Dim bd As New Acceso_datos.Acceso_datos
        bd.conexion = p
        Assert.Equal("", bd.ejecuta_actualizacion("UPDATE Datos_Proyecto SET version = '2.0.31'"))
        bd.cerrar_conexion()
        Elemento("MenuItemArquivoInicio").PerformClick()
        Dim lista As ListView = CType(Control(f.ofrminicio, "WinListView1"), ListView)
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Obra vella").Selected = True
        CType(Control(f.ofrminicio, "WinButton1"), Button).PerformClick()
        Assert.Equal("2.0.41", BD_temporal.Ler(p, "SELECT version FROM Datos_Proyecto").Rows(0)(0))
        Assert.Equal("2.0.41", BD_temporal.Ler(xeral, "SELECT version FROM Proyectos WHERE nombre_proy = 'Obra vella'").Rows(0)(0))
        Assert.Equal("Obra vella", Control(f, "lbl_nome_proxecto").Text)
    End Sub

End Class
