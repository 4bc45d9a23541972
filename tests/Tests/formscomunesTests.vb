Imports System.Threading

''' <summary>
''' formscomunes' closure and material windows as the main window's menus open them (on the study library, General.mdb, or the
''' open work), the import of another project's closures, and the closures the NBE-CT-79 sheet adds from them.
''' </summary>
Public Class formscomunesTests
    Implements IDisposable

    Private ReadOnly cultura_anterior As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private ReadOnly programa As Programa

    Public Sub New()
        ' The forms read and write numbers the way a Galician or Spanish machine writes them.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
        programa = New Programa
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        programa.Dispose()
        Thread.CurrentThread.CurrentCulture = cultura_anterior
    End Sub

    Private Shared Function Buscar(Of T As Control)(ByVal f As Control, ByVal nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    ''' <summary>
    ''' Clicks a menu item of the main window whose window of type T opens modally, works it with con and closes it if
    ''' it is still open; any other modal window (a message) is closed, but the start's splash, which closes itself.
    ''' </summary>
    Private Sub Menu(Of T As Form)(ByVal nome As String, ByVal con As Action(Of T))
        Dim feito As Boolean = False
        Dim erro As Exception = Nothing
        Dim reloxo As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If TypeOf x Is T AndAlso x.Visible AndAlso x.Enabled Then
                                            ' Worked once the start's splash no longer disables it, and closed at every tick
                                            ' (Mono drops a Close while the splash stands).
                                            If Not feito Then
                                                feito = True
                                                Try
                                                    con(CType(x, T))
                                                Catch e As Exception
                                                    erro = e
                                                End Try
                                            End If
                                            If Not x.IsDisposed AndAlso x.Visible Then x.Close()
                                        ElseIf x.Modal AndAlso x.Visible AndAlso Not TypeOf x Is T AndAlso x.GetType().Name <> "frm_inicio_cat" Then
                                            x.Close()
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        CType(GetType(WindowsApplication3.frmPrincipal).GetProperty(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(programa.f), MenuItem).PerformClick()
        reloxo.Stop()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Assert.True(feito, nome)
        If erro IsNot Nothing Then Throw New Exception(nome, erro)
    End Sub

    ''' <summary>
    ''' Runs abrir and works with con, once, each modal window it opens (those opened from them too) once the start's
    ''' splash no longer disables it; a window con fails on is closed.
    ''' </summary>
    Private Shared Sub Modais(ByVal abrir As Action, ByVal con As Action(Of Form))
        ' Only the windows abrir opens are worked: the window it is called from may still be seen modal and enabled at first.
        Dim feitos As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim erro As Exception = Nothing
        Dim reloxo As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If x.Modal AndAlso x.Visible AndAlso x.Enabled AndAlso Not feitos.Contains(x) AndAlso x.GetType().Name <> "frm_inicio_cat" Then
                                            feitos.Add(x)
                                            ' Later, from the message loop: Mono does not tick the timer again inside its own tick,
                                            ' so the windows this one opens are worked too.
                                            x.BeginInvoke(Sub()
                                                              Try
                                                                  con(x)
                                                              Catch e As Exception
                                                                  erro = e
                                                                  x.Close()
                                                              End Try
                                                          End Sub)
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        abrir()
        reloxo.Stop()
        If erro IsNot Nothing Then Throw New Exception("Modais", erro)
    End Sub

    <Fact>
    Public Sub O_calculo_termico_da_o_K_do_peche_gardao_no_estudo_e_a_xestion_de_peches_carga_o()
        Menu(Of forms_comunes.Form_Calculo_Termico_Dos_Peches)("MenuItemEstudoPechesCalculoTermico",
            Sub(f)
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
            End Sub)
        Dim c As DataTable = BD_temporal.Ler(programa.xeral, "SELECT nombre, num_materiales, Kc FROM cerramiento WHERE nombre = 'Muro de proba'")
        Assert.Equal(1, c.Rows.Count)
        Assert.Equal(1 / 2.22, Double.Parse(CStr(c.Rows(0)("Kc"))), 6)
        Dim capas As DataTable = BD_temporal.Ler(programa.xeral, "SELECT nombre_material, espesor FROM Cerramientos_Materiales WHERE nombre_cerramiento = 'Muro de proba'")
        Assert.Equal("Ladrillo", capas.Rows(0)("nombre_material"))
        Assert.Equal(20.0, CDbl(capas.Rows(0)("espesor")))

        Menu(Of forms_comunes.frm_cargarCerr)("MenuItemEstudoPechesXestionPeches",
            Sub(f)
                Buscar(Of ComboBox)(f, "cmb_cerramientos").Text = "Muro de proba"
                Buscar(Of Button)(f, "Btn_Aceptar").PerformClick()
                Assert.Equal(DialogResult.OK, f.DialogResult)
                Assert.Equal(1, f.peche.num_materiais)
                Assert.Equal("Ladrillo", f.peche.materiais(0).nome)
                Assert.Equal(1 / 2.22, f.peche.Kc, 6)
            End Sub)

        ' The NBE-CT-79 sheet of a work lists it in its add dialog and adds it with its Kc. In Galician, in Galician.
        programa.Novo_proxecto("Obra CT-79")
        Dim ficha As Form = programa.Abrir("lb_proyecto_ejecucion", "LinkLabel17")
        programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        ficha = programa.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel17")
        Assert.Equal("Estes datos obtivéronse dos datos xerais do proxecto; para modificalos prema na imaxe", Buscar(Of Label)(ficha, "lbl_info").Text)
        Modais(Sub() Premer(ficha, "WinLinkLabel17"),
            Sub(x)
                Assert.Equal("Seleccione ou cree un peche", x.Text)
                Assert.Equal("Engadir novo peche", Buscar(Of LinkLabel)(x, "WinLinkLabel1").Text)
                Dim peches As ComboBox = Buscar(Of ComboBox)(x, "cmb_cerramientos")
                Assert.Contains("Muro de proba", peches.Items.Cast(Of Object)().Select(Function(i) CStr(i)))
                peches.Text = "Muro de proba"
                Buscar(Of Button)(x, "WinButton1").PerformClick()
            End Sub)
        Assert.Equal("Muro de proba", Buscar(Of ListBox)(ficha, "WinListBox12").Items(0))
        Assert.Equal("0,45045", Buscar(Of ListBox)(ficha, "WinListBox9").Items(0))
    End Sub

    <Fact>
    Public Sub A_ficha_NBE_CT_79_engade_un_peche_novo_co_seu_nome_e_o_seu_K()
        programa.Novo_proxecto("Obra CT-79")
        Dim ficha As Form = programa.Abrir("lb_proyecto_ejecucion", "LinkLabel17")
        ' In Galician, the calculation window in Galician.
        programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim titulo As String = ""
        Dim dialogos As New List(Of String)
        Modais(Sub() Premer(ficha, "WinLinkLabel17"),
            Sub(x)
                If TypeOf x Is WindowsApplication3.frm_anadir_cerr Then
                    Premer(x, "WinLinkLabel1")
                ElseIf TypeOf x Is forms_comunes.form_cargar_material OrElse TypeOf x Is forms_comunes.frm_cargarCerr Then
                    dialogos.Add(x.Text)
                    x.Close()
                ElseIf TypeOf x Is forms_comunes.Form_Calculo_Termico_Dos_Peches Then
                    titulo = x.Text
                    ' One layer: 10 cm of conductivity 0,1 between Hi 0,11 and He 0,06.
                    Buscar(Of ComboBox)(x, "Control_combo_flat1").SelectedIndex = 0
                    ' Its stored materials' and closures' dialogs, looked at and left.
                    Buscar(Of Button)(x, "btn_cargar_material").PerformClick()
                    Buscar(Of Button)(x, "btn_cargar_peche").PerformClick()
                    Buscar(Of TextBox)(x, "lbl_nome_peche").Text = "Muro novo"
                    Dim capa As TextBox = Buscar(Of TextBox)(x, "txt_nom_mat")
                    capa.Text = "Ladrillo"
                    capa.Focus()
                    Buscar(Of Button)(x, "btn_gardar_peche").Focus()
                    Buscar(Of Button)(x, "btn_gardar_peche").PerformClick()
                    Buscar(Of Button)(x, "btn_Aceptar").PerformClick()
                Else
                    x.Close()
                End If
            End Sub)
        Assert.Equal("Cálculo térmico dos peches", titulo)
        Assert.Equal({"Cargar material", "Peches almacenados (estudo)"}, dialogos)
        Assert.Equal("Muro novo", Buscar(Of ListBox)(ficha, "WinListBox12").Items(0))
        Assert.Equal("0,85470", Buscar(Of ListBox)(ficha, "WinListBox9").Items(0))
        ' Saved and reopened, the closure's Kc comes back as it was (a decimal, not its digits). The calculation window made
        ' the executable's folder current, which under the test runner is not the program's.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Buscar(Of Button)(ficha, "Btn_grabar_datos").PerformClick()
        ficha = programa.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel17")
        Assert.Equal("0,8547", Buscar(Of ListBox)(ficha, "WinListBox9").Items(0).ToString)
    End Sub

    <Fact>
    Public Sub A_ficha_NBE_CT_79_non_engade_un_peche_que_non_esta_gardado()
        BD_temporal.Executar(programa.xeral, "INSERT INTO cerramiento (nombre, Kc) VALUES (?, ?)", "Muro de ladrillo", 1.2)
        programa.Novo_proxecto("Obra CT-79")
        Dim ficha As Form = programa.Abrir("lb_proyecto_ejecucion", "LinkLabel17")
        ' "Muro" alone names no stored closure: Aceptar leaves the dialog open, and closed, nothing is added.
        Modais(Sub() Premer(ficha, "WinLinkLabel17"),
            Sub(x)
                Buscar(Of ComboBox)(x, "cmb_cerramientos").Text = "Muro"
                Buscar(Of Button)(x, "WinButton1").PerformClick()
                Assert.Equal(DialogResult.None, x.DialogResult)
                x.Close()
            End Sub)
        Assert.Equal(0, Buscar(Of ListBox)(ficha, "WinListBox12").Items.Count)
    End Sub

    <Fact>
    Public Sub Cargar_material_amosa_os_datos_do_material_escollido()
        ' A name with "_" and another that the same name read as a pattern would match, stored first.
        BD_temporal.Executar(programa.xeral, "INSERT INTO material (nombre, conductividad) VALUES ('BloqueX1', 0.9)")
        BD_temporal.Executar(programa.xeral, "INSERT INTO material (nombre, conductividad) VALUES ('Bloque_1', 0.5)")
        Using f As New forms_comunes.form_cargar_material(programa.xeral, Nothing)
            f.Show()
            Buscar(Of ComboBox)(f, "combo_materiales").SelectedItem = "Bloque_1"
            Assert.Equal("0,5", Buscar(Of TextBox)(f, "txt_valor_conductividad").Text)
        End Using
    End Sub

    <Fact>
    Public Sub A_xestion_de_materiais_garda_un_material_novo_e_borra_outro()
        ' In Galician, in Galician.
        programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        ' A closure of the study built of the cork about to be typed.
        BD_temporal.Executar(programa.xeral, "INSERT INTO cerramiento (nombre, num_materiales, Kc, he, hi) VALUES ('Muro', 1, '1,5', '0,06', '0,11')")
        BD_temporal.Executar(programa.xeral, "INSERT INTO Cerramientos_Materiales (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro', 'Corcho', 0, 20, '-16776961')")
        Dim avisos As New List(Of String)
        Menu(Of forms_comunes.frm_xestion_materiais)("MenuItemEstudoPechesXestionMateriais",
            Sub(f)
                Assert.Equal("Xestión dos materiais", f.Text)
                Assert.Equal("Coeficiente de resistividade:", Buscar(Of Label)(f, "lbl_coef_resistividad").Text)
                Assert.Equal("Coeficiente de condutividade:", Buscar(Of Label)(f, "lbl_coef_conductividad").Text)
                Dim lista As ListBox = Buscar(Of ListBox)(f, "lst_materiales")
                For Each m As String() In {New String() {"Corcho", "0,04"}, New String() {"Area", "0,5"}}
                    Buscar(Of Button)(f, "btn_nuevo").PerformClick()
                    Buscar(Of TextBox)(f, "txt_nombre_material").Text = m(0)
                    Buscar(Of TextBox)(f, "txt_coef_conductividad").Text = m(1)
                    Buscar(Of Button)(f, "btn_guardar").PerformClick()
                    Assert.Equal(m(0), lista.Text)
                Next
                ' The cork: a conductivity that is no number is warned of as such, and its closure opens in Galician.
                lista.SelectedItem = "Corcho"
                Dim ler = Sub(x As Form)
                              avisos.Add(If(TypeOf x Is Idiomas.Form_mensaxe, CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text, x.Text))
                              x.Close()
                          End Sub
                Modais(Sub()
                           Buscar(Of TextBox)(f, "txt_coef_conductividad").Text = "abc"
                           Buscar(Of TextBox)(f, "txt_coef_conductividad").Focus()
                           lista.Focus()
                       End Sub, ler)
                Modais(Sub() Buscar(Of Button)(f, "btn_editar_cerramiento").PerformClick(), ler)
                lista.SelectedItem = "Area"
                Buscar(Of Button)(f, "btn_eliminar").PerformClick()
            End Sub)
        Assert.Equal({"A condutividade escrita non é válida.", "Cálculo térmico dos peches"}, avisos)
        ' After a standard material (the update's library), a new one is typed freely and is not standard.
        BD_temporal.Executar(programa.xeral, "INSERT INTO material (nombre, en_norma, conductividad) VALUES ('Aceiro', -1, 50)")
        Menu(Of forms_comunes.frm_xestion_materiais)("MenuItemEstudoPechesXestionMateriais",
            Sub(f)
                Buscar(Of ListBox)(f, "lst_materiales").SelectedItem = "Aceiro"
                Buscar(Of Button)(f, "btn_nuevo").PerformClick()
                Assert.False(Buscar(Of TextBox)(f, "txt_nombre_material").ReadOnly)
                Assert.False(Buscar(Of TextBox)(f, "txt_coef_conductividad").ReadOnly)
                Assert.False(Buscar(Of CheckBox)(f, "cbx_norma_material").Checked)
            End Sub)
        Assert.Equal(0.04, CDbl(BD_temporal.Ler(programa.xeral, "SELECT conductividad FROM material WHERE nombre = 'Corcho'").Rows(0)(0)), 6)
        Assert.Equal(0, BD_temporal.Ler(programa.xeral, "SELECT * FROM material WHERE nombre = 'Area'").Rows.Count)
        ' The CTE materials' closure, opened from its material, saves the conductivity changed in the calculator
        ' with its U: 1 / (0,13 + 0,24 / 1,2 + 0,04).
        BD_temporal.Executar(programa.xeral, "INSERT INTO cerramiento_CTE (nombre, kc, num_materiales, srutaimaxe, he, hi, creacionK) VALUES ('Muro CTE', '1.75', 1, '', '0.04', '0.13', 0)")
        BD_temporal.Executar(programa.xeral, "INSERT INTO Cerramientos_Materiales_CTE (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro CTE', 'Ladrillo CTE', 1, 24, -16777216)")
        BD_temporal.Executar(programa.xeral, "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Conductividad, Color, Resistividad) VALUES ('Ladrillo CTE', 0, 'Fabricas', 0.6, -16777216, '10')")
        Menu(Of CTE.frm_xestion_materiais_CTE)("MenuItemEstudoPechesXestionMateriais_CTE",
            Sub(f)
                Buscar(Of ListBox)(f, "lst_materiales").SelectedItem = "Ladrillo CTE"
                Modais(Sub() Buscar(Of Button)(f, "btn_editar_cerramiento").PerformClick(),
                    Sub(x)
                        Buscar(Of TextBox)(x, "txt_conductividad_material").Text = "1,2"
                        Buscar(Of TextBox)(x, "txt_resistividad_material").Text = "12"
                        Buscar(Of Button)(x, "btn_gardar_peche").PerformClick()
                    End Sub)
            End Sub)
        Dim ladrillo As DataRow = BD_temporal.Ler(programa.xeral, "SELECT Conductividad, Resistividad FROM Materiales_nuevos WHERE Nombre = 'Ladrillo CTE'").Rows(0)
        Assert.Equal(1.2, CDbl(ladrillo("Conductividad")), 6)
        Assert.Equal("12", CStr(ladrillo("Resistividad")))
        Assert.Equal(1 / 0.37, CDbl(BD_temporal.Ler(programa.xeral, "SELECT kc FROM cerramiento_CTE WHERE nombre = 'Muro CTE'").Rows(0)(0)), 3)
        ' Opened again, "abc" in its layer's conductivity: after the message the box shows the layer's 1,2 again and the
        ' layer and its U are as they were.
        Dim caixa As String = Nothing
        avisos.Clear()
        Menu(Of CTE.frm_xestion_materiais_CTE)("MenuItemEstudoPechesXestionMateriais_CTE",
            Sub(f)
                Buscar(Of ListBox)(f, "lst_materiales").SelectedItem = "Ladrillo CTE"
                Modais(Sub() Buscar(Of Button)(f, "btn_editar_cerramiento").PerformClick(),
                    Sub(x)
                        If TypeOf x Is Idiomas.Form_mensaxe Then
                            avisos.Add(CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text)
                        Else
                            Dim calculo As CTE.Form_Calculo_Termico_Dos_Peches_CTE = CType(x, CTE.Form_Calculo_Termico_Dos_Peches_CTE)
                            Buscar(Of TextBox)(x, "txt_conductividad_material").Text = "abc"
                            caixa = Buscar(Of TextBox)(x, "txt_conductividad_material").Text
                            Assert.Equal(1.2, calculo.peche.materiais(0).conductividade, 6)
                            Assert.Equal(1 / 0.37, calculo.Kc, 3)
                        End If
                        x.Close()
                    End Sub)
            End Sub)
        Assert.Equal({"A condutividade escrita non é válida."}, avisos)
        Assert.Equal("1,2", caixa)
        ' Opened again, the heat flowing upwards (Rsi 0,10): saved, its U is 1 / (0,10 + 0,24 / 1,2 + 0,04).
        Menu(Of CTE.frm_xestion_materiais_CTE)("MenuItemEstudoPechesXestionMateriais_CTE",
            Sub(f)
                Buscar(Of ListBox)(f, "lst_materiales").SelectedItem = "Ladrillo CTE"
                Modais(Sub() Buscar(Of Button)(f, "btn_editar_cerramiento").PerformClick(),
                    Sub(x)
                        Buscar(Of RadioButton)(x, "Control_radio_flat2").Checked = True
                        Buscar(Of Button)(x, "btn_gardar_peche").PerformClick()
                    End Sub)
            End Sub)
        Assert.Equal(1 / 0.34, CDbl(BD_temporal.Ler(programa.xeral, "SELECT kc FROM cerramiento_CTE WHERE nombre = 'Muro CTE'").Rows(0)(0)), 3)
        ' After a standard CTE material, Novo gives a material typed freely and saved as not standard.
        BD_temporal.Executar(programa.xeral, "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Conductividad, Color, Resistividad) VALUES ('Aceiro CTE', -1, 'Fabricas', 50, -16777216, '')")
        Menu(Of CTE.frm_xestion_materiais_CTE)("MenuItemEstudoPechesXestionMateriais_CTE",
            Sub(f)
                Buscar(Of ListBox)(f, "lst_materiales").SelectedItem = "Aceiro CTE"
                Buscar(Of Button)(f, "btn_nuevo").PerformClick()
                Assert.False(Buscar(Of TextBox)(f, "txt_nombre_material").ReadOnly)
                Assert.False(Buscar(Of TextBox)(f, "txt_coef_conductividad").ReadOnly)
                Buscar(Of TextBox)(f, "txt_nombre_material").Text = "Bloque CTE"
                Buscar(Of TextBox)(f, "txt_coef_conductividad").Text = "0,8"
                Buscar(Of Button)(f, "btn_guardar").PerformClick()
            End Sub)
        Assert.False(CBool(BD_temporal.Ler(programa.xeral, "SELECT en_norma FROM Materiales_nuevos WHERE Nombre = 'Bloque CTE'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub A_condensacion_dun_peche_da_obra_garda_a_sua_imaxe()
        ' A work placed in Pontevedra on the map, and a closure in it and in the study.
        MapasTests.Obra_no_mapa(programa, "Obra", 114, 111)
        Dim p As OleDb.OleDbConnection = programa.P()
        For Each bd As OleDb.OleDbConnection In {p, programa.xeral}
            For Each orde As String In {"INSERT INTO material (nombre, conductividad) VALUES ('Ladrillo', 0.5)",
                                        "INSERT INTO cerramiento (nombre, num_materiales, Kc, he, hi) VALUES ('Muro', 1, '1,5', '0,06', '0,11')",
                                        "INSERT INTO Cerramientos_Materiales (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro', 'Ladrillo', 0, 20, '-16776961')"}
                BD_temporal.Executar(bd, orde)
            Next
        Next
        Dim lugar As DataRow = BD_temporal.Ler(p, "SELECT temp_minima, temp_terreno FROM Datos_Localizacion").Rows(0)
        ' The graph draws with the chosen outside and inside air temperatures, and every layer lies between them.
        Dim entre = Sub(f As Form, te As Double, ti As Double)
                        Dim grafico As Object = Buscar(Of Control)(f, "pnl_Grafico_Dos_Peches")
                        Assert.Equal(te, CDbl(grafico.Te))
                        Assert.Equal(ti, CDbl(grafico.Ti))
                        For Each t As Double In CType(grafico.GetType().GetField("array_temperaturas", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(grafico), Double())
                            Assert.InRange(t, Math.Min(te, ti), Math.Max(te, ti))
                        Next
                    End Sub
        ' From the work's menu and the study's, the temperatures are the work's: its place's, and inside 20 ºC heated and
        ' 10 ºC unheated until its heating says otherwise. In Galician, in Galician.
        programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        For Each nome As String In {"MenuItemObraPechesCalculoCondensacion", "MenuItemEstudoPechesCalculoCondensacion"}
            Menu(Of forms_comunes.Form_Calculo_Condensacion_Dos_Peches)(nome,
                Sub(f)
                    Assert.Equal("Cálculo de condensación dos peches", f.Text)
                    Assert.Equal("As temperaturas defínense na instalación da calefacción; para modificalas prema na imaxe", Buscar(Of Label)(f, "lbl_info").Text)
                    Buscar(Of ComboBox)(f, "cbx_Nome_Peche").Text = "Muro"
                    Assert.True(Buscar(Of Control)(f, "gbx_Medidas").Controls(0).Enabled)
                    Assert.Equal(CStr(lugar("temp_terreno")), Buscar(Of TextBox)(f, "txt_Valor_Exterior_Terreno").Text)
                    Assert.Equal(CStr(lugar("temp_minima")), Buscar(Of TextBox)(f, "txt_Valor_Exterior_Exterior").Text)
                    Assert.Equal("20", Buscar(Of TextBox)(f, "txt_Interior_Local_Calefactado").Text)
                    Assert.Equal("10", Buscar(Of TextBox)(f, "txt_Interior_Local_no_Calefactado").Text)
                    entre(f, CDbl(lugar("temp_terreno")), 10)
                    Buscar(Of RadioButton)(f, "rbtn_Exterior_Exterior").Checked = True
                    Buscar(Of RadioButton)(f, "rbtn_Interior_local_Calefactado").Checked = True
                    entre(f, CDbl(lugar("temp_minima")), 20)
                    Buscar(Of Button)(f, "btn_Aceptar").PerformClick()
                    Assert.Equal(DialogResult.OK, f.DialogResult)
                End Sub)
        Next
        Assert.EndsWith("peches" & IO.Path.DirectorySeparatorChar & "Muro.Gif", CStr(BD_temporal.Ler(p, "SELECT srutaimaxe FROM cerramiento").Rows(0)(0)))
        ' An unheated room at 7,5 ºC: chosen again, it draws with 7,5, as the box shows, not a rounded 8.
        BD_temporal.Executar(p, "UPDATE Datos_Localizacion SET temp_local_no_calefactado = '7,5'")
        Menu(Of forms_comunes.Form_Calculo_Condensacion_Dos_Peches)("MenuItemObraPechesCalculoCondensacion",
            Sub(f)
                Buscar(Of ComboBox)(f, "cbx_Nome_Peche").Text = "Muro"
                Buscar(Of RadioButton)(f, "rbtn_Interior_local_Calefactado").Checked = True
                Buscar(Of RadioButton)(f, "rbtn_Interior_Local_no_Calefactado").Checked = True
                entre(f, CDbl(lugar("temp_terreno")), 7.5)
                ' Its box clicked into and left, refused (a whole number is asked for): it keeps 7,5, as the graph does.
                Buscar(Of TextBox)(f, "txt_Interior_Local_no_Calefactado").Focus()
                Buscar(Of ComboBox)(f, "cbx_Nome_Peche").Focus()
                Assert.Equal("7,5", Buscar(Of TextBox)(f, "txt_Interior_Local_no_Calefactado").Text)
                entre(f, CDbl(lugar("temp_terreno")), 7.5)
                ' The hint's image: the temperatures are the work's heating's (CT-79), whose window it opens.
                Programa.Clic(Buscar(Of Control)(f, "lb_imagen_info"))
            End Sub)
        Assert.IsType(Of Proyecto_ejecucion.Form_instal_calefaccion_CT79)(programa.f.m_frm_actual)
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
            ' In Galician, as the main window's menu gives it.
            f.add_dir_idiomas(programa.f.dir_idiomas)
            f.cargar_idioma("galego")
            f.Show()
            Dim lista_outro As ListView = Buscar(Of ListView)(f, "lst_peches_proxecto_out")
            Assert.Equal("Nome", lista_outro.Columns(0).Text)
            ' and the selected closure's materials' headings.
            Assert.Equal({"Nome", "Grosor", "Tipo Material", "Condutividade", "Resistividade"}, Buscar(Of ListView)(f, "lst_materiais_peche_proxecto_out").Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text))
            Assert.Equal("Muro", lista_outro.Items(0).Text)
            lista_outro.Items(0).Selected = True
            Buscar(Of Button)(f, "btn_engadir").PerformClick()
            Assert.Equal("Muro", Buscar(Of ListView)(f, "lst_peches_proxecto_in").Items(0).Text)
            Buscar(Of Button)(f, "btn_Aceptar").PerformClick()
        End Using
        Assert.Equal("Muro", BD_temporal.Ler(este, "SELECT nombre FROM cerramiento").Rows(0)(0))
        Assert.Equal("Ladrillo", BD_temporal.Ler(este, "SELECT nombre_material FROM Cerramientos_Materiales WHERE nombre_cerramiento = 'Muro'").Rows(0)(0))
        Assert.Equal(1, BD_temporal.Ler(este, "SELECT * FROM material WHERE nombre = 'Ladrillo'").Rows.Count)
        ' From a project without closures, the message says so.
        Using f As New forms_comunes.Form_Importar_Peches_o_proxecto(este, BD_temporal.Copia("P_000001.mdb"))
            Assert.Equal({"No hay cerramientos para importar."}, CTE_HETests.Avisos(Sub() f.Show()))
        End Using
    End Sub

    <Fact>
    Public Sub A_ficha_NBE_CT_79_imprime_unha_fila_por_peche_e_o_titulo()
        BD_temporal.Executar(programa.xeral, "INSERT INTO cerramiento (nombre, Kc) VALUES (?, ?)", "Medianeira da cociña", 0.5)
        BD_temporal.Executar(programa.xeral, "INSERT INTO cerramiento (nombre, Kc) VALUES (?, ?)", "Muro de ladrillo", 1.2)
        programa.Novo_proxecto("Obra CT-79")
        BD_temporal.Executar(programa.P(), "UPDATE Datos_Proyecto SET direccion = ?", "Rúa do Sol & Lúa <3>")
        Dim ficha As Form = programa.Abrir("lb_proyecto_ejecucion", "LinkLabel17")
        For Each peche As String In {"Medianeira da cociña", "Muro de ladrillo"}
            Modais(Sub() Premer(ficha, "WinLinkLabel17"),
                Sub(x)
                    Buscar(Of ComboBox)(x, "cmb_cerramientos").Text = peche
                    Buscar(Of Button)(x, "WinButton1").PerformClick()
                End Sub)
        Next
        ' 20 m² at Kc 0,5 and 15 m² at Kc 1,2 of the separation walls (factor 0,5), in 450 m³.
        Buscar(Of TextBox)(ficha, "WinTextBox18").Text = "20"
        Buscar(Of TextBox)(ficha, "WinTextBox17").Text = "15"
        Buscar(Of TextBox)(ficha, "WinTextBox38").Text = "450"
        Buscar(Of RadioButton)(ficha, "Radio_01_asistencia").Checked = True
        Buscar(Of Button)(ficha, "Btn_grabar_datos").PerformClick()
        ficha = programa.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel17")
        Buscar(Of RadioButton)(ficha, "Radio_01_asistencia").Checked = True
        Modais(Sub() Buscar(Of Button)(ficha, "Btn_visualizar").PerformClick(), Sub(x) x.Close())
        Dim documento As String = Programa.Documento(IO.Path.Combine(programa.ruta, "01 Memoria", "Justificativa", "ficha_esp_gen.rtf"))
        Assert.Contains("Justificaci\'f3n de la norma NBE-CT-79", documento)
        Assert.Contains("{\b Cerramientos verticales de separaci\'f3n con locales no calefactados o medianer\'edas}", documento)
        Assert.Contains("{\b S\'b7Kc}", documento)
        Assert.Contains("\intbl 20\cell\pard\intbl 0,50\cell\pard\intbl 10,00\cell", documento)
        Assert.Contains("\intbl 15\cell\pard\intbl 1,20\cell\pard\intbl 18,00\cell", documento)
        Assert.Contains("{\b Suma ponderada}\cell\pard\intbl \cell\pard\intbl 14,00\cell", documento)
        Assert.Contains("Volumen (m\'b3): 450", documento)
        Assert.Contains("Obra: Obra CT-79\par", documento)
        Assert.Contains("Direcci\'f3n: R\'faa do Sol & L\'faa <3>\par", documento)
        ' With no promoter, architect or climatic zone in the work, their labels are not printed.
        Assert.DoesNotContain("Promotor:", documento)
        Assert.DoesNotContain("Zona clim", documento)
        Assert.DoesNotContain("mem_texto_rtf_mem", documento)
        Assert.DoesNotContain("@", documento)
        ' In Galician, the result in Galician; a zone stored in the work is printed under its label.
        BD_temporal.Executar(programa.P(), "UPDATE Datos_Localizacion SET zona_temp_minima = ?", "Z")
        programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        ficha = programa.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel17")
        Buscar(Of RadioButton)(ficha, "Radio_01_asistencia").Checked = True
        Modais(Sub() Buscar(Of Button)(ficha, "Btn_visualizar").PerformClick(), Sub(x) x.Close())
        documento = Programa.Documento(IO.Path.Combine(programa.ruta, "01 Memoria", "Justificativa", "ficha_gal_gen.rtf"))
        Assert.Contains("Zona clim\'e1tica: Z\par", documento)
        Assert.Contains("Resultado: NON CUMPRE\par", documento)
    End Sub
    <Fact>
    Public Sub O_risco_de_condensacion_avisa_na_lingua_da_obra()
        ' A wall with a vapour-tight sheet outside its insulation, -5 ºC outside and a damp heated room inside.
        programa.Novo_proxecto("Obra")
        Dim p As OleDb.OleDbConnection = programa.P()
        For Each orde As String In {"INSERT INTO material (nombre, conductividad, resistividad) VALUES ('Chapa', 50, '1000')",
                                    "INSERT INTO material (nombre, conductividad, resistividad) VALUES ('Lá', 0.04, '1')",
                                    "INSERT INTO cerramiento (nombre, num_materiales, Kc, he, hi) VALUES ('Muro', 2, '0,4', '0,06', '0,11')",
                                    "INSERT INTO Cerramientos_Materiales (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro', 'Chapa', 0, 1, '-16776961')",
                                    "INSERT INTO Cerramientos_Materiales (nombre_cerramiento, nombre_material, posicion, espesor, color) VALUES ('Muro', 'Lá', 1, 10, '-16776961')",
                                    "UPDATE Datos_Localizacion SET temp_terreno = '-5', temp_minima = '-5', temp_interior = '20', temp_local_no_calefactado = '10'"}
            BD_temporal.Executar(p, orde)
        Next
        programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim avisos As New List(Of String)
        Menu(Of forms_comunes.Form_Calculo_Condensacion_Dos_Peches)("MenuItemObraPechesCalculoCondensacion",
            Sub(f)
                Buscar(Of ComboBox)(f, "cbx_Nome_Peche").Text = "Muro"
                Buscar(Of RadioButton)(f, "rbtn_Interior_local_Calefactado").Checked = True
                Dim grafico As Control = Buscar(Of Control)(f, "pnl_Grafico_Dos_Peches")
                Dim campo = Function(nome As String) CType(grafico.GetType().GetField(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(grafico), Double())
                Dim pres As Double() = campo("array_presions"), sat As Double() = campo("array_presions_sat")
                ' A click on the point where the vapour pressure reaches saturation.
                Dim i As Integer = Enumerable.Range(0, pres.Length).First(Function(j) pres(j) >= sat(j))
                Dim boton As Control = CType(grafico, Object).peche_a_dibuxar.materiais(i).boton
                Dim punto As New MouseEventArgs(MouseButtons.Left, 1, boton.Width + boton.Left, CInt(291 - Math.Round(pres(i) * 0.05975)), 0)
                Modais(Sub() grafico.GetType().GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grafico, {punto}),
                       Sub(x)
                           avisos.Add(CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text)
                           x.Close()
                       End Sub)
            End Sub)
        Assert.StartsWith("Hai risco de condensación (P > Psat)", avisos.Single())
    End Sub
End Class
