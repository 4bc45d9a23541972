Imports System.Reflection
Imports Xunit

''' <summary>
''' The map (Mapas) as the new-work window opens it from the main window, on the shipped map images and CAT.
''' </summary>
Public Class MapasTests

    ''' <summary>Runs the action, picking Lugo (pixel 151, 93) on each map it opens, read by ler before Aceptar.</summary>
    Friend Shared Sub Lugo_no_mapa(ByVal accion As Action, Optional ByVal ler As Action(Of Mapas.form_mapa) = Nothing)
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        For Each m As Mapas.form_mapa In Application.OpenForms.OfType(Of Mapas.form_mapa)().Where(Function(x) x.Visible).ToArray()
                                            GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m.pbx_dibujo_mapa, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 151, 93, 0)})
                                            If ler IsNot Nothing Then ler(m)
                                            CType(Programa.Control(m, "btn_Aceptar"), Button).PerformClick()
                                        Next
                                    End Sub
            reloxo.Start()
            accion()
        End Using
    End Sub

    ''' <summary>A new work made in the new-work window, whose place the user picks by clicking the map at pixel (x, y).</summary>
    Friend Shared Sub Obra_no_mapa(ByVal principal As Programa, ByVal nome As String, ByVal x As Integer, ByVal y As Integer)
        Premer(principal.f.ofrm_menu_inicio, "Linklb_nuevo")
        Dim tipo As Form = CType(GetType(WindowsApplication3.frmPrincipal).GetField("ofrmtipo_obra", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(principal.f), Form)
        Programa.Control(tipo, "txt_nome_proxecto").Text = nome
        Programa.Control(tipo, "TextBox2").Text = "Vivenda unifamiliar"
        Programa.Control(tipo, "TextBox3").Text = "Rúa Nova"
        Programa.Control(tipo, "TextBox4").Text = "3"
        Programa.Control(tipo, "tb_num_plantas").Text = "2"
        Programa.Control(tipo, "tb_num_sotanos").Text = "0"
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each m As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If TypeOf m Is Mapas.form_mapa AndAlso m.Visible Then
                                            GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance) _
                                                .Invoke(CType(m, Mapas.form_mapa).pbx_dibujo_mapa, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
                                            CType(Programa.Control(m, "btn_Aceptar"), Button).PerformClick()
                                        ElseIf TypeOf m Is Idiomas.Form_mensaxe Then
                                            m.Close()
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        Programa.Clic(Programa.Control(tipo, "btn_Situacion"))
        principal.ruta = Programa.Control(tipo, "txt_ruta").Text
        Programa.Clic(Programa.Control(tipo, "WinButton1"))
        reloxo.Stop()
    End Sub

    <Fact>
    Public Sub A_obra_nova_toma_provincia_municipio_e_zonas_do_punto_do_mapa()
        Using principal As New Programa
            Obra_no_mapa(principal, "Obra en Lugo", 151, 93)
            Dim d As DataTable = BD_temporal.Ler(principal.P(), "SELECT provincia, municipio FROM Datos_Proyecto")
            Assert.Equal("Lugo", d.Rows(0)("provincia"))
            Assert.Equal("Lugo", d.Rows(0)("municipio"))
            Dim l As DataRow = BD_temporal.Ler(principal.P(), "SELECT * FROM Datos_Localizacion").Rows(0)
            Assert.Equal(2.0, CDbl(l("raios_por_km2")))
            Assert.Equal(2, CInt(l("valor_zona_climatica_CTE")))
            Assert.Equal("D", l("zona_temp_grados_dia"))

            ' In Galician the map speaks Galician, its hint too.
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            Obra_no_mapa(principal, "Obra na Estrada", 114, 111)
            Dim tipo As Object = GetType(WindowsApplication3.frmPrincipal).GetField("ofrmtipo_obra", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(principal.f)
            Assert.Equal("Prema co rato sobre a localización da obra no mapa", Programa.Control(CType(tipo, WindowsApplication3.FormTipoObra).form_mapa, "lbl_info").Text)
            d = BD_temporal.Ler(principal.P(), "SELECT provincia, municipio FROM Datos_Proyecto")
            Assert.Equal("Pontevedra", d.Rows(0)("provincia"))
            Assert.Equal("Pontevedra", d.Rows(0)("municipio"))
            l = BD_temporal.Ler(principal.P(), "SELECT * FROM Datos_Localizacion").Rows(0)
            Assert.Equal(1.5, CDbl(l("raios_por_km2")))
            Assert.Equal(1, CInt(l("valor_zona_climatica_CTE")))
            Assert.Equal("C", l("zona_temp_grados_dia"))
        End Using
    End Sub

    ''' <summary>The NBE-CT-79 sheet's image beside the site's data opens the map, and the zones picked there show.</summary>
    <Fact>
    Public Sub A_imaxe_da_ficha_CT79_abre_o_mapa()
        Using principal As New Programa
            principal.Novo_proxecto("Obra da ficha")
            Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel17")
            Lugo_no_mapa(Sub() Programa.Clic(Programa.Control(Programa.Control(f, "Control_ir_a1"), "Lbl_axuda")))
            Assert.Equal("D", Programa.Control(f, "lbl_dato_zona1").Text)
        End Using
    End Sub

    ''' <summary>
    ''' The map as the work's windows open it on the work: typing the UTM coordinates of a site takes its data, and the
    ''' marker turns green as for a click on the site (red is for a point without data).
    ''' </summary>
    <Fact>
    Public Sub As_coordenadas_UTM_escritas_marcan_o_punto_coma_un_clic()
        Using principal As New Programa
            Obra_no_mapa(principal, "Obra en Lugo", 151, 93)
            Dim cat As Object = GetType(WindowsApplication3.frmPrincipal).Assembly.GetType("WindowsApplication3.var_global").GetField("oConexion_CAT").GetValue(Nothing)
            Using m As New Mapas.form_mapa(CType(cat, OleDb.OleDbConnection), principal.P(), principal.xeral, True)
                m.add_dir_idiomas(principal.f.dir_idiomas)
                m.cargar_idioma(principal.f.idioma())
                m.Show()
                Programa.Control(m, "txt_X_UTM").Text = "50537,41"
                Programa.Control(m, "txt_Y_UTM").Text = "4727925"
                GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Programa.Control(m, "txt_Y_UTM"), New Object() {EventArgs.Empty})
                Assert.Equal("Pontevedra", Programa.Control(m, "txt_provincia").Text)
                Assert.Equal(Color.Green, Programa.Control(m, "pnl_punto").BackColor)
                ' Coordinates on the row just below the map's last one are outside it: the user is told, and the point stays.
                Programa.Control(m, "txt_huso_UTM").Text = "29"
                Programa.Control(m, "txt_X_UTM").Text = "641378"
                Programa.Control(m, "txt_Y_UTM").Text = "3862683"
                Dim avisos As List(Of String) = CTE_HETests.Avisos(Sub() GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Programa.Control(m, "txt_Y_UTM"), New Object() {EventArgs.Empty}))
                Assert.Equal(1, avisos.Count)
                Assert.Equal("4727925,00", Programa.Control(m, "txt_Y_UTM").Text)
                ' So is a zone the map has not (28 to 31): one message, and the site stays.
                Programa.Control(m, "txt_huso_UTM").Text = "27"
                avisos = CTE_HETests.Avisos(Sub() GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Programa.Control(m, "txt_huso_UTM"), New Object() {EventArgs.Empty}))
                Assert.Equal(1, avisos.Count)
                Assert.Equal("Pontevedra", Programa.Control(m, "txt_provincia").Text)
                ' A click off Galicia has no data (a red marker); a click in Ourense next has its data, the minimum temperature, the
                ' ground's and the lightning too; so has the typed site after another click off Galicia.
                Dim clic = Sub(x As Integer, y As Integer) GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m.pbx_dibujo_mapa, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
                Dim valores = Function() {"txt_minimas_media", "txt_valor_temp_terreno", "Txt_valor_zona_raios"}.Select(Function(c) Programa.Control(m, c).Text)
                Dim huso As String = Programa.Control(m, "txt_huso_UTM").Text
                clic(300, 300)
                Assert.Equal(Color.Red, Programa.Control(m, "pnl_punto").BackColor)
                clic(155, 140)
                Assert.Equal(Color.Green, Programa.Control(m, "pnl_punto").BackColor)
                Assert.DoesNotContain("", valores())
                clic(300, 300)
                Programa.Control(m, "txt_huso_UTM").Text = huso
                Programa.Control(m, "txt_X_UTM").Text = "50537,41"
                Programa.Control(m, "txt_Y_UTM").Text = "4727925"
                GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Programa.Control(m, "txt_Y_UTM"), New Object() {EventArgs.Empty})
                Assert.Equal(Color.Green, Programa.Control(m, "pnl_punto").BackColor)
                Assert.DoesNotContain("", valores())
                ' A clicked site in Vigo stays when its X box is left unchanged; from that box, a zone the map has not is told once, and
                ' the boxes show the site as the click wrote them (before: the list's first municipality; three messages, unrounded)
                Dim perder = Sub(c As String) GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Programa.Control(m, c), New Object() {EventArgs.Empty})
                clic(114, 111)
                Dim x_clic As String = Programa.Control(m, "txt_X_UTM").Text
                CType(Programa.Control(m, "cbx_municipio"), ComboBox).SelectedItem = "Vigo"
                perder("txt_X_UTM")
                Assert.Equal("Vigo", Programa.Control(m, "cbx_municipio").Text)
                Programa.Control(m, "txt_X_UTM").Focus()
                Programa.Control(m, "txt_huso_UTM").Text = "27"
                Assert.Equal(1, CTE_HETests.Avisos(Sub() perder("txt_huso_UTM")).Count)
                Assert.Equal(x_clic, Programa.Control(m, "txt_X_UTM").Text)
                ' A click on another map than the provinces' marks nothing, and the user is told which map takes it.
                CType(Programa.Control(m, "cbx_tipo_mapa"), ComboBox).SelectedIndex = 1
                Assert.Equal({"Para marcar la localización de la obra elija el mapa de provincias."}, CTE_HETests.Avisos(Sub() clic(155, 140)))
            End Using
        End Using
    End Sub
End Class
