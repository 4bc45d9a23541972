Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The fire-safety document (DB-SI), from the basic-project menu of the main window on a new work.
''' </summary>
Public Class CTE_SITests
    Implements IDisposable

    Private ReadOnly principal As New Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    ''' <summary>Adds a row to a list control with its link and types the texts into its new row's boxes.</summary>
    Private Shared Sub Engadir(ByVal lista As Control, ByVal ligazon As String, ByVal ParamArray caixas_e_textos() As String)
        BD_temporal.Premer(lista, ligazon)
        For i As Integer = 0 To caixas_e_textos.Length - 1 Step 2
            lista.Controls.Find(caixas_e_textos(i), True).Last().Text = caixas_e_textos(i + 1)
        Next
    End Sub

    Private Shared Sub Escoller(ByVal f As Control, ByVal lista As String, ByVal i As Integer)
        CType(Programa.Control(f, lista), ComboBox).SelectedIndex = i
    End Sub

    Private Sub Gardar(ByVal f As Form)
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()))
    End Sub

    <Fact>
    Public Sub O_DB_SI_garda_dous_sectores_a_lonxitude_dun_recinto_dúas_saídas_e_o_tempo_de_exposicion_e_o_documento_os_ten()
        principal.Novo_proxecto("Obra SI")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel3")
        Assert.IsType(Of CTE.Form_Codigo_Tecnico_DB_SI)(f)
        CType(Programa.Control(f, "Radio_P01_Si"), RadioButton).Checked = True
        Engadir(Programa.Control(f, "Ctrl_sectores"), "Lkl_engadir", "Txt_01", "Vivendas", "Txt_02", "250")
        ' The sector just added: its use, one situation and its walls' fire resistance.
        Escoller(Programa.Control(f, "Ctrl_sectores"), "Ccf_uso", 7)
        CType(Programa.Control(Programa.Control(f, "Ctrl_sectores"), "Ckb_situacion_03"), CheckBox).Checked = True
        Escoller(Programa.Control(f, "Ctrl_sectores"), "Ccf_resistencia_03", 0)
        Engadir(Programa.Control(f, "Ctrl_sectores"), "Lkl_engadir", "Txt_01", "Garaxe", "Txt_02", "80")
        ' A room named with an "&": its name goes into the XML with its exits' too
        Engadir(Programa.Control(f, "Ctrl_recintos"), "Lkl_engadir_recinto", "Txt_nome_recinto", "Salón & estar", "Txt_recinto_superficie", "40")
        ' A new room of a dwelling takes the first use, the one its row shows and the document prints
        Assert.Equal({"Cualquiera", "Cualquiera"}, {Programa.Control(Programa.Control(f, "Ctrl_recintos"), "ccf_tipo_uso").Text, CType(Programa.Control(f, "Ctrl_recintos"), CTE.Control_crear_recintos).Recintos.Recintos(0).sRecinto_uso})
        ' The room added has its evacuation length row at once.
        Programa.Control(f, "Ctrl_loxitudes_evacuacion").Controls.Find("Txt_lonx_max_proxecto", True).Single().Text = "18"
        ' Siguiente up to the exits panel; once the room has two exits, Siguiente shows the lengths panel with the two-route box.
        For i As Integer = 1 To 30
            If f.Controls.GetChildIndex(Programa.Control(f, "Panel11")) > 0 Then BD_temporal.Premer(f, "LinkLabel_siguiente")
        Next
        Engadir(Programa.Control(f, "Ctrl_saidas_recintos"), "Lkl_engadir", "Txt_nome_saida", "Porta principal")
        Engadir(Programa.Control(f, "Ctrl_saidas_recintos"), "Lkl_engadir", "Txt_nome_saida", "Porta do patio")
        BD_temporal.Premer(f, "LinkLabel_siguiente")
        ' Two exits give the room its use's two-exit limits (Cualquiera: 50 and 25 m), in the lengths' panel and the stored room
        Assert.Equal({"50", "25"}, {"Txt_lonx_max_DBSI", "Txt_l_recorridos_DBSI"}.Select(Function(n) Programa.Control(f, "Ctrl_loxitudes_evacuacion").Controls.Find(n, True).Single().Text).ToArray())
        Assert.Equal(0, f.Controls.GetChildIndex(Programa.Control(f, "Panel11_B")))
        Programa.Control(f, "Ctrl_loxitudes_evacuacion").Controls.Find("Txt_l_recorridos_proxecto", True).Single().Text = "12"
        Gardar(f)
        Assert.Equal(2, BD_temporal.Ler(principal.P(), "SELECT * FROM DB_SI_Saidas_dos_recintos").Rows.Count)
        Assert.Equal(50.0, CDbl(BD_temporal.Ler(principal.P(), "SELECT dRecinto_lonxitude_max_DBSI FROM DB_SI_Recintos").Rows(0)(0)))
        ' The equipment panel's link lists the rooms to give equipment to
        Dim listados As New List(Of String)
        CTE_HETests.Avisos(Sub() BD_temporal.Premer(Programa.Control(f, "Ctrl_dotacions"), "Lkl_engadir_recintos_locais"),
                           Sub(d)
                               listados.AddRange(Programa.Control(d, "Panel_elementos").Controls.OfType(Of CTE.Control_locais_existentes_datos)().Select(Function(c) c.Nome_elemento))
                               d.Close()
                           End Sub)
        Assert.Contains("Salón & estar", listados)
        ' Equipment typed with an "&" in its name
        Engadir(Programa.Control(f, "Ctrl_dotacions"), "Lkl_Engadir", "Txt_nombre", "Garaxe & trasteiros")
        ' Selected, a row shows its use's questions (a dwelling's) and no other use's; Yes to its detection and alarm
        Dim dotacions As Control = Programa.Control(f, "Ctrl_dotacions")
        Dim paneis() As String = {"Pnl_01_Xeral", "Pnl_02_LocaisRiscoBaixoMedio", "Pnl_03_LocaisRiscoAlto", "Pnl_04_ResidencialVivenda", "Pnl_05_Administrativo_Docente_PublicaConcurrencia",
                                  "Pnl_07_Hospitalario", "Pnl_08_ResidencialPublico", "Pnl_09_Comercial", "Pnl_P10_aparcamiento"}
        Assert.Equal({"Pnl_04_ResidencialVivenda"}, paneis.Where(Function(n) Programa.Control(dotacions, n).Visible).ToArray())
        Escoller(dotacions, "Ccf_P04_02", 0)
        ' Another dwelling's equipment, not answered there yet, shows no answer
        Engadir(dotacions, "Lkl_Engadir", "Txt_nombre", "Trasteiro")
        Assert.Equal(-1, CType(Programa.Control(dotacions, "Ccf_P04_02"), ComboBox).SelectedIndex)
        ' The general installation is the building's: selected as a click in it does, the general questions; Yes to portable extinguishers, and its ascending height
        Dim xeral As CTE.Control_dotacions_datos = CType(dotacions.Controls.Find("Txt_nombre", True).First(Function(c) c.Text = "Edificio o establecimiento").Parent, CTE.Control_dotacions_datos)
        xeral.Seleccionado = True
        Assert.Equal({"Pnl_01_Xeral"}, paneis.Where(Function(n) Programa.Control(dotacions, n).Visible).ToArray())
        Escoller(dotacions, "Ccf_P01_01", 0)
        Programa.Control(xeral, "Txt_altura_ascendente").Text = "12,5"
        ' A door in the evacuation routes, opening in the evacuation direction, manual: it meets the requirements
        CType(Programa.Control(f, "Control_radio_flat63"), RadioButton).Checked = True
        Engadir(Programa.Control(f, "Ctrl_portas_de_evacuacion"), "Lkl_engadir", "Txt_Nome_porta_de_evacuacion", "Puerta del patio")
        CType(Programa.Control(Programa.Control(f, "Ctrl_portas_de_evacuacion"), "Ckb_abre_no_sentido"), CheckBox).Checked = True
        Gardar(f)
        ' The installation's surface typed after saving is kept by the window's close
        Programa.Control(Programa.Control(f, "Ctrl_dotacions").Controls.Find("Txt_nombre", True).First(Function(c) c.Text = "Garaxe & trasteiros").Parent, "Txt_superficie").Text = "45"

        ' Reopened, the first sector is the one panel 28 edits: its fire data give the equivalent exposure time.
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel3")
        ' The general installation comes back in its place, once, with its height and answer
        Dim elementos() As Tipos_de_datos.Estructuras.Dotacion = CType(Programa.Control(f, "Ctrl_dotacions"), CTE.Control_dotacions).Elementos
        Assert.Equal({"Edificio o establecimiento", "Garaxe & trasteiros", "Trasteiro"}, elementos.Select(Function(d) d.sNome_dotacion).ToArray())
        Assert.Equal({"12,5", "si"}, {elementos(0).dAltura_de_evacuacion_ascendente.ToString(), elementos(0).eExtintor_portatil.ToString()})
        Assert.Equal("18", Programa.Control(f, "Ctrl_loxitudes_evacuacion").Controls.Find("Txt_lonx_max_proxecto", True).Single().Text)
        Assert.Equal("12", Programa.Control(f, "Ctrl_loxitudes_evacuacion").Controls.Find("Txt_l_recorridos_proxecto", True).Single().Text)
        Assert.Equal(0, CType(Programa.Control(f, "Ctrl_listado_sectores"), CTE.Control_listado_sectores).posicion_sector_seleccionado)
        Assert.Equal("Residencial vivienda", Programa.Control(f, "Txt_P28_uso_sector").Text)
        Assert.Equal("Sobre rasante, altura de evacuación hasta 15 m", Programa.Control(f, "Txt_P28_situacion_sector_03").Text)
        CType(Programa.Control(f, "Radio_P28_01_Taboa_3_1_e_3_2"), RadioButton).Checked = True
        ' The tables' method shows the sectors list and the tables' panel.
        Assert.True(Programa.Control(f, "Pnl_Jus_Inc_Res_Ele_Met_Scs").Visible And Programa.Control(f, "Pnl_Jus_Inc_Res_Ele_Met_Tab_P29").Visible)
        For Each caixa_valor As String() In {({"Txt_P28_01_Coe_conversion", "0,07"}), ({"Txt_P28_02_Sup_Abe_fachada", "10"}), ({"Txt_P28_04_Sup_Con_solo", "100"}),
                                              ({"Txt_P28_05_Alt_H", "3"}), ({"Txt_P28_06_Sup_Tot_envolvente", "400"}), ({"Txt_P28_08_Den_Car_lume", "650"})}
            Programa.Control(f, caixa_valor(0)).Text = caixa_valor(1)
        Next
        Escoller(f, "Ccf_P28_04_Mat_sec_transversal", 0)
        Escoller(f, "Ccf_P28_05_Mat_incendiado", 1)
        Escoller(f, "Ccf_P28_07_Actividade", 1)
        Escoller(f, "Ccf_P28_09_Alt_evacuacion", 0)
        Escoller(f, "Ccf_P28_03_Resistencia_03", 1)
        ' te = kb wf kc qf,d = 0,07 x 1,66 x 1 x 650 x 1 x 1,23 (Af 100 m2) x 1 x 1 x 1
        Assert.Equal("93", Programa.Control(f, "Txt_P28_09_Tem_Equ_Exp_lume_DB_SI").Text)
        Gardar(f)

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel3")
        Assert.Equal("93", Programa.Control(f, "Txt_P28_09_Tem_Equ_Exp_lume_DB_SI").Text)
        Assert.Equal("R 60", Programa.Control(f, "Ccf_P28_03_Resistencia_03").Text)
        Assert.True(Programa.Control(f, "Pnl_Jus_Inc_Res_Ele_Met_Tab_P29").Visible)
        Gardar(f)
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        CTE_HETests.Visualizado(principal, "DB_SI")
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_SI_esp_gen.rtf"))
        For Each texto As String In {"Vivendas", "Garaxe", "Porta principal", "Porta do patio", "Garaxe & trasteiros", "18,0\cell\pard\intbl 25,0\cell\pard\intbl 12,0\cell", "Superficie (m\'b2): 45,0\par"}
            Assert.Contains(texto, documento)
        Next
        ' The sector's use, its conditions and its situation with the walls' EI and, by table 3.1, the structure's R; the
        ' other sector has no use chosen, so no use's conditions.
        For Each texto As String In {"Uso previsto: Residencial vivienda\par Situaci\'f3n: \par \tab - Sobre rasante, altura de evacuaci\'f3n hasta 15 m: resistencia al fuego de paredes y techos EI 60\par",
                                     "Residencial vivienda: la superficie construida de cada sector de incendio no excede",
                                     "Sector Vivendas (Residencial vivienda): resistencia al fuego suficiente de los elementos estructurales seg\'fan la tabla 3.1 del DB SI 6.\par \tab - Sobre rasante, altura de evacuaci\'f3n hasta 15 m: resistencia al fuego de la estructura R 60"}
            Assert.Contains(texto, documento)
        Next
        Assert.DoesNotContain("Administrativo: la superficie", documento)
        ' The building's installation: its general use and height, and its one Yes with the general conditions
        Dim dotacion_xeral As String = documento.Substring(documento.IndexOf("{\b Edificio o establecimiento}"))
        dotacion_xeral = dotacion_xeral.Substring(0, dotacion_xeral.IndexOf("{\b Garaxe & trasteiros}"))
        Assert.StartsWith("{\b Edificio o establecimiento}\par Uso previsto: General\par Altura de evacuaci\'f3n ascendente (m): 12,5\par", dotacion_xeral)
        Assert.Contains("Extintores port\'e1tiles\cell\pard\intbl Uno de eficacia 21A-113B a 15 m de recorrido en cada planta", dotacion_xeral)
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(dotacion_xeral, "\\row ").Count)
        ' The dwelling's equipment prints its Yes with a dwelling's conditions
        Assert.Contains("Sistema de detecci\'f3n y de alarma de incendio\cell\pard\intbl En residencial vivienda, si la altura de evacuaci\'f3n excede de 50 m.", documento)
        ' Fire brigade, answers as at first (evacuation height up to 9 m, no dead-end access roads): their own sentences
        Assert.Contains("No existen v\'edas de acceso sin salida de m\'e1s de 20 m de largo.", documento)
        ' The door's manoeuvre and its compliance text
        Assert.Contains("Maniobra: Manual\par Cumple: dispositivo de f\'e1cil y r\'e1pida apertura desde el lado de la evacuaci\'f3n", documento)
        ' Its title; the room's exits print the options its answers chose, once each; no two words run together.
        Assert.Contains("{\b DB SI Seguridad en caso de incendio}", documento)
        Assert.Equal(1, Text.RegularExpressions.Regex.Matches(documento, "La altura de evacuaci\\'f3n de la planta").Count)
        Assert.DoesNotContain("una \'fanica salida", documento)
        ' The occupancy heading before its table; no run of more than two empty lines, ignorable groups aside.
        Assert.InRange(documento.IndexOf("C\'e1lculo de la ocupaci\'f3n"), 0, documento.IndexOf("{\b Recinto}\cell"))
        Assert.DoesNotMatch("(\\par(?![a-z])\s*){4}", documento.Replace("{\*\grupo \row }", ""))
        Assert.DoesNotMatch("[a-z]\.?[A-Z][a-z]|\\par(?!d[^a-zA-Z])[a-zA-Z]", documento)
        ' In Galician its captions are Galician
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel3")
        Assert.Equal({"Marque se existe esta situación", "Anexo SI A Terminoloxía."}, {Programa.Control(f, "label22").Text, Programa.Control(f, "label79").Text})
        ' as are the fire-spread risk panels' check boxes and the party walls' heading
        Assert.Equal({"Existe a situación", "Medianeiras e fachadas (artigo 1). Sección SI 2 Propagación Exterior"},
                     {Programa.Control(Programa.Control(f, "Control_riscos_propagacion_vertical1"), "Ckb_existe_situacion").Text, Programa.Control(f, "Label30").Text})
        ' and the facing facades' (06_C, 06_D) and the roof's (09) check boxes
        Assert.Equal({"Existe a situación", "Cumpre os requisitos", "Cumpre os requisitos"},
                     {Programa.Control(Programa.Control(f, "Ctrl_riscos_propagacion_horizontal_P06C_01"), "Ckb_existe_situacion").Text,
                      Programa.Control(Programa.Control(f, "Ctrl_riscos_propagacion_horizontal_P06D_03"), "Ckb_cumpre_requisitos").Text,
                      Programa.Control(Programa.Control(f, "Ctrl_risco_propagacion_por_cuberta"), "Ckb_cumpre_requisitos").Text})
        ' A door added in Galician is listed among the evacuation elements as a door, in Galician
        Engadir(Programa.Control(f, "Ctrl_portas_de_evacuacion"), "Lkl_engadir", "Txt_Nome_porta_de_evacuacion", "Porta & saída")
        ' and the doors' panel speaks Galician, its manoeuvre in the document's words
        Assert.Equal({"Engadir", "Abatible con eixe de xiro vertical", "Manual", "Abre no sentido da evacuación", "Cumpre"},
                     {"Lkl_engadir", "Cbx_tipo_de_porta", "Cbx_manobra", "Ckb_abre_no_sentido", "Lbl_cumpre"}.Select(Function(n) Programa.Control(Programa.Control(f, "Ctrl_portas_de_evacuacion"), n).Text).ToArray())
        ' and the sectors' list speaks Galician
        Dim sectores() As String = {"Lkl_engadir", "Lkl_eliminar", "Lbl_nome", "Lbl_superficie", "Lbl_uso", "Lbl_situacion"}
        Assert.Equal({"Engadir", "Eliminar", "Nome do sector", "Superficie (m²)", "Uso previsto", "Situación"}, sectores.Select(Function(n) Programa.Control(Programa.Control(f, "Ctrl_sectores"), n).Text).ToArray())
        ' with the saved sector's use chosen again and its situation, in Galician; a sector added takes a use and a situation
        Dim ctrl_sectores As Control = Programa.Control(f, "Ctrl_sectores")
        Assert.Equal({"Residencial vivenda", "Sobre rasante, altura de evacuación ata 15 m"}, {Programa.Control(ctrl_sectores, "Ccf_uso").Text, Programa.Control(ctrl_sectores, "Ckb_situacion_03").Text})
        Engadir(ctrl_sectores, "Lkl_engadir", "Txt_01", "Soto", "Txt_02", "300")
        Escoller(ctrl_sectores, "Ccf_uso", 1)
        CType(Programa.Control(ctrl_sectores, "Ckb_situacion_02"), CheckBox).Checked = True
        Escoller(ctrl_sectores, "Ccf_resistencia_02", 1)
        ' The equipment panel's question mark is Galician
        Assert.Equal("Consulte as condicións da instalación no documento básico.", CType(Programa.Control(Programa.Control(f, "Ctrl_dotacions"), "Ctrl_interrogacion_P01_01"), controles.Control_interrogacion).mensaxe)
        ' and a specially protected stair as such
        Dim escaleira As New Tipos_de_datos.Estructuras.Escaleira With {.Nome_escaleira = "Escaleira B", .eProteccion_minima_proxecto = Tipos_de_datos.Enumerados.Escaleiras_Tipo_de_escaleira.Especialmente_protexida}
        CType(Programa.Control(f, "Ctrl_Elementos_de_evacuacion"), CTE.Control_Elementos_de_evacuacion_DB_SI).Engadir_escaleira(escaleira)
        Gardar(f)
        documento = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_SI_gal_gen.rtf"))
        Assert.Contains("Porta & sa\'edda\cell\pard\intbl Porta\cell", documento)
        Assert.Contains("Escaleira B\cell\pard\intbl Escaleira especialmente protexida\cell", documento)
        Assert.Contains("Uso previsto: Residencial vivenda\par Situaci\'f3n: \par \tab - Sobre rasante, altura de evacuaci\'f3n ata 15 m: resistencia ao lume de paredes e teitos EI 60\par", documento)
        Assert.Contains("Uso previsto: Aparcadoiro\par Situaci\'f3n: \par \tab - Soto, altura de evacuaci\'f3n ata 28 m: resistencia ao lume de paredes e teitos EI 90\par", documento)
        ' Switched to Spanish with the window open, the equipment panel speaks Spanish
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.Equal("Consulte las condiciones de la instalación en el documento básico.", CType(Programa.Control(Programa.Control(f, "Ctrl_dotacions"), "Ctrl_interrogacion_P01_01"), controles.Control_interrogacion).mensaxe)
        ' as does the sectors' list, the sector keeping its use and situation
        Assert.Equal({"Añadir", "Eliminar", "Nombre del sector", "Superficie (m²)", "Uso previsto", "Situación"}, sectores.Select(Function(n) Programa.Control(Programa.Control(f, "Ctrl_sectores"), n).Text).ToArray())
        Assert.Equal({"Aparcamiento", "Sótano, altura de evacuación hasta 28 m", "True"}, {Programa.Control(ctrl_sectores, "Ccf_uso").Text, Programa.Control(ctrl_sectores, "Ckb_situacion_02").Text, CType(Programa.Control(ctrl_sectores, "Ckb_situacion_02"), CheckBox).Checked.ToString()})
    End Sub

    ''' <summary>
    ''' Runs accion and gives the title and text of each information window it opened, and the message boxes met, each read
    ''' and then closed by one timer (two timers raced on a slow machine: the one closing every window came first).
    ''' </summary>
    Private Shared Function Informacions(ByVal accion As Action, Optional ByVal mensaxes As List(Of Form) = Nothing) As List(Of String())
        Dim vistas As New List(Of Form)
        Dim lidas As New List(Of String())
        Using reloxo As New Timer With {.Interval = 50}
            AddHandler reloxo.Tick, Sub()
                                        For Each x As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal AndAlso o.GetType().Name <> "frm_inicio_cat").ToArray()
                                            If TypeOf x Is controles.Form_Informacion_Rtf Then
                                                If Not vistas.Contains(x) Then lidas.Add({x.Text, CType(x, controles.Form_Informacion_Rtf).Texto})
                                            ElseIf mensaxes IsNot Nothing AndAlso Not vistas.Contains(x) Then
                                                mensaxes.Add(x)
                                            End If
                                            vistas.Add(x)
                                            x.Close()
                                        Next
                                    End Sub
            reloxo.Start()
            accion()
        End Using
        Return lidas
    End Function

    ''' <summary>
    ''' The DB-SU window's designer code is one very large method: as in the program, where it runs on the main thread,
    ''' the main window and its windows are built on a thread with the main thread's 8 MB stack, not on the runner's smaller one.
    ''' </summary>
    Private Shared Sub No_fio_principal(ByVal proba As Action(Of Programa))
        Dim erro As Exception = Nothing
        Dim fio As New Threading.Thread(Sub()
                                            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
                                            Try
                                                Using p As New Programa
                                                    proba(p)
                                                End Using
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
    Public Sub O_risco_de_raio_do_DB_SU_sae_da_densidade_do_lugar_e_a_superficie_gardase()
        No_fio_principal(Sub(p)
                             p.Novo_proxecto("Obra SU")
                             Dim f As Form = p.Abrir("lb_proyecto_ejecucion", "Lkl_DB_SU")
                             CType(Programa.Control(f, "Radio_P01_Si"), RadioButton).Checked = True
                             ' Yes to the discontinuities in residential common areas shows its follow-up question
                             CType(f, CTE.Form_Codigo_Tecnico_DB_SU).Ir_ao_panel("Panel_DB_SU_02")
                             CType(Programa.Control(f, "Radio_P02_02_Si"), RadioButton).Checked = True
                             Assert.True(Programa.Control(f, "TPanel_P02_02").Visible)
                             ' The warnings beside No to the floors' minimum class (P01_02) and to the protection barriers' questions (P05), the general-use stairs' tread's (P07_02) and the ramps' handrails' (P14_01), have their text
                             Assert.Equal({"Compruebe la clase mínima de resbaladicidad de los suelos.", "Compruebe las características constructivas de las barreras de protección.", "Compruebe la medida de la huella.", "Compruebe los pasamanos de las rampas."},
                                          {"CAdvertencia_P01_01", "CAdvertencia_P05_02", "CAdvertencia_P07_02", "CAdvertencia_P14_01"}.Select(Function(n) CType(Programa.Control(f, n), controles.control_advertencia).mensaxe).ToArray())
                             ' Panel 2's terminology link shows its message's text in the information window, and no message box
                             Dim mensaxes As New List(Of Form)
                             Dim textos As List(Of String) = Informacions(Sub() BD_temporal.Premer(f, "Lkl_P02_01"), mensaxes).Select(Function(v) v(1)).ToList()
                             Assert.Empty(mensaxes)
                             Assert.Contains("Consulte la terminología del documento básico.", textos)
                             ' and no to the follow-up of the second question on imperceptible elements shows the next one
                             CType(f, CTE.Form_Codigo_Tecnico_DB_SU).Ir_ao_panel("Panel_DB_SU_21")
                             CType(Programa.Control(f, "Radio_P21_02_Si"), RadioButton).Checked = True
                             CType(Programa.Control(f, "Radio_P21_02_Si_01_No"), RadioButton).Checked = True
                             Assert.True(Programa.Control(f, "TPanel_P21_04").Visible)
                             ' Ne = Ng Ae C1 / 10^6, isolated building (C1 = 2); Ng is the site's (shown, not typed)
                             Escoller(f, "Ccf_P35_01", 3)
                             Programa.Control(f, "Txt_P35_Ae").Text = "5000"
                             Dim ng As Double = Double.Parse(Programa.Control(f, "Txt_P35_Ng").Text)
                             Assert.Equal(Format(ng * 5000 * 2 / 1000000.0, "#0.0000"), Programa.Control(f, "Txt_P35_Ne").Text)
                             Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))
                             Assert.Equal(1, BD_temporal.Ler(p.P(), "SELECT * FROM estados WHERE ID_FORM = 62 AND ESTADO = 1").Rows.Count)
                             ' The link of the terminology annex question shows the annex
                             Assert.NotEmpty(Informacions(Sub() BD_temporal.Premer(f, "Lkl_P37_04")))
                             ' The protection level's link shows table 2.1 of SU 8, whose efficiency sets that level
                             Assert.Contains("Tabla 2.1 Componentes de la instalación", Informacions(Sub() BD_temporal.Premer(f, "Lkl_P35_03")).Select(Function(v) v(0)))
                             ' Its close box closes it
                             Programa.Clic(Programa.Control(f, "Lbl_pecha_DB_SU"))
                             Assert.True(f.IsDisposed)
                             f = p.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_SU")
                             Assert.Equal("5000", Programa.Control(f, "Txt_P35_Ae").Text)
                             ' Switched to Galician with the window open, the lightning risk's lists and the installations', conditions' and circulation barriers' height's warnings speak Galician
                             p.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
                             Assert.Equal("Cuberta metálica", Programa.Control(f, "Ccf_P36_01_cuberta").Text)
                             Assert.Equal({"ADVERTENCIA: ""Débense cumprir as características da instalación"".", "ADVERTENCIA: ""Débense cumprir as condicións"".", "Comprobe a medida da pegada.", "Comprobe a altura das barreiras que delimitan zonas de circulación."},
                                          {"CAdvertencia_P25_04", "CAdvertencia_P19_02", "CAdvertencia_P07_02", "CAdvertencia_P02_01"}.Select(Function(n) CType(Programa.Control(f, n), controles.control_advertencia).mensaxe).ToArray())
                         End Sub)
    End Sub

    <Fact>
    Public Sub O_DB_HR_pon_o_texto_no_seu_documento()
        principal.Novo_proxecto("Obra HR")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HR")
        CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl.Text = "Illamento acustico"
        Gardar(f)
        Assert.Equal(1, BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = 126 AND ESTADO = 1").Rows.Count)
        Assert.Contains("Illamento acustico", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HR_esp_gen.rtf")))
    End Sub

    ''' <summary>DB-SE in Galician: the warning beside a criterion answered No speaks Galician; so do DB-SI's equipment notice and its general installation's name.</summary>
    <Fact>
    Public Sub O_aviso_do_DB_SE_fala_galego()
        principal.Novo_proxecto("Obra SE galego")
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_SE")
        Assert.Equal("ADVERTENCIA: ""Débense cumprir os criterios"".", CType(Programa.Control(f, "CAdvertencia_P05_03"), controles.control_advertencia).mensaxe)
        ' In DB-SI, equipment from rooms with no rooms nor premises: the notice speaks Galician
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel3")
        Assert.StartsWith("Non se creou ningún local", CTE_HETests.Avisos(Sub() BD_temporal.Premer(Programa.Control(f, "Ctrl_dotacions"), "Lkl_engadir_recintos_locais")).Single())
        ' and the building's general installation is named in Galician
        Assert.Equal("Edificio ou establecemento", CType(Programa.Control(f, "Ctrl_dotacions"), CTE.Control_dotacions).Elementos(0).sNome_dotacion)
    End Sub

    <Fact>
    Public Sub Tras_borrar_o_elemento_de_evacuacion_escollido_queda_escollido_o_que_colle_o_seu_sitio()
        Using c As New CTE.Control_Elementos_de_evacuacion_DB_SI
            For i As Integer = 1 To 3
                BD_temporal.Premer(c, "LinkLabel_Engadir_elemento_de_evacuacion")
            Next
            Dim filas As CTE.Control_elemento_de_evacuacion_datos_DB_SI() = Programa.Control(c, "Pnl_datos_elementos_de_evacuacion").Controls.OfType(Of CTE.Control_elemento_de_evacuacion_datos_DB_SI)().ToArray()
            GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Programa.Control(filas(0), "Txt_nome_elemento_de_evacuacion"), New Object() {EventArgs.Empty})
            BD_temporal.Premer(c, "LinkLabel_Eliminar_Elemento_de_evacuacion")
            Assert.Equal(0, c.Posicion_elemento_seleccionado)
            Assert.True(filas(1).Seleccionado)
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
            Escoller(c, "Cbx_recinto", 0)
            Escoller(c, "Cbx_tipo_de_porta", 1)
            Dim porta As Tipos_de_datos.Estructuras.Porta_de_evacuacion = c.Portas_de_evacuacion.portas_de_evacuacion(0)
            Assert.Equal(120, porta.iOcupacion)
            Assert.Equal(Tipos_de_datos.Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_200, porta.eNum_persoas_porta_de_evacuacion)
            Assert.False(porta.bCumpre_requisitos)

            Escoller(c, "Cbx_tipo_de_porta", 0)
            CType(Programa.Control(c, "Ckb_abre_no_sentido"), CheckBox).Checked = True
            Assert.True(c.Portas_de_evacuacion.portas_de_evacuacion(0).bCumpre_requisitos)
        End Using
    End Sub

    <Fact>
    Public Sub O_ancho_minimo_dun_elemento_de_evacuacion_segue_a_sua_formula()
        Using c As New CTE.Control_elemento_de_evacuacion_datos_DB_SI
            Dim e As New Tipos_de_datos.Estructuras.Elemento_de_evacuacion
            e.eTipo_elemento_de_evacuacion = Tipos_de_datos.Enumerados.Tipos_elementos_de_evacuacion.Porta
            c.Elemento_de_evacuacion = e
            Programa.Control(c, "Txt_P").Text = "100"
            Assert.Equal(0.8, c.Elemento_de_evacuacion.dAnchura)
            Programa.Control(c, "Txt_P").Text = "300"
            Assert.Equal(1.5, c.Elemento_de_evacuacion.dAnchura)

            e.eTipo_elemento_de_evacuacion = Tipos_de_datos.Enumerados.Tipos_elementos_de_evacuacion.Escaleira_protexida
            c.Elemento_de_evacuacion = e
            Programa.Control(c, "Txt_E").Text = "400"
            Programa.Control(c, "Txt_S").Text = "40"
            Assert.Equal(1.75, c.Elemento_de_evacuacion.dAnchura)
        End Using
    End Sub

    <Fact>
    Public Sub O_documento_do_DB_SI_ten_o_segundo_sector_o_segundo_recinto_e_os_tempos_do_panel_28()
        principal.Novo_proxecto("Obra SI tempos")
        ' The menu's "SI 5" link opens the window at section 5's title page, whose "SI 4" label goes to section 4's
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "Lkl_DB_SI_S5")
        Dim seccion As Control = Programa.Control(f, "Panel_Titulo_seccion_05")
        Assert.Equal(0, seccion.Parent.Controls.GetChildIndex(seccion))
        Programa.Clic(Programa.Control(seccion, "Label125"))
        seccion = Programa.Control(f, "Panel_Titulo_seccion_04")
        Assert.Equal(0, seccion.Parent.Controls.GetChildIndex(seccion))
        CType(Programa.Control(f, "Radio_P01_Si"), RadioButton).Checked = True
        Engadir(Programa.Control(f, "Ctrl_sectores"), "Lkl_engadir", "Txt_01", "Vivendas", "Txt_02", "250")
        Engadir(Programa.Control(f, "Ctrl_sectores"), "Lkl_engadir", "Txt_01", "Garaxe", "Txt_02", "600")
        Engadir(Programa.Control(f, "Ctrl_recintos"), "Lkl_engadir_recinto", "Txt_nome_recinto", "Salon", "Txt_recinto_superficie", "40")
        ' A car park (zone E.1) before the kitchen of the first use, which has no zone of its own
        CType(Programa.Control(f, "Ctrl_recintos").Controls.Find("ccf_tipo_uso", True).Last(), ComboBox).SelectedIndex = 3
        Engadir(Programa.Control(f, "Ctrl_recintos"), "Lkl_engadir_recinto", "Txt_nome_recinto", "Cociña", "Txt_recinto_superficie", "27")
        Gardar(f)
        ' The sector's surface typed after saving is kept by the window's close
        Programa.Control(f, "Ctrl_sectores").Controls.Find("Txt_02", True).Last().Text = "613"
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel3")
        CType(Programa.Control(f, "Radio_P28_02_tempo_equivalente"), RadioButton).Checked = True
        Assert.True(Programa.Control(f, "Pnl_Jus_Inc_Res_Ele_Met_Cal_P29").Visible And Programa.Control(f, "Txt_P28_10_Tem_Equ_Exp_lume_proxecto").Visible)
        Dim tempos As New List(Of String)
        For Each sector_carga_proxecto As String() In {({"0", "650", "90"}), ({"1", "50", "30"})}
            CType(Programa.Control(f, "Ctrl_listado_sectores"), CTE.Control_listado_sectores).Seleccionar_sector = CInt(sector_carga_proxecto(0))
            For Each caixa_valor As String() In {({"Txt_P28_01_Coe_conversion", "0,07"}), ({"Txt_P28_02_Sup_Abe_fachada", "10"}), ({"Txt_P28_04_Sup_Con_solo", "100"}), ({"Txt_P28_05_Alt_H", "3"}),
                                                  ({"Txt_P28_06_Sup_Tot_envolvente", "400"}), ({"Txt_P28_08_Den_Car_lume", sector_carga_proxecto(1)}), ({"Txt_P28_10_Tem_Equ_Exp_lume_proxecto", sector_carga_proxecto(2)})}
                Programa.Control(f, caixa_valor(0)).Text = caixa_valor(1)
            Next
            Escoller(f, "Ccf_P28_04_Mat_sec_transversal", 0)
            Escoller(f, "Ccf_P28_05_Mat_incendiado", 1)
            Escoller(f, "Ccf_P28_07_Actividade", 1)
            Escoller(f, "Ccf_P28_09_Alt_evacuacion", 0)
            tempos.Add(Programa.Control(f, "Txt_P28_09_Tem_Equ_Exp_lume_DB_SI").Text)
        Next
        Assert.Equal({"93", "7"}, tempos.ToArray())
        ' The car parks' questions' links (panel 17) show their information
        For Each ligazon As String In {"Lkl_P17_01", "Lkl_P17_02"}
            Dim abertas As Integer = 0
            Dim reloxo As New Timer With {.Interval = 10}
            AddHandler reloxo.Tick, Sub() abertas += Application.OpenForms.OfType(Of controles.Form_Informacion_Rtf)().Count()
            reloxo.Start()
            CTE_HETests.Avisos(Sub() BD_temporal.Premer(f, ligazon))
            reloxo.Stop()
            Assert.True(abertas > 0, ligazon)
        Next
        For Each situacion As String In {"Control_riscos_propagacion_horizontal1", "Control_riscos_propagacion_horizontal2"}
            CType(Programa.Control(Programa.Control(f, situacion), "Ckb_existe_situacion"), CheckBox).Checked = True
        Next
        ' No to the signs' coherence with the exits (P15_05); the other signalling answers stay Si
        CType(Programa.Control(f, "Radio_P15_05_No"), RadioButton).Checked = True
        Assert.Equal("Compruebe la coherencia de las señales con la asignación de ocupantes a cada salida.", CType(Programa.Control(f, "Control_advertencia_P15_05"), controles.control_advertencia).mensaxe)
        ' P16_01's warning names its own check (the "Sin salida" signs); P23_01's (as P23_02's and P27_02's) fits its question
        Assert.Equal({"Compruebe la señal con el rótulo Sin salida junto a las puertas que no son salida.", "Compruebe que se cumplen las condiciones que el DB SI establece en esta pregunta."},
                     {"Control_advertencia_P16_01", "Control_advertencia_P23_01"}.Select(Function(n) CType(Programa.Control(f, n), controles.control_advertencia).mensaxe).ToArray())
        ' No to the manual protection installations' signs (P23_01) and to their visibility (P23_02)
        CType(Programa.Control(f, "Radio_P23_01_No"), RadioButton).Checked = True
        CType(Programa.Control(f, "Radio_P23_02_No"), RadioButton).Checked = True
        ' No to the protected stairs' structure being R 30 (P30_02) shows the warning beside it
        CType(Programa.Control(f, "Radio_P30_02_No"), RadioButton).Checked = True
        Assert.True(Programa.Control(f, "Control_advertencia_P30_01").Visible)
        ' A special-risk room: each caption over its own box
        CType(Programa.Control(f, "Radio_P03_01_Si"), RadioButton).Checked = True
        Engadir(Programa.Control(f, "Ctrl_locais"), "Lkl_Engadir", "Txt_Nome_do_local", "Cuarto")
        Dim locais As Control = Programa.Control(f, "Ctrl_locais")
        Assert.Equal({"Uso:", "Clasificación según tabla 3.2 del DB-SI:", "Resistencia al fuego suficiente de los elementos estructurales:", "¿Se cumplen las condiciones de los locales de riesgo especial?"},
                     {"Lkl_01", "Lkl_03", "Lkl_04", "Lkl_05"}.Select(Function(n) Programa.Control(locais, n).Text).ToArray())
        ' each use names the use whose sizes it offers, under the caption of their kind; the last, a commercial one, is the window's "Tamaño del local"
        For Each uso_texto_tamano As String() In {({"8", "Salas de maquinaria frigorífica: refrigerante halogenado", "Potencia", "P = 400 kW"}),
                                                  ({"4", "Lavanderías", "Superficie construida", "20 < S = 100 m²"}),
                                                  ({"16", "Administrativo (imprenta, reprografía y locales anejos", "Volumen construido", "100 < V = 200 m³"}),
                                                  ({"23", "Sala de grupo electrógeno", "Superficie construida", "En todo caso"}),
                                                  ({"18", "Comercial. En recintos no situados por debajo de la planta de salida del edificio con instalación automática", "Tamaño del local", "425 < Qs = 850 MJ/m² y S < 2000 m²"})}
            Escoller(locais, "ccf_01", CInt(uso_texto_tamano(0)))
            Assert.StartsWith(uso_texto_tamano(1), Programa.Control(locais, "ccf_01").Text)
            Assert.Equal({uso_texto_tamano(2), uso_texto_tamano(3)}, {Programa.Control(locais, "Lkl_02").Text, Programa.Control(locais, "ccf_02").Text})
        Next
        ' The link beside the fire resistance shows its table under the special-risk zones' title
        Assert.Contains("Zonas de riesgo especial", Informacions(Sub() BD_temporal.Premer(locais, "Lkl_04")).Select(Function(v) v(0)))
        ' A laundry, its sizes surfaces in m² under their caption, as the document prints them
        Engadir(locais, "Lkl_Engadir", "Txt_Nome_do_local", "Lavandería")
        Escoller(locais, "ccf_01", 4)
        Escoller(locais, "ccf_02", 2)
        ' A dwelling's descending stair, 10 m < h ≤ 20 m high
        CType(Programa.Control(f, "Control_radio_flat45"), RadioButton).Checked = True
        Engadir(Programa.Control(f, "Ctrl_escaleiras"), "LinkLabel_Engadir_escaleira", "Txt_Nome_escaleira", "Escaleira A")
        For Each lista_indice As Object() In {({"Ccf_Uso_previsto_de_escaleira", 0}), ({"Ccf_tipo_de_evacuacion", 1}), ({"Ccf_altura_de_evacuacion", 1})}
            Escoller(Programa.Control(f, "Ctrl_escaleiras"), CStr(lista_indice(0)), CInt(lista_indice(1)))
        Next
        Gardar(f)
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_SI_esp_gen.rtf"))
        Assert.Contains("{\b Local Lavander\'eda}\par Uso: Lavander\'edas, vestuarios de personal, camerinos\par Superficie construida: S > 200 m\'b2\par ", documento)
        Assert.Contains("{\b Sector Garaxe}\par Uso previsto: \par Situaci\'f3n: \par Superficie construida (m\'b2): 613\par", documento)
        Assert.Contains("Salon\cell\pard\intbl Aparcamiento\cell\pard\intbl E.1\cell", documento)
        ' Under the table, the note of the zone its rooms use names that zone
        Assert.Contains("\par E.1: Aparcamiento. Aparcamiento vinculado a una actividad sujeta a horarios.", documento)
        Assert.Contains("Coci\'f1a\cell\pard\intbl Cualquiera\cell\pard\intbl \cell\pard\intbl 27,0\cell", documento)
        Assert.Contains("Sector Vivendas: tiempo equivalente de exposici\'f3n al fuego calculado 93 min, de proyecto 90 min.", documento)
        Assert.Contains("Sector Garaxe: tiempo equivalente de exposici\'f3n al fuego calculado 7 min, de proyecto 30 min.", documento)
        ' The second horizontal-spread situation has its own row: title, angle, minimum distance
        Assert.Contains("Fachadas a 135\'ba\line \cell\pard\intbl 45\'ba\cell\pard\intbl 2,75\cell", documento)
        ' The interior-spread answers print the option each radio stands for, not a section's heading; no two words run together.
        Assert.Contains("tiene continuidad en los espacios ocultos", documento)
        Assert.DoesNotContain("Propagaci\'f3n interior\par", documento)
        ' The sections in the regulation's order: SI 1's sectors before SI 3's signalling (SI 3, 7), whose heading comes before its answers
        Assert.InRange(documento.IndexOf("{\b Sector Garaxe}"), 0, documento.IndexOf("(apartado 7 de la secci\'f3n SI 3)"))
        Assert.InRange(documento.IndexOf("(apartado 7 de la secci\'f3n SI 3)"), 0, documento.IndexOf("Las salidas de recinto, planta o edificio tienen"))
        ' once, and each answer prints its own question's sentence: Si to P15_04 its visibility, No to P15_05 its negation
        Assert.Equal(1, Text.RegularExpressions.Regex.Matches(documento, "Se\\'f1alizaci\\'f3n de los medios de evacuaci\\'f3n").Count)
        Assert.Contains("Las se\'f1ales son visibles incluso en caso de fallo en el suministro al alumbrado normal.", documento)
        Assert.Contains("Las se\'f1ales no se disponen de forma coherente con la asignaci\'f3n de ocupantes a cada salida.", documento)
        Assert.DoesNotContain("inferior a 50 personas", documento)
        ' Smoke control: No to closed car parks (as at first) prints its negation, as do No to P23_01 and No to P23_02, each its own
        Assert.Contains("No existen zonas de uso aparcamiento que no tengan la consideraci\'f3n de aparcamiento abierto.", documento)
        Assert.Contains("La se\'f1alizaci\'f3n de los medios de protecci\'f3n contra incendios de utilizaci\'f3n manual no cumple", documento)
        Assert.Contains("Las se\'f1ales no son visibles en caso de fallo en el suministro al alumbrado normal o, cuando", documento)
        ' the room's size under the window's caption, its m² as RTF writes it
        Assert.Matches("\{\\b Local Cuarto\}\\par Uso: [^@]*\\par Tama\\'f1o del local: ", documento)
        Assert.Contains("Tama\'f1o del local: 425 < Qs = 850 MJ/m\'b2 y S < 2000 m\'b2\par", documento)
        ' the stair's height, its ≤ as RTF writes it
        Assert.Contains("10 m < h \u8804? 20 m\cell", documento)
        ' No doors: the doors' section says so.
        Assert.Contains("No existen puertas situadas en recorridos de evacuaci\'f3n.", documento)
        Assert.DoesNotMatch("[a-z]\.?[A-Z][a-z]|\\par(?!d[^a-zA-Z])[a-zA-Z]", documento)
        ' The stair renamed after saving is kept by the window's close
        Programa.Control(f, "Ctrl_escaleiras").Controls.Find("Txt_Nome_escaleira", True).Last().Text = "Escaleira C"
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel3")
        ' Reopened, both locals brought in by "Añadir recintos o locales existentes": the laundry, "Especial importante", is a
        ' high-risk row with the high-risk panel; the room, "Riesgo normal", a low or medium one
        Dim dotacions As Control = Programa.Control(f, "Ctrl_dotacions")
        CTE_HETests.Avisos(Sub() BD_temporal.Premer(dotacions, "Lkl_engadir_recintos_locais"),
                           Sub(d)
                               For Each c As CTE.Control_locais_existentes_datos In Programa.Control(d, "Panel_elementos").Controls.OfType(Of CTE.Control_locais_existentes_datos)().Where(Function(x) x.Tipo_elemento = 1)
                                   CType(Programa.Control(c, "Ckb_01"), CheckBox).Checked = True
                               Next
                               CType(Programa.Control(d, "Btn_aceptar"), Button).PerformClick()
                           End Sub)
        Dim filas() As Tipos_de_datos.Estructuras.Dotacion = CType(dotacions, CTE.Control_dotacions).Elementos
        Assert.Equal({"Locales de riesgo especial alto", "Locales de riesgo especial bajo o medio"}, {"Lavandería", "Cuarto"}.Select(Function(n) filas.Single(Function(d) d.sNome_dotacion = n).sUso_previsto).ToArray())
        CType(dotacions.Controls.Find("Txt_nombre", True).First(Function(c) c.Text = "Lavandería").Parent, CTE.Control_dotacions_datos).Seleccionado = True
        Assert.Equal({True, False}, {Programa.Control(dotacions, "Pnl_03_LocaisRiscoAlto").Visible, Programa.Control(dotacions, "Pnl_02_LocaisRiscoBaixoMedio").Visible})
        ' In Galician the rooms' use, size caption, classification and answer are Galician, in the window (the last room) and in the document
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel3")
        Assert.Equal({"Lavandarías, vestiarios de persoal, camerinos", "Superficie construída", "Especial importante", "Si"},
                     {"ccf_01", "Lkl_02", "Txt_03", "ccf_05"}.Select(Function(n) Programa.Control(Programa.Control(f, "Ctrl_locais"), n).Text).ToArray())
        Gardar(f)
        documento = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_SI_gal_gen.rtf"))
        Assert.Contains("Uso: Comercial. En recintos non situados por debaixo da planta de sa\'edda do edificio con instalaci\'f3n autom\'e1tica de extinci\'f3n\par Tama\'f1o do local: 425 < Qs = 850 MJ/m\'b2 y S < 2000 m\'b2\par Clasificaci\'f3n: Risco normal\par Cumpre as condici\'f3ns: Si\par", documento)
        Assert.Contains("Escaleira C\cell", documento)
    End Sub

    <Fact>
    Public Sub O_documento_do_DB_SU_ten_Ne_Na_E_e_o_nivel_de_proteccion()
        No_fio_principal(Sub(p)
                             MapasTests.Obra_no_mapa(p, "Obra SU documento", 151, 93)
                             ' The menu's "SU 8" link opens the window at section 8's title page
                             Dim f As Form = p.Abrir("lb_proyecto_ejecucion", "Lkl_DB_SU_S8")
                             Dim seccion_8 As Control = Programa.Control(f, "Panel_Titulo_seccion_08")
                             Assert.Equal(0, seccion_8.Parent.Controls.GetChildIndex(seccion_8))
                             CType(Programa.Control(f, "Radio_P01_Si"), RadioButton).Checked = True
                             Escoller(f, "Ccf_P35_01", 3)
                             Programa.Control(f, "Txt_P35_Ae").Text = "20000"
                             CType(Programa.Control(f, "Radio_P10_01_Si"), RadioButton).Checked = True
                             CType(Programa.Control(f, "Ckb_P10_02"), CheckBox).Checked = True
                             ' Glazing cleaned from inside, easily removable: its own sentence
                             CType(Programa.Control(f, "Radio_P17_01_No"), RadioButton).Checked = True
                             CType(Programa.Control(f, "Radio_P17_01_No_01_Si"), RadioButton).Checked = True
                             ' General-use ramps: a landing with a change of direction and a firm handrail, each its own sentence
                             ' Restricted-use stairs' handrails and general-use stairs' steps and risers (Si, as every answer at first) print their own sentences
                             CType(Programa.Control(f, "Ckb_P06_01"), CheckBox).Checked = True
                             CType(Programa.Control(f, "Ckb_P07_01"), CheckBox).Checked = True
                             CType(Programa.Control(f, "Ckb_P10_01"), CheckBox).Checked = True
                             ' No to the ramps' width free of obstacles (P12_02): its sentence is not printed on P12_01's Si
                             CType(Programa.Control(f, "Radio_P12_02_No"), RadioButton).Checked = True
                             For Each si As String In {"P13_01_Si", "P13_01_Si_02_Si", "P14_01_Si", "P14_01_Si_01_Si", "P14_01_Si_01_Si_03_Si"}
                                 CType(Programa.Control(f, "Radio_" & si), RadioButton).Checked = True
                             Next
                             ' Na = 5,5 / (C2 C3 C4 C5 1000), every coefficient 1
                             For Each lista_indice As Object() In {({"Ccf_P36_01_cuberta", 1}), ({"Ccf_P36_02_estructura", 1}), ({"Ccf_P36_03_contido_edificio", 1}), ({"Ccf_P36_04_uso_edificio", 2}), ({"Ccf_P36_05_actividades_no_edificio", 1})}
                                 Escoller(f, CStr(lista_indice(0)), CInt(lista_indice(1)))
                             Next
                             Dim valores As String() = {"Txt_P35_Ne", "Txt_P36_01_Na", "Txt_P35_E", "Txt_P35_Nivel_de_proteccion"}.Select(Function(n) Programa.Control(f, n).Text).ToArray()
                             Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))
                             CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
                             CTE_HETests.Visualizado(p, "DB_SU")
                             Dim documento As String = Programa.Documento(IO.Path.Combine(p.ruta, "01 Memoria", "Justificativa", "DB_SU_esp_gen.rtf"))
                             ' Ne, Na, E and the protection level each under its label; each section's heading before its text, once; no run of empty lines
                             For Each v As String In {"Ne: " & valores(0), "Na: " & valores(1), "E: " & valores(2) & "\par Nivel de protecci\'f3n: " & valores(3)}
                                 Assert.Contains(v & "\par", documento)
                             Next
                             Assert.Contains("\par Es necesaria la instalaci\'f3n", documento)
                             Assert.DoesNotContain("mem_", documento)
                             Assert.InRange(documento.IndexOf("Secci\'f3n SU 1."), 0, documento.IndexOf("El suelo no presenta"))
                             Assert.InRange(documento.IndexOf("Secci\'f3n SU 8."), 0, documento.IndexOf("Ng: "))
                             Assert.Equal(1, documento.Split({"Limpieza de los acristalamientos exteriores"}, StringSplitOptions.None).Length - 1)
                             Assert.Equal(1, documento.Split({"Las rampas de uso restringido cumplen"}, StringSplitOptions.None).Length - 1)
                             Assert.Contains("Los acristalamientos son f\'e1cilmente desmontables.", documento)
                             Assert.Contains("Se disponen barandillas en los lados abiertos.\par", documento)
                             Assert.Contains("{\b Pelda\'f1os}\par En tramos rectos la huella mide 28 cm como m\'ednimo; en tramos rectos o curvos la contrahuella mide 13 cm como m\'ednimo y 18,5 cm", documento)
                             Assert.Matches("Tramos}\\par [^{]*no hay pelda\\'f1os sin tabica ni con bocel[^{]*La anchura \\'fatil del tramo", documento)
                             Assert.Matches("cambio de direcci\\'f3n la anchura de la rampa no se reduce\.[^@]*El pasamanos es firme", documento)
                             Assert.DoesNotContain("La anchura de la rampa est\'e1 libre de obst\'e1culos", documento)
                             Assert.DoesNotMatch("(\\par\s*){3}", documento)
                         End Sub)
    End Sub

    <Fact>
    Public Sub O_DB_SU_que_non_pode_substituir_o_seu_documento_avisa_e_non_se_da_por_gardado()
        No_fio_principal(Sub(p)
                             p.Novo_proxecto("Obra SU documento ocupado")
                             Dim f As Form = p.Abrir("lb_proyecto_ejecucion", "Lkl_DB_SU")
                             CType(Programa.Control(f, "Radio_P01_No"), RadioButton).Checked = True
                             ' A folder holds the document's name, so the new document can't take its place
                             IO.Directory.CreateDirectory(IO.Path.Combine(p.ruta, "01 Memoria", "Justificativa", "DB_SU_esp_gen.rtf"))
                             Assert.NotEmpty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))
                             Assert.Equal(0, BD_temporal.Ler(p.P(), "SELECT * FROM estados WHERE ID_FORM = 62 AND ESTADO = 1").Rows.Count)
                         End Sub)
    End Sub
    <Fact>
    Public Sub Os_almacens_gardados_asignados_ao_control_estan_todos()
        Using c As New CTE.Control_almacens
            Dim a As New Tipos_de_datos.Estructuras.Item_almacens
            a.Almacens = {c.Get_elemento_valeiro("Almacén 1"), c.Get_elemento_valeiro("Almacén 2")}
            c.Almacens = a
            Assert.Equal({"Almacén 1", "Almacén 2"}, c.Almacens.Almacens.Select(Function(x) x.sNome_almacen).ToArray())
            ' The room added last is the selected one
            Assert.Equal({"1", "Almacén 2"}, {c.Posicion_elemento_seleccionado.ToString(), c.Elemento_seleccionado.sNome_almacen})
        End Using
    End Sub

    <Fact>
    Public Sub A_superficie_do_proxecto_dun_almacen_marca_o_control_modificado()
        Using c As New CTE.Control_almacens
            c.Almacens = New Tipos_de_datos.Estructuras.Item_almacens With {.Almacens = {c.Get_elemento_valeiro("Almacén 1")}}
            c.Modificado = False
            Programa.Control(c, "Txt_SUt_P").Text = "12"
            Assert.Equal(12.0, c.Almacens.Almacens(0).dSUt_P)
            Assert.True(c.Modificado)
        End Using
    End Sub

    <Fact>
    Public Sub Un_local_de_decorados_garda_a_clasificacion_que_mostra()
        principal.Novo_proxecto("Obra SI locais")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel3")
        Dim locais As CTE.Control_Locais = CType(Programa.Control(f, "Ctrl_locais"), CTE.Control_Locais)
        BD_temporal.Premer(locais, "Lkl_Engadir")
        ' A stage-set workshop (locais_uso_22): its first size is of the second risk level, shown and stored
        Escoller(locais, "ccf_01", 22)
        Assert.Equal({"1", Idiomas.IdiomasUtilidades.cargar_mensaxe("221", locais.Idioma)}, {CInt(locais.Locais.Locais(0).eClasificacion_local).ToString(), Programa.Control(locais, "Txt_03").Text})
    End Sub

    <Fact>
    Public Sub Un_listado_de_sectores_sen_sectores_queda_baleiro()
        Using c As New CTE.Control_listado_sectores
            c.sectores = New Tipos_de_datos.Estructuras.Sectores With {.sectores = New Tipos_de_datos.Estructuras.Sector() {}}
            Assert.True(c.Vacio)
        End Using
    End Sub

    <Fact>
    Public Sub Se_so_cumpre_o_encontro_forxado_fachada_o_documento_dio()
        principal.Novo_proxecto("Obra SI vertical")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel3")
        CType(Programa.Control(f, "Radio_P01_Si"), RadioButton).Checked = True
        ' Figure 1.7 (the slab-facade junction) exists and meets its requirements; figure 1.8 (with a projection) does not exist
        For Each caixa As String In {"Ckb_existe_situacion", "Ckb_cumpre_requisitos"}
            CType(Programa.Control(Programa.Control(f, "Control_riscos_propagacion_vertical1"), caixa), CheckBox).Checked = True
        Next
        Gardar(f)
        Assert.Contains("Se cumple mediante el encuentro forjado-fachada.", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_SI_esp_gen.rtf")))
    End Sub

    <Fact>
    Public Sub O_estado_gardado_do_DB_SI_ten_o_recinto_escollido()
        principal.Novo_proxecto("Obra SI estado")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel3")
        CType(Programa.Control(f, "Radio_P01_Si"), RadioButton).Checked = True
        ' Two rooms: the one added last is the one selected, in the rooms' list and in the exits' one
        Engadir(Programa.Control(f, "Ctrl_recintos"), "Lkl_engadir_recinto", "Txt_nome_recinto", "Salon", "Txt_recinto_superficie", "40")
        Engadir(Programa.Control(f, "Ctrl_recintos"), "Lkl_engadir_recinto", "Txt_nome_recinto", "Cociña", "Txt_recinto_superficie", "12")
        Gardar(f)
        Dim fila As DataRow = BD_temporal.Ler(principal.P(), "SELECT Posicion_recinto_seleccionado, Posicion_recinto_seleccionado2 FROM Form_Codigo_Tecnico_DB_SI_datos").Rows(0)
        Assert.Equal({1, 1}, {CInt(fila(0)), CInt(fila(1))})
    End Sub
End Class
