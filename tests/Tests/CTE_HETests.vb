Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The energy-saving document (DB-HE) and the CTE closures, from the main window on a new work.
''' </summary>
Public Class CTE_HETests
    Implements IDisposable

    Private ReadOnly principal As New Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ' The program reads decimals with a comma (obten_doble), as in its Spanish and Galician setting.
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    ''' <summary>Visualizar opened the viewer, last of the main window's, on the work's document nome (DB_HE, DB_SU, ...);
    ''' gives the text it shows once loaded.</summary>
    Friend Shared Function Visualizado(ByVal p As Programa, ByVal nome As String) As String
        Dim visor As VisualizadorRTF.visualizadorRTF = p.f.MdiChildren.OfType(Of VisualizadorRTF.visualizadorRTF)().LastOrDefault()
        Assert.NotNull(visor)
        Assert.Equal(IO.Path.Combine(p.ruta, "01 Memoria", "Justificativa", nome & "_esp_gen.rtf"), IO.Path.GetFullPath(visor.fichero.Replace("\", "/")))
        Dim texto As Control = visor.Controls.OfType(Of AxSHDocVw.AxWebBrowser)().Single().Controls(0)
        Dim reloxo As Stopwatch = Stopwatch.StartNew()
        While texto.Text = "" AndAlso reloxo.ElapsedMilliseconds < 10000
            Application.DoEvents()
        End While
        Return texto.Text
    End Function

    ''' <summary>
    ''' Runs accion, during which each CTE window the program opens modally gets the next of pasos (run
    ''' beside it as the user acts on it) and each message is answered (any other window closed); gives the messages' texts.
    ''' </summary>
    Friend Shared Function Avisos(ByVal accion As Action, ByVal ParamArray pasos() As Action(Of Form)) As List(Of String)
        Dim textos As New List(Of String)
        Dim paso As Integer = 0
        Dim ultima As Form = Nothing
        Dim pechadas As New List(Of Form)
        Dim reloxo As New Timer With {.Interval = 200}
        AddHandler reloxo.Tick, Sub()
                                    Dim x As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(o) o.Modal)
                                    If x Is Nothing OrElse x Is ultima Then Exit Sub
                                    Dim texto As FieldInfo = x.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                    Dim mensaxe As Boolean = texto IsNot Nothing OrElse TypeOf x Is Idiomas.Form_mensaxe
                                    If pechadas.Contains(x) Then
                                        x.Close()
                                    ElseIf mensaxe OrElse paso >= pasos.Length OrElse x.GetType().Namespace <> "CTE" Then
                                        If TypeOf x Is Idiomas.Form_mensaxe Then textos.Add(CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text)
                                        If texto IsNot Nothing Then textos.Add(CStr(texto.GetValue(x)))
                                        pechadas.Add(x)
                                        x.Close()
                                        ultima = Nothing
                                    Else
                                        ultima = x
                                        Dim p As Action(Of Form) = pasos(paso)
                                        paso += 1
                                        x.BeginInvoke(Sub() p(x))
                                    End If
                                End Sub
        reloxo.Start()
        Try
            accion()
        Finally
            reloxo.Stop()
        End Try
        Return textos
    End Function

    Private Sub Menu(ByVal elemento As String)
        CType(GetType(WindowsApplication3.frmPrincipal).GetProperty(elemento, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(principal.f), MenuItem).PerformClick()
        ' The thermal calculation makes the executable's folder current, which under the runner is not the working folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>A layer of the enclosure calculator: chosen in its drawing, named, and given its thickness (cm) and conductivity.</summary>
    Private Shared Sub Capa(ByVal f As Form, ByVal n As Integer, ByVal nome As String, ByVal espesor As String, ByVal lambda As String)
        CObj(Programa.Control(f, "pnl_Grafico_Dos_Peches")).activar_boton(n)
        Dim caixa As Control = Programa.Control(f, "txt_nom_mat")
        caixa.Text = nome
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(caixa, New Object() {EventArgs.Empty})
        Programa.Control(f, "txt_espesor").Text = espesor
        Programa.Control(f, "txt_conductividad_material").Text = lambda
    End Sub

    ''' <summary>The name box (TextBox1) or the type list (Control_combo_flat1) of row i of an envelope card.</summary>
    Private Shared Function Caixa(ByVal ficha As Control, ByVal i As Integer, ByVal nome As String) As Control
        Return ficha.Controls.Find("peche" & i, True)(0).Controls.Find(nome, True)(0)
    End Function

    ''' <summary>A row of an envelope card takes the focus and gets its name and type, as when the user types them.</summary>
    Private Shared Sub Fila(ByVal ficha As Control, ByVal i As Integer, ByVal nome As String, ByVal tipo As Integer)
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(ficha, i, "TextBox1"), New Object() {EventArgs.Empty})
        Caixa(ficha, i, "TextBox1").Text = nome
        CType(Caixa(ficha, i, "Control_combo_flat1"), ComboBox).SelectedIndex = tipo
    End Sub

    <Fact>
    Public Sub O_DB_HE_garda_dous_muros_e_un_local_volve_con_eles_e_o_documento_os_ten()
        ' A public building (not a single-family house, whose HE3 is typed text): its lighting rooms are justified here.
        CType(Programa.Control(CType(GetType(WindowsApplication3.frmPrincipal).GetField("ofrmtipo_obra", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(principal.f), Form), "Radio_10"), RadioButton).Checked = True
        principal.Novo_proxecto("Obra HE")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (?, ?, ?)", 1, "Salón", "32")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (?, ?, ?)", 1, "Cociña", "12")
        ' HE4's climate zone I, as the new work's map gives it.
        BD_temporal.Executar(principal.P(), "UPDATE Datos_Localizacion SET valor_zona_climatica_CTE = ?", 1)
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HE")
        Assert.IsType(Of CTE.Form_DB_HE)(f)
        ' Nothing answered yet: no HE3 or HE4 heading or caption, and no run of more than two empty lines.
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Dim texto As String = Visualizado(principal, "DB_HE")
        Assert.DoesNotMatch("HE 3|HE 4|Descripción de los locales", texto)
        Assert.DoesNotMatch("\n(\s*\n){3}", texto)
        Dim ficha As Control = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1")
        Fila(ficha, 0, "Muro norte", 0)
        Programa.Control(f, "tbArea").Text = "12,5"
        Programa.Control(f, "tbTransmitancia").Text = "0,61"
        Fila(ficha, 1, "Muro patio", 1)
        Programa.Control(f, "tbArea").Text = "7,25"
        Programa.Control(f, "tbTransmitancia").Text = "0,43"
        ' A north wall of the high-load zones too, typed in its own panel: the low-load north wall keeps its area and U.
        Fila(Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1"), 0, "Muro alto", 0)
        Programa.Control(f, "tbArea1_alta").Text = "5"
        Programa.Control(f, "tbTransmitancia1_alta").Text = "0,5"
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(ficha, 0, "TextBox1"), New Object() {EventArgs.Empty})
        Assert.Equal({"12,50", "0,61"}, {Programa.Control(f, "tbArea").Text, Programa.Control(f, "tbTransmitancia").Text})
        ' A south-west window, its area and U typed in its panel.
        Dim ventas As Control = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5")
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(ventas, 0, "TextBox1"), New Object() {EventArgs.Empty})
        Caixa(ventas, 0, "TextBox1").Text = "Ventá SO"
        Programa.Control(f, "tbAreaHuecosSO").Text = "3,5"
        Programa.Control(f, "tbTransmitanciaHuecosSO").Text = "2,1"
        ' Its solar factor typed to four decimals, then the window chosen again: the row keeps them.
        Programa.Control(f, "tbFactorSolarHuecosSO").Text = "0,3344"
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(ventas, 0, "TextBox1"), New Object() {EventArgs.Empty})
        ' A low-load skylight, 4 m² of solar factor 0,2 typed in its panel's F box.
        Dim lucernarios As Control = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10")
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(lucernarios, 0, "TextBox1"), New Object() {EventArgs.Empty})
        Caixa(lucernarios, 0, "TextBox1").Text = "Lucernario baixo"
        Programa.Control(f, "tbArea3_lucernarios").Text = "4"
        Programa.Control(f, "tbTransmitancia3_lucernarios").Text = "0,2"
        ' A high-load north window: its link opens the opening dialog, whose U (a 20 % frame: 0,8 x 2,8 + 0,2 x 4) it takes.
        Dim ventas_norte As Control = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11")
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(ventas_norte, 0, "TextBox1"), New Object() {EventArgs.Empty})
        Caixa(ventas_norte, 0, "TextBox1").Text = "Ventá norte"
        Avisos(Sub() Premer(f, "link_nome_peche_4_alta"), Sub(oco)
                                                              For Each caixa_valor As String() In {({"Tb_nome_peche", "Ventá de aluminio"}), ({"tb_U_semitransparente", "2,8"}), ({"tb_Fraccion_Marco", "20"}), ({"tb_U_marco", "4"})}
                                                                  Programa.Control(oco, caixa_valor(0)).Text = caixa_valor(1)
                                                              Next
                                                              CType(Programa.Control(oco, "btnAceptar"), Button).PerformClick()
                                                          End Sub)
        Assert.Equal("3,04", Programa.Control(f, "tbTransmitanciaHuecosN_alta").Text)
        Programa.Control(f, "tbAreaHuecosN_alta").Text = "2"
        ' A high-load skylight, 2 m² of solar factor 0,3: its FLm is their mean solar factor.
        lucernarios = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10")
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(lucernarios, 0, "TextBox1"), New Object() {EventArgs.Empty})
        Caixa(lucernarios, 0, "TextBox1").Text = "Lucernario alto"
        Programa.Control(f, "tbArea3_otros_alta").Text = "2"
        Programa.Control(f, "tbFactorSolar3_alta").Text = "0,3"
        Assert.Equal("0,30", Programa.Control(f, "lb_Umedia_Lucernario_alta_carga").Text)
        CType(Programa.Control(f, "radio_aplicacion_limitacion_demanda_energetica_si"), RadioButton).Checked = True
        ' Lugo, a provincial capital: its zone D1 comes from the table.
        CType(Programa.Control(f, "radio_zona_climatica_valores_tabulados"), RadioButton).Checked = True
        ' South-west windows of 40 to 50 % of the low-load facade: their UHlim is zone D1's for SE/SO at that share, as the high-load ones'.
        CType(Programa.Control(f, "ccf_PorcentaxeOcos_baixa_SO"), ComboBox).SelectedIndex = 4
        Assert.Equal("3,2", Programa.Control(f, "lb_Ulimite_OcosSO_baja_carga").Text)
        Assert.True(Programa.Control(f, "radio_aplicacion_limitacion_eficiencia_iluminacion_si").Enabled)
        CType(Programa.Control(f, "radio_aplicacion_limitacion_eficiencia_iluminacion_si"), RadioButton).Checked = True
        ' Siguiente walks on to the rooms' page.
        Dim seguinte As LinkLabel = CType(Programa.Control(f, "link_siguiente"), LinkLabel)
        Do While seguinte.Visible AndAlso Not Programa.Control(f, "pnl_HE_Seccion3_2").Visible
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(seguinte, New Object() {New LinkLabelLinkClickedEventArgs(seguinte.Links(0))})
        Loop
        Assert.True(Programa.Control(f, "pnl_HE_Seccion3_2").Visible)
        ' Salón 8 x 4 m, 300 lx, 120 W: VEEI = 120 * 100 / (32 * 300); Cociña, chosen by its card, 4 x 3 m, 500 lx, 60 W.
        Local(f, "8", "4", "300", "120")
        Assert.Equal("1,25", Programa.Control(f, "lb_VEEI").Text)
        ' Its activity typed (the list offers none); the kitchen a representation zone
        Programa.Control(f, "ccf_local_TipoActividad").Text = "Estar & comedor"
        Programa.Clic(Programa.Control(Programa.Control(f, "TPanel_locais_iluminacion").Controls.OfType(Of controles.control_DB_HE_3_locales_descripcion)().First(Function(c) c.id = 1), "lb_nome_local"))
        Local(f, "4", "3", "500", "60")
        CType(Programa.Control(f, "radio_ZonaRepresentacion"), RadioButton).Checked = True
        Assert.Equal("1,00", Programa.Control(f, "lb_VEEI").Text)
        ' A floor of the high-load zones, over the outside air, named and typed on its card.
        Fila(Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8"), 0, "Forxado do soportal", 2)
        ' The simplified option's condensation sheet: the north wall, in a building of hygrometry class 4.
        For Each opcion As String In {"radio_comprobacion_simplificada", "radio_comprobacion_simplificada_si"}
            CType(Programa.Control(f, opcion), RadioButton).Checked = True
        Next
        For Each opcion As String In {"ck_espacio_habitable_baja_carga", "ck_espacio_higrometria4"}
            CType(Programa.Control(f, opcion), CheckBox).Checked = True
        Next
        Dim condensacions As Object = Programa.Control(f, "Control_DB_HE_ficha_condensaciones_paramentos_baixa1")
        CType(condensacions.ccf_tipos, ComboBox).SelectedItem = "Muro norte"
        CType(condensacions.ccf_higrometria, ComboBox).SelectedIndex = 0
        Assert.Empty(Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))

        ' The north wall built of an enclosure, as the calculator leaves it
        BD_temporal.Executar(principal.P(), "UPDATE DB_HE_Estructuras_Ficha1 SET NomePeche = ? WHERE Nome = ?", "Fábrica norte", "Muro norte")
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HE")
        ficha = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1")
        ' Each wall shows its own enclosure's name, which its link edits
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(ficha, 0, "TextBox1"), New Object() {EventArgs.Empty})
        Assert.Equal("Fábrica norte", Programa.Control(f, "lb_nome_peche_1_baja").Text)
        Assert.Equal("Muro patio", Caixa(ficha, 1, "TextBox1").Text)
        Assert.Equal("Muro en contacto con espacios no habitables", Caixa(ficha, 1, "Control_combo_flat1").Text)
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(ficha, 1, "TextBox1"), New Object() {EventArgs.Empty})
        Assert.Equal("", Programa.Control(f, "lb_nome_peche_1_baja").Text)
        Assert.Equal("7,25", Programa.Control(f, "tbArea").Text)
        Assert.Equal("0,43", Programa.Control(f, "tbTransmitancia").Text)
        Assert.Equal("8", Programa.Control(f, "tb_Lonxitude").Text)
        Assert.Equal("Estar & comedor", Programa.Control(f, "ccf_local_TipoActividad").Text)
        Assert.Equal("Salón", BD_temporal.Ler(principal.P(), "SELECT sNome FROM DB_HE_Estructuras_locales").Rows(0)(0))
        ficha = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8")
        Assert.Equal("Forxado do soportal", Caixa(ficha, 0, "TextBox1").Text)
        Assert.Equal("En contacto con el espacio exterior", Caixa(ficha, 0, "Control_combo_flat1").Text)
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        ' The viewer shows the results' sum sign, beyond one byte, as it is.
        texto = Visualizado(principal, "DB_HE")
        Assert.Contains("∑A = 19,75", texto)
        Assert.DoesNotMatch("HE 4|\n(\s*\n){3}", texto)
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HE_esp_gen.rtf"))
        ' The groups' rows are ignorable RTF groups, not thin table rows.
        Assert.DoesNotContain("\trrh-10", documento)
        ' HE1: each value after its label, each wall a row of its orientation's table, then the table's results.
        Assert.Contains("Provincia: Lugo\par", documento)
        Assert.Contains("Humedad relativa exterior en enero: 86 %\par", documento)
        Assert.Contains("Muro en contacto con el aire\cell\pard\intbl \fs16 12,50\cell\pard\intbl \fs16 0,61\cell\pard\intbl \fs16 7,63\cell", documento)
        Assert.Contains("Muro en contacto con espacios no habitables\cell\pard\intbl \fs16 7,25\cell\pard\intbl \fs16 0,43\cell", documento)
        Assert.Contains("UMm = 0,54\cell", documento)
        ' The south-west window's results, saved with its area and U.
        Assert.Contains("A = 3,50\cell\pard\intbl \fs16 \u8721?A\'b7U = 7,35\cell", documento)
        ' Each window a row of its orientation's table, of its card's kind, with its area, U and A·U, in both loads.
        Assert.Contains("Huecos\cell\pard\intbl \fs16 3,50\cell\pard\intbl \fs16 2,10\cell\pard\intbl \fs16 7,35\cell", documento)
        Assert.Contains("Huecos\cell\pard\intbl \fs16 2,00\cell\pard\intbl \fs16 3,04\cell\pard\intbl \fs16 6,08\cell", documento)
        ' The south-west window's factor kept to four decimals: ∑A·F = 3,5 x 0,3344.
        Assert.Contains("\u8721?A\'b7U = 7,35\cell\pard\intbl \fs16 \u8721?A\'b7F = 1,17\cell", documento)
        ' The low-load skylight's F in its column: ∑A·F = 4 x 0,2; the high-load one's FLm on sheet 2 beside its FLlim.
        Assert.Contains("\u8721?A\'b7F = 0,80\cell", documento)
        Assert.Contains("FLm = 0,30\cell\pard\intbl \fs16 FLlim", documento)
        Assert.Contains("Muros de fachada\cell\pard\intbl \fs16 0,61\cell\pard\intbl \fs16 0,86\cell", documento)
        ' The high-load floor's row of its type; the condensation sheet's row of the north wall, with its fRsmin (zone D, class 4).
        Assert.Contains("En contacto con el espacio exterior\cell", documento)
        Assert.Matches("Muro norte\\cell\\pard\\intbl \\fs14 [^\\]*\\cell\\pard\\intbl \\fs14 0,75\\cell", documento)
        ' Zone D1's limits (DB-HE 1, table D.2.9): UMlim beside the north walls' UMm, and UHlim of the north windows, 0 to 10 % of the facade.
        Assert.Contains("Orientaci\'f3n N\cell\pard\intbl \fs16 0,54\cell\pard\intbl \fs16 0,66\cell", documento)
        Assert.Contains("Orientaci\'f3n N\cell\pard\intbl \fs16 \cell\pard\intbl \fs16 3,5\cell", documento)
        ' HE4 does not apply: its labels are left out with its values.
        Assert.DoesNotContain("Total demanda", documento)
        ' A row per room in each HE3 table, under the headings: the kitchen's calculation row has its own Em and VEEI.
        Assert.Contains("{\b VEEI l\'edmite}", documento)
        Assert.Contains("{\b Actividad}", documento)
        ' Each room with its own zone
        Assert.Contains("Sal\'f3n\cell\pard\intbl Zona de no representaci\'f3n\cell\pard\intbl Estar & comedor\cell", documento)
        Assert.Contains("Coci\'f1a\cell\pard\intbl Zona de representaci\'f3n\cell", documento)
        Assert.Matches("Coci\\'f1a\\cell\\pard\\intbl 4\\cell\\pard\\intbl [^\\]*\\cell\\pard\\intbl 500\\cell.*\\intbl 1\\cell", documento)
        Assert.Equal(3, Text.RegularExpressions.Regex.Matches(documento, "Coci\\'f1a\\cell").Count)
        Assert.DoesNotContain("mem_texto_rtf_mem", documento)
        Assert.DoesNotContain("@", documento)
        ' HE4 applies: the texts strung together for its general conditions and pumps keep their words apart (no "\parLa").
        For Each opcion As String In {"radio_contribucion_solar_minima_si", "radio_DB_HE4_condiciones_componentes_memorias", "radio_componentes_bombas_materiales_no", "radio_componentes_bombas_caudal_nominal_si", "radio_componentes_valvulas_no", "radio_componentes_valvulas_seguridad_si"}
            CType(Programa.Control(f, opcion), RadioButton).Checked = True
        Next
        Programa.Control(f, "RichTextBox_criterios_eleccion_valvulas").Text = "Criterios propios."
        CType(Programa.Control(f, "ccf_db_HE4_criterios_demanda"), ComboBox).SelectedIndex = 0
        Dim criterios As Control = Programa.Control(f, "Control_DH_HE4_criterios_demanda_60_grados1")
        Premer(criterios, "LinkLabel_Engadir_Criterio_demanda")
        CType(Programa.Control(criterios, "ccf_DB_HE4_criterio_demanda"), ComboBox).SelectedIndex = 1
        Programa.Control(criterios, "tb_num_unidades").Text = "4"
        CType(Programa.Control(f, "radio_DB_HE4_fuente_general"), RadioButton).Checked = True
        ' Four people of a block of flats, 22 l a day each (DB-HE 4, table 3.1): 88 l, under 5000 l in zone I with general back-up, 30 %.
        Assert.Equal("88", Programa.Control(f, "tb_total_demanda_60_grados").Text)
        Assert.Equal("30", Programa.Control(f, "tb_contribucion_minima").Text)
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Assert.DoesNotMatch("\n(\s*\n){3}", Visualizado(principal, "DB_HE"))
        documento = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HE_esp_gen.rtf"))
        ' Each components answer prints its own statement, under its group's heading whatever the first answer: the pump's nominal
        ' flow with its materials answered No; the filling system's manual filling (its question asked on No to the automatic one).
        Assert.Contains("{\b Bombas.} El caudal nominal de la bomba es igual", documento)
        ' The valves' typed criteria (answered No) end their line, as the statements do.
        Assert.Contains("{\b V\'e1lvulas.} Criterios propios.\par Las v\'e1lvulas de seguridad", documento)
        Assert.Contains("{\b Sistema de llenado.} Se instala un sistema de llenado manual que permite llenar el circuito", documento)
        Assert.Contains("Viviendas multifamiliares\cell\pard\intbl \fs16 persona\cell\pard\intbl \fs16 4\cell\pard\intbl \fs16 22\cell", documento)
        Assert.Matches("Total demanda:\\cell ?(\\pard\\intbl )?88\\cell", documento)
        Assert.DoesNotMatch("\\par(?!d[^a-zA-Z])[a-zA-Z]", documento)
        ' Saved and reopened, the window shows the typed criteria.
        Assert.Empty(Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick()))
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HE")
        Assert.Equal("Criterios propios.", Programa.Control(f, "RichTextBox_criterios_eleccion_valvulas").Text)
        ' The user's own texts instead: their heading, none of the component groups of the pages they skip, and nothing typed, neither of their headings.
        CType(Programa.Control(f, "radio_DB_HE4_condiciones_componentes_usuario"), RadioButton).Checked = True
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Visualizado(principal, "DB_HE")
        documento = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HE_esp_gen.rtf"))
        Assert.Contains("{\b Condiciones generales}", documento)
        Assert.DoesNotMatch("Bombas\.|V\\'e1lvulas\.|Sistema de llenado\.|Sistema el\\'e9ctrico", documento)
        Assert.DoesNotMatch("Condiciones generales de la instalaci|Componentes de la instalaci", documento)
        ' Nor the primary circuit's frost protection of the Memorias pages they skip.
        Assert.DoesNotContain("temperatura permitida en el sistema", documento)
        ' Texts typed there, then Memorias chosen again: they are left out with the option
        Programa.Control(f, "RichTextBox_condiciones_generales").Text = "Condiciones propias."
        Programa.Control(f, "RichTextBox_componentes_instalacion").Text = "Componentes propios."
        CType(Programa.Control(f, "radio_DB_HE4_condiciones_componentes_memorias"), RadioButton).Checked = True
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Visualizado(principal, "DB_HE")
        Assert.DoesNotMatch("Condiciones propias|Componentes propios", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HE_esp_gen.rtf")))
    End Sub

    <Fact>
    Public Sub Nunha_vivenda_o_HE3_sen_texto_non_leva_titulo()
        principal.Novo_proxecto("Vivenda HE")
        ' The menu's "HE 4" link opens the window at section 4's title page
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HE_S4")
        Dim seccion_4 As Control = Programa.Control(f, "pnl_HE_Titulo_seccion4")
        Assert.Equal(0, seccion_4.Parent.Controls.GetChildIndex(seccion_4))
        ' Its link, or another HE section's, clicked with it open shows that same window.
        For Each ligazon As String In {"Lkl_DB_HE", "Lkl_DB_HE_S3"}
            Premer(principal.f.m_frmmenu_actual, ligazon)
            Assert.Same(f, principal.f.m_frm_actual)
            Assert.True(f.Visible)
        Next
        ' A single-family house: HE3 answered No, justified only by typed text, none here.
        Assert.False(Programa.Control(f, "radio_aplicacion_limitacion_eficiencia_iluminacion_si").Enabled)
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Assert.DoesNotContain("HE 3", Visualizado(principal, "DB_HE"))
        ' HE4 applies, with a covered pool, and no climate zone stored (the map never used): no "Zona climática:" without its zone, nor the
        ' purgers' "hasta ... ºC" without its temperature (their question waits for the zone).
        For Each opcion As String In {"radio_contribucion_solar_minima_si", "radio_piscina_cubierta_si", "radio_DB_HE4_condiciones_componentes_memorias", "radio_DB_HE4_fuente_joule"}
            CType(Programa.Control(f, opcion), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Visualizado(principal, "DB_HE")
        Dim documento As String = Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HE_esp_gen.rtf"))
        ' No demand criteria: no "Total demanda:" without its total
        Assert.DoesNotContain("Total demanda", documento)
        ' The back-up energy source as the window names it, once, beside the solar contribution's heading and the building's demand total
        Assert.Single(Text.RegularExpressions.Regex.Matches(documento, "(?i)Fuente energ\\'e9tica de apoyo:\\cell ?(\\pard\\intbl )?Electricidad mediante efecto Joule\\cell"))
        Assert.Matches("(?i)\\b Contribuci\\'f3n solar", documento)
        Assert.Contains("Demanda total de ACS del edificio (l/d):", documento)
        Assert.DoesNotMatch("(?i)Zona clim\\'e1tica:\\cell ?(\\pard\\intbl )?\\cell", documento)
        Assert.DoesNotMatch("(?i)hasta  \\'baC", documento)
        ' No back-up source chosen: no "Fuente energética de apoyo:" without its source.
        CType(Programa.Control(f, "radio_DB_HE4_fuente_joule"), RadioButton).Checked = False
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Visualizado(principal, "DB_HE")
        Assert.DoesNotMatch("(?i)Fuente energ\\'e9tica de apoyo:\\cell ?(\\pard\\intbl )?\\cell", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HE_esp_gen.rtf")))
        ' The project's solar contribution typed, with no demand criteria: saved, it comes back on reopening.
        Programa.Control(Programa.Control(f, "Control_DB_HE4_Contribucion_solar1"), "tb_contribucion_proyecto").Text = "45,5"
        Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick())
        ' In Galician, HE1's answers and HE4's solar contribution and demand captions in Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        ' The open window's HE4 auxiliary energy questions, moved into their scrolling panel, in Galician too, with their thermostat's answers.
        Assert.StartsWith("O sistema de achegue", Programa.Control(f, "Label655").Text)
        Assert.Equal("Non", Programa.Control(f, "radio_sistema_energia_convencional_acumulacion_si_termostato_no").Text)
        ' Its document, generated then, is the Galician one.
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Assert.True(IO.File.Exists(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HE_gal_gen.rtf")))
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HE")
        Assert.Equal("45,5", Programa.Control(Programa.Control(f, "Control_DB_HE4_Contribucion_solar1"), "tb_contribucion_proyecto").Text)
        Assert.Equal("Non", Programa.Control(f, "radio_aplicacion_limitacion_demanda_energetica_no").Text)
        Assert.Equal("Fonte enerxética de apoio", Programa.Control(Programa.Control(f, "Control_DB_HE4_Contribucion_solar1"), "Label363").Text)
        Assert.Equal("Unidade de medida", Programa.Control(Programa.Control(f, "Control_DH_HE4_criterios_demanda_60_grados1"), "Label329").Text)
        Assert.Equal("Medianeiras", Programa.Control(f, "label126").Text)
        ' and HE3's control systems' (a centralised management system)
        Assert.Equal("Regulación e control por sistema centralizado de xestión", Programa.Control(f, "ck_SistemaControl_luz_4").Text)
        Assert.Equal("U (W/m²ºK)", Programa.Control(Programa.Control(f, "TPanel_Caracteristicas1"), "Label17").Text)
        ' Also the labels its Load gives fixed Spanish texts: the simplified option's sheets' headings.
        Assert.Equal("Ficha xustificativa da opción simplificada . Zonas de carga interna baixa", Programa.Control(f, "Label10").Text)
        ' Its closure dialogs too: sheet 2's interior partitions.
        Dim separa As String = Nothing
        CTE_HETests.Avisos(Sub() Premer(f, "Link_calcular_particiones_interiores_alta"), Sub(d)
                                                                                              separa = Programa.Control(d, "Groupb1").Text
                                                                                              d.Close()
                                                                                          End Sub)
        Assert.Equal("Que separa a partición interior?", separa)
        ' And the message asking for a wall's type when its enclosure is wanted first.
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1"), 0, "TextBox1"), New Object() {EventArgs.Empty})
        Assert.Equal({"Seleccione o tipo de muro"}, CTE_HETests.Avisos(Sub() Programa.Clic(Programa.Control(f, "lb_nome_peche_1_baja"))).ToArray())
        ' A second low-load north wall named as the first, with the simplified option: the notice is in Galician.
        For Each opcion As String In {"radio_comprobacion_simplificada", "radio_comprobacion_simplificada_si", "ck_espacio_habitable_baja_carga"}
            CObj(Programa.Control(f, opcion)).Checked = True
        Next
        Dim muros As Control = Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1")
        Caixa(muros, 0, "TextBox1").Text = "Muro norte"
        Caixa(muros, 1, "TextBox1").Text = "Muro norte"
        Assert.Equal({"Xa existe un elemento con ese nome. Escriba outro nome."}, CTE_HETests.Avisos(Sub() GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(muros, 1, "TextBox1"), New Object() {EventArgs.Empty})).ToArray())
        ' A high-load north window's opening dialog accepted with no name: its notice in Galician too.
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caixa(Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11"), 0, "TextBox1"), New Object() {EventArgs.Empty})
        Assert.Equal({"Falta o nome do peche."}, CTE_HETests.Avisos(Sub() Premer(f, "link_nome_peche_4_alta"), Sub(oco)
                                                                                                                   Programa.Control(oco, "Tb_nome_peche").Text = ""
                                                                                                                   CType(Programa.Control(oco, "btnAceptar"), Button).PerformClick()
                                                                                                                   oco.Close()
                                                                                                               End Sub).ToArray())
        ' A low-load floor over an unheated space: its dialog accepted with a ventilated chamber and neither of its conditions ticked.
        Fila(Programa.Control(f, "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8"), 0, "Chan", 1)
        Assert.Equal({"Seleccione algunha das condicións que debe cumprir a cámara de aire ventilada."}, CTE_HETests.Avisos(Sub() Programa.Clic(Programa.Control(f, "lb_nome_peche_3_baja")), Sub(chan)
                                                                                                                                                                                      CObj(Programa.Control(chan, "radio_suelo_cto_espacio_nohabitables")).Checked = True
                                                                                                                                                                                      CObj(Programa.Control(chan, "radio_camara_sanitaria_si")).Checked = True
                                                                                                                                                                                      CType(Programa.Control(chan, "btnAceptar"), Button).PerformClick()
                                                                                                                                                                                      chan.Close()
                                                                                                                                                                                  End Sub).ToArray())
        ' The Galician document names the back-up energy source in Galician.
        For Each opcion As String In {"radio_contribucion_solar_minima_si", "radio_DB_HE4_fuente_general"}
            CType(Programa.Control(f, opcion), RadioButton).Checked = True
        Next
        CType(Programa.Control(f, "btn_Visualizar"), Button).PerformClick()
        Assert.Matches("(?i)Fonte enerx\\'e9tica de apoio:\\cell ?(\\pard\\intbl )?Gas\\'f3leo, propano, gas natural ou outras\\cell", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Justificativa", "DB_HE_gal_gen.rtf")))
        ' Demand criteria at another temperature than 60 ºC, four people at 35 ºC with water at 10 ºC (4 x 22 x 50 / 25 = 176 l),
        ' saved with Gravar, come back on reopening.
        CType(Programa.Control(f, "ccf_db_HE4_criterios_demanda"), ComboBox).SelectedIndex = 1
        Dim criterios As Control = Programa.Control(f, "Control_DB_HE4_criterios_demanda_diferente60_grados1")
        Premer(criterios, "LinkLabel_Engadir_Criterio_demanda")
        CType(Programa.Control(criterios, "ccf_DB_HE4_criterio_demanda"), ComboBox).SelectedIndex = 1
        For Each caixa_valor As String() In {({"tb_num_unidades", "4"}), ({"tb_Temp_agua_fria", "10"}), ({"tb_Temp_referencia", "35"})}
            Programa.Control(criterios, caixa_valor(0)).Text = caixa_valor(1)
        Next
        Avisos(Sub() CType(Programa.Control(f, "btn_Grabar"), Button).PerformClick())
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_DB_HE")
        criterios = Programa.Control(f, "Control_DB_HE4_criterios_demanda_diferente60_grados1")
        Assert.Equal("176", Programa.Control(f, "tb_total_demanda_60_grados").Text)
        Assert.Equal({"Viviendas multifamiliares", "4"}, {Programa.Control(criterios, "ccf_DB_HE4_criterio_demanda").Text, Programa.Control(criterios, "tb_num_unidades").Text})
    End Sub

    <Fact>
    Public Sub O_aviso_das_zonas_visibles_dos_vasos_de_expansion_sae_co_Non()
        principal.Novo_proxecto("Vasos HE")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HE_S4")
        ' HE4 applies, its components from Memorias; closed expansion vessels whose heat transfer medium can evaporate.
        For Each opcion As String In {"radio_contribucion_solar_minima_si", "radio_DB_HE4_condiciones_componentes_memorias", "radio_componentes_vasos_expansion_cerrados_si", "radio_componentes_vasos_expansion_cerrados_transferencia_si"}
            CType(Programa.Control(f, opcion), RadioButton).Checked = True
        Next
        Dim seguinte As LinkLabel = CType(Programa.Control(f, "link_siguiente"), LinkLabel)
        Do While seguinte.Visible AndAlso Not Programa.Control(f, "pnl_HE_Seccion4_41").Visible
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(seguinte, New Object() {New LinkLabelLinkClickedEventArgs(seguinte.Links(0))})
        Loop
        ' Insulation that leaves no pipes visible: no warning; insulation that leaves some: the warning beside it.
        CType(Programa.Control(f, "radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si"), RadioButton).Checked = True
        Assert.False(Programa.Control(f, "Control_advertencia96").Visible)
        CType(Programa.Control(f, "radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no"), RadioButton).Checked = True
        Assert.True(Programa.Control(f, "Control_advertencia96").Visible)
    End Sub

    ''' <summary>The selected HE3 room's length, width, luminaire height 2 m, illuminance and power.</summary>
    Private Shared Sub Local(ByVal f As Form, ByVal lonxitude As String, ByVal anchura As String, ByVal em As String, ByVal potencia As String)
        Programa.Control(f, "tb_Lonxitude").Text = lonxitude
        Programa.Control(f, "tb_Anchura").Text = anchura
        Programa.Control(f, "tb_distanciaLuminarias").Text = "2"
        Programa.Control(f, "tb_Em").Text = em
        Programa.Control(f, "tb_Potencia_total").Text = potencia
    End Sub

    <Fact>
    Public Sub Un_peche_CTE_de_dúas_capas_gárdase_na_obra_coa_súa_U()
        principal.Novo_proxecto("Obra peches")
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim u As Double
        Dim titulo As String = Nothing
        Dim calculadora As String = Nothing
        Dim condutividade As String = Nothing
        Dim engadir As String = Nothing
        Dim cabeceiras As String() = Nothing
        Dim humidade As String = Nothing
        Dim cor As String = Nothing
        Dim espesor As String = Nothing
        ' A closure of the study, to import.
        BD_temporal.Executar(principal.xeral, "INSERT INTO cerramiento_CTE (nombre, kc, num_materiales, srutaimaxe, he, hi, creacionK) VALUES ('Muro do estudo', '1.75', 0, '', '0.04', '0.13', 0)")
        Dim avisos As List(Of String) = CTE_HETests.Avisos(Sub() Menu("MenuItemObraPechesXestionPeches_CTE"),
            Sub(xestion)
                titulo = xestion.Text
                CType(Programa.Control(xestion, "btn_nuevo_peche_obra"), Button).PerformClick()
            End Sub,
            Sub(calculo)
                calculadora = calculo.Text
                condutividade = Programa.Control(calculo, "WinLabel4").Text
                Programa.Control(calculo, "lbl_nome_peche").Text = "Muro de dúas capas"
                CType(Programa.Control(calculo, "Control_combo_flat1"), ComboBox).SelectedIndex = 1
                Capa(calculo, 1, "Ladrillo perforado", "24", "0,6")
                Capa(calculo, 2, "Lá mineral", "5", "0,04")
                u = CType(calculo, CTE.Form_Calculo_Termico_Dos_Peches_CTE).peche.Kc
                ' The condensation test's data accepted as they are: each layer stays between the outside and inside air.
                Programa.Clic(Programa.Control(calculo, "Boton_color1"))
                Dim grafico As Object = Programa.Control(calculo, "pnl_Grafico_Dos_Peches")
                For Each t As Double In CType(grafico.GetType().GetField("array_temperaturas", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(grafico), Double())
                    Assert.InRange(t, CDbl(grafico.Te), CDbl(grafico.Ti))
                Next
                ' The second layer's material looked up in the stored ones, and left as it is.
                Programa.Clic(Programa.Control(calculo, "btn_cargar_material"))
                CType(Programa.Control(calculo, "btn_gardar_peche"), Button).PerformClick()
            End Sub,
            Sub(datos)
                humidade = Programa.Control(datos, "Label8").Text
                Programa.Clic(Programa.Control(datos, "Boton_color1"))
            End Sub,
            Sub(material)
                cor = Programa.Control(material, "lbl_color").Text
                espesor = Programa.Control(material, "lb_espesor_aislante").Text
                material.Close()
            End Sub,
            Sub(xestion) CType(Programa.Control(xestion, "btn_agregar_peche_obra"), Button).PerformClick(),
            Sub(importar)
                engadir = Programa.Control(importar, "btn_engadir").Text
                cabeceiras = CType(Programa.Control(importar, "lst_materiais_peche_proxecto_out"), ListView).Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text).ToArray()
                importar.Close()
            End Sub,
            Sub(xestion) xestion.Close())
        Assert.Empty(avisos)
        ' In Galician, with the works' ending.
        Assert.Equal("Xestión dos cerramentos (obra)", titulo)
        Assert.Equal("Cálculo Térmico dos cerramentos", calculadora)
        Assert.StartsWith("Coef. Condutividade:", condutividade)
        ' Its condensation data dialog too.
        Assert.Equal("Humidade relativa exterior (%):", humidade)
        ' And its stored materials' dialog.
        Assert.Equal("Cor:", cor)
        ' Its insulation thickness label too, which it shows when opened for an insulation material.
        Assert.Equal("Espesor do illante (cm)", espesor)
        ' Its import from the study too.
        Assert.Equal("Engadir >>>", engadir)
        Assert.Equal({"Nome", "Grosor", "Tipo Material", "Condutividade", "Resistividade"}, cabeceiras)
        ' U = 1 / (Rsi + e1 / lambda1 + e2 / lambda2 + Rse), a wall: Rsi 0,13 and Rse 0,04
        Assert.Equal(1 / (0.13 + 0.24 / 0.6 + 0.05 / 0.04 + 0.04), u, 3)
        Assert.Equal(u, CDbl(BD_temporal.Ler(principal.P(), "SELECT kc FROM cerramiento_CTE WHERE nombre = 'Muro de dúas capas'").Rows(0)(0)), 3)
        Dim capas As DataTable = BD_temporal.Ler(principal.P(), "SELECT nombre_material FROM Cerramientos_Materiales_CTE WHERE nombre_cerramiento = 'Muro de dúas capas' ORDER BY posicion")
        Assert.Equal({"Ladrillo perforado", "Lá mineral"}, capas.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub Un_material_CTE_sen_nome_non_se_garda_e_dío_e_un_tipo_sen_materiais_lístase_baleiro()
        principal.Novo_proxecto("Obra materiais")
        For Each material As String In {"'Ladrillo proba', 'Fabricas', 0.6", "'Lá proba', 'Illantes', 0.04"}
            BD_temporal.Executar(principal.xeral, "INSERT INTO Materiales_nuevos (Nombre, Tipo_Material, Conductividad, en_norma, Color, Resistividad) VALUES (" & material & ", 0, -16777216, '10')")
        Next
        Dim nomes As New List(Of String)
        Dim avisos As List(Of String) = CTE_HETests.Avisos(Sub() Menu("MenuItemEstudoPechesXestionMateriais_CTE"),
            Sub(materiais)
                ' The first type's only material deleted, that type chosen again lists none; the other type shows its own.
                CType(Programa.Control(materiais, "btn_eliminar"), Button).PerformClick()
                For Each tipo As Integer In {1, 0, 1}
                    CType(Programa.Control(materiais, "ccf_tipo_material"), ComboBox).SelectedIndex = tipo
                    nomes.Add(Programa.Control(materiais, "txt_nombre_material").Text)
                Next
                CType(Programa.Control(materiais, "btn_nuevo"), Button).PerformClick()
                CType(Programa.Control(materiais, "btn_guardar"), Button).PerformClick()
                ' A new material typed under the first type, the emptied one.
                CType(Programa.Control(materiais, "ccf_tipo_material"), ComboBox).SelectedIndex = 0
                CType(Programa.Control(materiais, "btn_nuevo"), Button).PerformClick()
                Programa.Control(materiais, "txt_nombre_material").Text = "Bloque proba"
                CType(Programa.Control(materiais, "btn_guardar"), Button).PerformClick()
            End Sub,
            Sub(materiais) materiais.Close())
        Assert.Equal({"Lá proba", "", "Lá proba"}, nomes.ToArray())
        Assert.Equal({"Falta el nombre del material"}, avisos.ToArray())
        ' Saved under its type.
        Assert.Equal("Fabricas", BD_temporal.Ler(principal.xeral, "SELECT Tipo_Material FROM Materiales_nuevos WHERE Nombre = 'Bloque proba'").Rows(0)(0).ToString())
    End Sub

    ''' <summary>An enclosure of one layer: 24 cm of a material of conductivity 0.6, in another project.</summary>
    Private Shared Function Con_muro(ByVal mdb As String) As OleDb.OleDbConnection
        Return BD_temporal.Copia(mdb,
            "INSERT INTO cerramiento_CTE (nombre, kc, num_materiales, srutaimaxe, he, hi, creacionK) VALUES ('Muro proba', '1.75', 1, '', '0.04', '0.13', 0)",
            "INSERT INTO Cerramientos_Materiales_CTE (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro proba', 'Ladrillo proba', 1, 24, -16777216)",
            "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Conductividad, Color, Resistividad) VALUES ('Ladrillo proba', 0, 'Fabricas', 0.6, -16777216, '10')")
    End Function

    <Fact>
    Public Sub Importar_un_peche_doutro_proxecto_trae_as_suas_capas()
        Dim estudo As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb")
        Dim outro As OleDb.OleDbConnection = Con_muro("P_000001.mdb")
        Using f As New CTE.Form_Importar_Peches_o_estudo_CTE(estudo, outro)
            f.Show()
            Dim lista As ListView = CType(Programa.Control(f, "lst_peches_proxecto_out"), ListView)
            lista.Items(0).Selected = True
            CType(Programa.Control(f, "btn_engadir"), Button).PerformClick()
            CType(Programa.Control(f, "btn_Aceptar"), Button).PerformClick()
        End Using
        Assert.Equal(1, BD_temporal.Ler(estudo, "SELECT * FROM cerramiento_CTE WHERE nombre = 'Muro proba'").Rows.Count)
        Dim capas As DataTable = BD_temporal.Ler(estudo, "SELECT nombre_material, espesor FROM Cerramientos_Materiales_CTE WHERE nombre_cerramiento = 'Muro proba'")
        Assert.Equal(1, capas.Rows.Count)
        Assert.Equal("Ladrillo proba", capas.Rows(0)(0).ToString())
        Assert.Equal(1, BD_temporal.Ler(estudo, "SELECT * FROM Materiales_nuevos WHERE Nombre = 'Ladrillo proba'").Rows.Count)
    End Sub
End Class
