Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The execution project's chapters (Proyectoejecucion), opened from its menu on a new work: each saves what is typed, gives it back on
''' reopening and writes it into its document.
''' </summary>
Public Class ProyectoejecucionTests
    Implements IDisposable

    Private ReadOnly principal As New Programa

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
    End Sub

    Private Shared Function Texto(ByVal f As Form) As RichTextBox
        Return CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl
    End Function

    Private Function Documento(ByVal nome As String, Optional ByVal lingua As String = "esp") As String
        Return Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Expositiva y descriptiva", nome & "_" & lingua & "_gen.rtf"))
    End Function

    Private Shared Function Opcion(ByVal panel As Control, ByVal tag As String) As RadioButton
        Return panel.Controls.OfType(Of RadioButton)().First(Function(r) CStr(r.Tag) = tag)
    End Function

    ''' <summary>The chapter pattern (general template, the typed text at mem_texto_rtf_mem), on the CTE structure's chapter.</summary>
    <Fact>
    Public Sub Un_capitulo_garda_o_texto_volve_con_el_e_o_documento_o_ten()
        principal.Novo_proxecto("Obra estrutura CTE")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_xustificacion_estructura")
        Texto(f).Text = "Formigon armado HA-25"
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_xustificacion_estructura")
        Assert.Contains("Formigon armado HA-25", Texto(f).Text)
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        Assert.Contains("Formigon armado HA-25", Documento("Proy_Ejecucion_sistema_estructural_CTE"))
        ' Braces and backslashes typed among accents come back as typed, in the editor and the document.
        Texto(f).Text = "Ñandú & Cía {1} \par"
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_xustificacion_estructura")
        Assert.Equal("Ñandú & Cía {1} \par", Texto(f).Text.Trim())
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        Assert.Contains("\'d1and\'fa & C\'eda \{1\} \\par", Documento("Proy_Ejecucion_sistema_estructural_CTE"), StringComparison.OrdinalIgnoreCase)
    End Sub

    <Fact>
    Public Sub A_envolvente_e_a_compartimentacion_imprimen_cada_texto_baixo_o_seu_titulo()
        principal.Novo_proxecto("Obra envolvente")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_envolvinte_compartimentacion")
        Texto(f).Text = "Fachada de granito"
        CType(Programa.Control(f, "TextControl_012"), controles.TextControl_01).TextControl.Text = "Tabique de ladrillo"
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        Dim memoria As String = Documento("Proy_Ejecucion_envolvinte_compartimentacion")
        Assert.Matches("(?s)envolvente.*Fachada de granito.*compartimentaci.*Tabique de ladrillo", memoria)
        ' The title names the whole chapter, not just its first heading.
        Assert.Contains("\b Sistema envolvente y de compartimentaci\'F3n", memoria)
        ' The envelope's text left empty: neither its heading nor an empty line for it.
        Texto(f).Text = ""
        CType(Programa.Control(f, "Btn_visualizar"), Button).PerformClick()
        Assert.DoesNotMatch("\\par\s*\\par\s*Sistema de compartimentaci", Documento("Proy_Ejecucion_envolvinte_compartimentacion"))
    End Sub

    <Fact>
    Public Sub O_sistema_estrutural_garda_a_cimentacion_e_a_complementaria_e_o_documento_as_nomea()
        principal.Novo_proxecto("Obra estrutura")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Opcion(Programa.Control(f, "Panel_cimentacion"), "1").Checked = True
        CType(Programa.Control(f, "Panel_ciment_complementaria").Controls(0), CheckBox).Checked = True
        Opcion(Programa.Control(f, "Panel_ciment_complementaria_Tip"), "4").Checked = True
        Programa.Control(f, "Panel_empresa").Controls.OfType(Of TextBox)().Single().Text = "Geo & C<ia"
        CType(Programa.Control(f, "Btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        Assert.True(Opcion(Programa.Control(f, "Panel_cimentacion"), "1").Checked)
        Assert.True(CType(Programa.Control(f, "Panel_ciment_complementaria").Controls(0), CheckBox).Checked)
        Assert.True(Opcion(Programa.Control(f, "Panel_ciment_complementaria_Tip"), "4").Checked)
        ' The gravity loads' heading names them (it read the wind's)
        Assert.Equal("Acciones gravitatorias", Programa.Control(f, "lb_acciones_gravitatorias").Text)
        CType(Programa.Control(f, "Brn_visualizar"), Button).PerformClick()
        Dim memoria As String = Documento("Proy_Ejecucion_sistema_estructural")
        Assert.Contains("Zapatas aisladas", memoria)
        Assert.Contains("complementaria se ha realizado mediante pilotes", memoria)
        ' The geotechnical company as typed, "&" and "<" too.
        Assert.Contains("Empresa del estudio geot\'e9cnico: Geo & C<ia\par", memoria)
        ' No complementary structure ticked: none of its labels, with nothing after them.
        Assert.DoesNotMatch("complementaria\)?: \\par", memoria)
        ' The images beside the wind and seismic data (actions' page and steel's) open the map, and the place picked there gives them back (Lugo's wind zone: Y).
        Dim mapas As Integer = 0
        MapasTests.Lugo_no_mapa(Sub()
                                    Programa.Clic(Programa.Control(Programa.Control(f, "Control_ir_a"), "Lbl_axuda"))
                                    Programa.Clic(Programa.Control(Programa.Control(f, "Control_ir_a1"), "Lbl_axuda"))
                                End Sub, Sub(m) mapas += 1)
        Assert.Equal(2, mapas)
        Assert.Equal("Y", Programa.Control(f, "lb_zona_eolica").Text)
    End Sub

    <Fact>
    Public Sub O_prego_do_CTE_garda_o_texto_volve_con_el_e_o_documento_o_ten()
        principal.Novo_proxecto("Obra prego")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_PGCTE")
        ' With neither way chosen no document is written, and no viewer opens on a missing file.
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        Assert.Empty(principal.f.MdiChildren.OfType(Of VisualizadorRTF.visualizadorRTF)())
        CType(Programa.Control(f, "Radio_01_texto"), RadioButton).Checked = True
        Texto(f).Text = "Recepcion dos produtos en obra"
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_PGCTE")
        Assert.Contains("Recepcion dos produtos en obra", Texto(f).Text)
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        Assert.Contains("Recepcion dos produtos en obra", Documento("proy_ejec_PGCTE"))
        ' The assisted mode's document is the shipped text.
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()
        Assert.DoesNotContain("Recepcion dos produtos en obra", Documento("proy_ejec_PGCTE"))
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Equal("De que xeito desexa describir o Prego Xeral de Condicións Técnicas na Edificación?", Programa.Control(principal.f.m_frm_actual, "Label62").Text)
    End Sub

    <Fact>
    Public Sub A_calefaccion_NBE_CT_79_garda_o_volume_dun_local_e_o_texto()
        principal.Novo_proxecto("Obra calefaccion CT-79")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '20')", "Salon")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Dim salon As controles.control_locales_calefaccion = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        salon.ck.Checked = True
        salon.tb_volumen.Text = "50"
        ' With no emitter chosen yet, the emitters' summary lists the ticked room when it paints.
        Programa.Control(f, "Panel13").Refresh()
        Assert.Equal(1, CType(Programa.Control(f, "Lbox_modelo"), ListBox).Items.Count)
        Texto(f).Text = "Radiadores de aluminio"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        salon = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        Assert.True(salon.ck.Checked)
        Assert.Equal("50", salon.tb_volumen.Text)
        CType(Programa.Control(f, "WinButton2"), Button).PerformClick()
        Assert.Contains("Radiadores de aluminio", Documento("instal_calefaccion_CT79"))
        Assert.Contains("Instalaci\'F3n de calefacci\'F3n", Documento("instal_calefaccion_CT79"))
        ' Assisted, Grabar shows no message (the catalogue names each temperature's box), and the document has its title,
        ' the work's location, the typed temperature and the heated room's row, each after its label.
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(f.GetType().GetProperty("txt_interior_local_calefactado", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), TextBox).Text = "21"
        ' The work is not placed on the map: with no climatic zone the degree-days are not warned of.
        Dim graos As TextBox = CType(f.GetType().GetProperty("txt_exterior_temp_grados_dia", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), TextBox)
        graos.Text = "1500"
        Assert.Empty(CTE_HETests.Avisos(Sub() GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(graos, New Object() {EventArgs.Empty})))
        Assert.Empty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "WinButton1"), Button).PerformClick()))
        Dim xerado As String = Documento("instal_calefaccion_CT79")
        Assert.Contains("{\b Instalaci\'f3n de calefacci\'f3n}\par", xerado)
        Assert.Contains("Situaci\'f3n: Rúa Nova número 3, Lugo\par", xerado)
        Assert.Contains("Temperatura interior en locales calefactados (\'b0C): 21\par", xerado)
        Assert.Contains("{\b Local}\cell\pard\intbl {\b Superficie (m\'b2)}", xerado)
        Assert.Contains("Salon\cell\pard\intbl 20\cell\pard\intbl 50\cell", xerado)

        ' In Galician the room's losses, gains and emitters dialogs speak Galician (the start's splash may stand over them a while).
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Dim botons As controles.control_perdidas_local = CType(Programa.Control(f, "Panel_perdidas").Controls(0), controles.control_perdidas_local)
        Dim textos As New List(Of String)
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        For Each x As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal AndAlso o.Enabled AndAlso o.GetType().Name <> "frm_inicio_cat").ToArray()
                                            textos.Add(Programa.Control(x, If(TypeOf x Is Instalaciones.frm_calefaccion_emisores, "gbx_datos_radiador", "Label1")).Text)
                                            x.Close()
                                        Next
                                    End Sub
            reloxo.Start()
            For Each boton As Button In {botons.btn_perdida, botons.btn_ganancia, botons.btn_emisor}
                boton.PerformClick()
            Next
        End Using
        Assert.Equal({"Perdas do local", "Ganancias do local", "Datos do radiador"}, textos)
        ' The image beside the surfaces opens the programme of needs they come from, in Galician too.
        Programa.Clic(Programa.Control(Programa.Control(f, "Control_ir_a_02"), "Lbl_axuda"))
        Dim programa_necesidades As Form = principal.f.MdiChildren.OfType(Of Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades)().Single()
        Assert.Equal("Seguinte", Programa.Control(programa_necesidades, "LinkLabel_siguiente").Text)
        programa_necesidades.Close()
        ' The image beside the outdoor and ground temperatures opens the map, and the place picked there gives them back (Lugo's ground: 6).
        Dim terreo As String = Nothing
        MapasTests.Lugo_no_mapa(Sub() Programa.Clic(Programa.Control(Programa.Control(f, "Control_ir_a_01"), "Lbl_axuda")),
                                Sub(m) terreo = Programa.Control(m, "txt_valor_temp_terreno").Text)
        Assert.Equal("6", terreo)
        Assert.Equal(terreo, CType(f.GetType().GetProperty("txt_exterior_temp_terreno", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), TextBox).Text)
        ' A room no longer heated stays so when the window is closed without Grabar.
        CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion).ck.Checked = False
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Assert.False(CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion).ck.Checked)
    End Sub

    Private Shared Function Arbore(ByVal f As Form) As controles.TriStateTreeView
        Return Programa.Control(f, "Panel_treeView").Controls.OfType(Of controles.TriStateTreeView)().First()
    End Function

    ''' <summary>Clicks a tree node's box as the user does.</summary>
    Private Shared Sub Marcar(ByVal nodo As TreeNode)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, nodo.Bounds.Left - 8, nodo.Bounds.Top + 4, 0)
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(nodo.TreeView, New Object() {e})
    End Sub

    ''' <summary>
    ''' The specifications (the tree window the menu opens). Assisted mode: an element added from the tree's menu, its text
    ''' written in the editor that opens on the shipped example, comes back checked in the tree and its text is in the
    ''' document; then the typed-text mode.
    ''' </summary>
    <Fact>
    Public Sub O_prego_de_condicions_engade_un_elemento_co_seu_texto_e_o_documento_o_ten()
        principal.Novo_proxecto("Obra prego de condicions")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_PCCTE")
        ' With neither way chosen no document is written, and no viewer opens on a missing file.
        CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
        Assert.Empty(principal.f.MdiChildren.OfType(Of VisualizadorRTF.visualizadorRTF)())
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Arbore(f).SelectedNode = Arbore(f).Nodes(0)
        Dim texto_elemento As String = Nothing
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                            If Not x.Modal OrElse Not x.Enabled Then Continue For
                                            If TypeOf x Is Proyecto_ejecucion.Form_Libro_Edificio_Definir_Elemento_Arbol Then
                                                If Programa.Control(x, "TextBox1").Text = "" Then
                                                    ' Its text's editor is modal too: it opens from the window's own loop, where this timer still ticks.
                                                    Programa.Control(x, "TextBox1").Text = "Ensaios"
                                                    x.BeginInvoke(Sub() BD_temporal.Premer(x, "LinkLabel1"))
                                                Else
                                                    CType(Programa.Control(x, "btn_aceptar"), Button).PerformClick()
                                                End If
                                            ElseIf TypeOf x Is Visualizador_RTF_XT.Form_Visualizador_RTF_TXC Then
                                                ' The editor, on the element's copy of the shipped example: the text is typed and saved.
                                                Dim documento As Visualizador_RTF_XT.frmMDIChild = x.MdiChildren.OfType(Of Visualizador_RTF_XT.frmMDIChild)().FirstOrDefault(Function(c) c.DocumentFileName <> "")
                                                If documento Is Nothing Then Continue For
                                                texto_elemento = documento.DocumentFileName
                                                documento.Controls(0).Text = "Probetas de formigon"
                                                documento.FileSave()
                                                x.Close()
                                            Else
                                                ' The editor's message on the runner's arguments, which name no document.
                                                x.Close()
                                            End If
                                        Next
                                    End Sub
            reloxo.Start()
            Dim menu As ContextMenu = CType(f.GetType().GetProperty("oContextMenu", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ContextMenu)
            menu.MenuItems(0).PerformClick()
        End Using
        Try
            Assert.EndsWith("PCTE_0_8.rtf", texto_elemento)
            Marcar(Arbore(f).Nodes(0).Nodes(1))
            Marcar(Arbore(f).Nodes(0).Nodes(7))
            CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()

            f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_PCCTE")
            Assert.True(CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked)
            Assert.Equal("Ensaios", Arbore(f).Nodes(0).Nodes(7).Text)
            Assert.True(Arbore(f).Nodes(0).Nodes(1).Checked)
            Assert.True(Arbore(f).Nodes(0).Nodes(7).Checked)
            CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
            Assert.Matches("(?s)PLIEGO DE CONDICIONES.*Probetas de formigon", Documento("Proyecto_Ejecucion_pliego_CTE"))

            ' The other mode: the typed text.
            CType(Programa.Control(f, "Radio_01_texto"), RadioButton).Checked = True
            Texto(f).Text = "Recepcion dos materiais"
            CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()
            f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_PCCTE")
            Assert.Contains("Recepcion dos materiais", Texto(f).Text)
            CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
            Assert.Contains("Recepcion dos materiais", Documento("Proyecto_Ejecucion_pliego_CTE"))
            Assert.Contains("Pliego de Condiciones T", Documento("Proyecto_Ejecucion_pliego_CTE"))
            ' In Galician the window's title and its document's title are Galician.
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_PCCTE")
            Assert.Equal("Prego de Condicións Técnicas", Programa.Control(f, "Lbl_titulo").Text)
            CType(Programa.Control(f, "btn_visualizar"), Button).PerformClick()
            Assert.Contains("Prego de Condici", Documento("Proyecto_Ejecucion_pliego_CTE", "gal"))
        Finally
            ' The element's text goes to the user's texts in the working folder, shared by every work.
            If texto_elemento IsNot Nothing Then IO.File.Delete(texto_elemento)
        End Try
    End Sub

    ''' <summary>The specifications' path view: an item ticked there is what Grabar saves, not the tree's state left from before.</summary>
    <Fact>
    Public Sub O_prego_de_condicions_garda_o_marcado_na_vista_de_camino()
        principal.Novo_proxecto("Obra prego camino")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_PCCTE")
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "Radio_vista_caminho"), RadioButton).Checked = True
        Dim elemento As controles.Ctrl_Elem_lista_pliego_cte = Programa.Control(f, "Panel_polgarinho").Controls.OfType(Of controles.Ctrl_Elem_lista_pliego_cte)().First(Function(c) Not c.OcultaCheck)
        elemento.EstadoCkb = CheckState.Checked
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_PCCTE")
        Assert.True(Arbore(f).Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = elemento.Texto).Checked)
    End Sub

    <Fact>
    Public Sub O_sistema_estrutural_garda_os_porticos_o_formigon_e_o_forxado_escollidos_e_o_documento_os_nomea()
        principal.Novo_proxecto("Obra porticos")
        ' Two floors and a basement: the roof, two intermediate slabs and the ground slab.
        BD_temporal.Executar(principal.xeral, "UPDATE Proyectos SET num_sotanos = 1")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "radioEstructura_1"), RadioButton).Checked = True
        CType(Programa.Control(f, "tipo_calculo_hor2"), RadioButton).Checked = True
        CType(Programa.Control(f, "cb_resis_car_Formigon"), ComboBox).SelectedIndex = 2
        CType(Programa.Control(f, "cb_tipo_cemento"), ComboBox).SelectedIndex = 1
        CType(Programa.Control(f, "cb_consistencia"), ComboBox).SelectedIndex = 2
        CType(Programa.Control(f, "combo_forjado1"), ComboBox).SelectedIndex = 4
        CType(Programa.Control(f, "comboForj3_dato12"), ComboBox).SelectedIndex = 0
        Programa.Control(f, "tbForj3_dato11").Text = "7"
        CType(Programa.Control(f, "combo_forjado2"), ComboBox).SelectedIndex = 1
        ' A steel frame as the complementary structure, calculated with TRICALC, S 275 JR.
        CType(Programa.Control(f, "ck_estructura_secundaria"), CheckBox).Checked = True
        ' The complementary structure's options are captioned in the work's language.
        Assert.Equal("Pórticos de hormigón armado", Opcion(Programa.Control(f, "Panel_estruct_resist_comp_tip"), "1").Text)
        Assert.Equal("Pórticos metálicos", Opcion(Programa.Control(f, "Panel_estruct_resist_comp_tip"), "4").Text)
        Opcion(Programa.Control(f, "Panel_estruct_resist_comp_tip"), "4").Checked = True
        CType(Programa.Control(f, "tipo_calculo_ace3"), RadioButton).Checked = True
        CType(Programa.Control(f, "cb_tipo_aceiro"), ComboBox).SelectedIndex = 1
        ' Items of the dynamic panels (CAT's Est_Exc_Sot_, Est_Niv_Fre_ and Est_Tip_Cal_idioma).
        Programa.Control(f, "Panel_excavacion_sotano").Controls.OfType(Of CheckBox)().First(Function(c) CStr(c.Tag) = "2").Checked = True
        Opcion(Programa.Control(f, "Panel_nivel_freatico"), "3").Checked = True
        Opcion(Programa.Control(f, "Panel_Tipo_Calculo"), "3").Checked = True
        ' The roof's dead load, typed in the loads grid.
        CType(Programa.Control(f, "dibujo_estructura"), controles.control_panel_estructuras).array_controles(0).carga2.Text = "2,5"
        CType(Programa.Control(f, "Btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        Assert.True(CType(Programa.Control(f, "radioEstructura_1"), RadioButton).Checked)
        Assert.Equal("35", Programa.Control(f, "cb_resis_car_Formigon").Text)
        Assert.Equal("CEM II", Programa.Control(f, "cb_tipo_cemento").Text)
        Assert.Equal("Blanda", Programa.Control(f, "cb_consistencia").Text)
        Assert.Equal("bidirec. de HA (F. reticulares)", Programa.Control(f, "combo_forjado1").Text)
        CType(Programa.Control(f, "Brn_visualizar"), Button).PerformClick()
        Dim memoria As String = Documento("Proy_Ejecucion_sistema_estructural")
        Assert.Contains("p\'f3rticos de hormig\'f3n armado", memoria)
        Assert.Contains("{\b SISTEMA ESTRUCTURAL}", memoria)
        Assert.Contains("Resistencia caracter\'edstica a 28 d\'edas: 35 N/mm\'b2\par", memoria)
        Assert.Contains("CEM II\par", memoria)
        Assert.Contains("Blanda\par", memoria)
        Assert.Contains("6 - 9 cm\par", memoria)
        Assert.Contains("Forjado reticular bidireccional de hormig\'f3n armado", memoria)
        ' A row per intermediate level (the ground floor's slab, then the first floor's), its slab and its depth apart.
        Dim fila As String = "\pard\intbl - Forjado {0}\cell\pard\intbl {1}\cell\row }}"
        Assert.Contains(String.Format(fila, CType(Programa.Control(f, "combo_forjado2"), ComboBox).Text, " con un canto total de 0cm. (desglose 0+0 cm.)"), memoria)
        Assert.Contains(String.Format(fila, "bidirec. de HA (F. reticulares)", "Espesor de la losa superior: 7cm. "), memoria)
        ' The loads annex: a row per level, the basement's too.
        Assert.Contains("\pard\intbl Forjado de cubierta\cell", memoria)
        ' The roof's dead load comes back from the first Grabar and is printed in its column, after the self-weight.
        Assert.Matches("Forjado de cubierta\\cell\\pard\\intbl [^\r\n]*?\\cell\\pard\\intbl 0\\cell\\pard\\intbl 2,5\\cell", memoria)
        Assert.Contains("\pard\intbl Forjado de planta baja\cell", memoria)
        Assert.Contains("\pard\intbl Forjado de s\'f3tano 1\cell", memoria)
        ' The calculation type's texts (Est_Tip_Cal_Hor_Textos, the CYPE radio) under their labels.
        Assert.Contains("M\'e9todo de c\'e1lculo: La estructura se ha calculado con el programa CYPE, que obtiene las solicitaciones por el m\'e9todo matricial", memoria)
        Assert.Contains("Estados l\'edmite de servicio: Se comprueban los estados l\'edmite de fisuraci\'f3n", memoria)
        ' The structure's and the materials' texts, the seismic action's, and the complementary steel frame's (CAT's
        ' Est_Estructura_For_Textos, Est_Caract_Materiales, Est_Caract_Acero, Est_Ace_Sis_Idioma, Est_Est_Res_Com_idioma).
        Assert.True(Opcion(Programa.Control(f, "Panel_estruct_resist_comp_tip"), "4").Checked)
        Assert.Contains("Descripci\'f3n de la estructura: Estructura de hormig\'f3n armado", memoria)
        Assert.Contains("Materiales de la estructura: Hormig\'f3n armado", memoria)
        Assert.Contains("Materiales de la estructura complementaria: Acero laminado", memoria)
        Assert.Contains("Caracter\'edsticas: Aceros laminados en caliente", memoria)
        Assert.Contains("Tipo de acero: ACERO S 275 JR\par", memoria)
        ' Neither masonry nor timber in this work: neither's section.
        Assert.DoesNotMatch("\{\\b (F\\'e1brica|Madera)\}", memoria)
        Assert.Contains("Acci\'f3n s\'edsmica: De acuerdo con la norma NCSE-02", memoria)
        ' Lugo's acceleration is below 0,06, which the window doesn't write: no label for it.
        Assert.DoesNotContain("Aceleraci\'f3n s\'edsmica de c\'e1lculo:", memoria)
        ' No complementary foundation: no label for it.
        Assert.DoesNotContain("Cimentaci\'f3n complementaria:", memoria)
        Assert.Contains("Estructura resistente complementaria: Adem\'e1s de la estructura principal", memoria)
        Assert.Contains("Estados l\'edmite \'faltimos (complementaria): Se comprueban la resistencia de las secciones, el pandeo", memoria)
        ' The complementary structure's calculation text after its label, alone and on its line.
        Assert.Contains("C\'e1lculo de la estructura complementaria: La estructura se ha calculado con el programa TRICALC", memoria)
        Assert.Matches("de barras\.\\par\s*Hip\\'f3tesis de c\\'e1lculo \(complementaria\)", memoria)
        Assert.Contains("{\b Excavaci\'f3n del s\'f3tano}\cell\row }{\trowd\cellx8504\pard\intbl Excavaci\'f3n por bataches junto a las medianeras\cell\row }", memoria)
        Assert.Contains("Nivel fre\'e1tico: El nivel fre\'e1tico queda por encima de la cota de cimentaci\'f3n", memoria)
        Assert.Contains("Tipo de c\'e1lculo utilizado en cimentaci\'f3n: C\'e1lculo con el programa TRICALC\par", memoria)
        Assert.Contains("Tipo de c\'e1lculo: C\'e1lculo con el programa TRICALC\par", memoria)
        ' The typed text's mark belongs to the text mode's template; no mark is left.
        Assert.DoesNotContain("mem_texto_rtf_mem", memoria)
        Assert.DoesNotMatch("[@#][\w/.*()\[\]',-]+!", memoria)
        ' In Galician the loads grid names the levels and the ground slab's list its slabs in Galician.
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        Assert.Equal({"Cuberta", "Planta 1", "Baixa", "Soto -1"}, Programa.Control(f, "dibujo_estructura").Controls.OfType(Of controles.control_panel_color)().Select(Function(p) p.Controls.OfType(Of Label)().First().Text))
        Assert.Equal({"Soleira", "Forxado autoportante"}, CType(Programa.Control(f, "combo_forjado3"), ComboBox).Items.Cast(Of String)())
        ' And the Galician document's loads annex heads its partitions' column in Galician.
        CType(Programa.Control(f, "Brn_visualizar"), Button).PerformClick()
        Assert.Contains("{\b Tabicar\'eda (kN/m\'b2)}", Documento("Proy_Ejecucion_sistema_estructural", "gal"))
    End Sub

    <Fact>
    Public Sub O_sistema_estrutural_avisa_se_a_base_de_datos_non_garda_a_estrutura()
        principal.Novo_proxecto("Obra estrutura erro")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        ' The structure's table gone with the window open: its write fails, and the writes after it do not hide that.
        BD_temporal.Executar(principal.P(), "DROP TABLE Est_Est_Res_Val")
        Assert.NotEmpty(CTE_HETests.Avisos(Sub() CType(Programa.Control(f, "Btn_grabar_datos"), Button).PerformClick()))
    End Sub

    ''' <summary>Masonry walls with a glued laminated timber complementary structure: the masonry types, the brickwork's
    ''' design strength and the timber class's values come from CAT (Est_Fab_Tipo, Est_Fabrica_Datos, Est_Madera_Datos).</summary>
    <Fact>
    Public Sub O_sistema_estrutural_de_fabrica_e_madeira_imprime_a_fabrica_e_a_clase_da_madeira_escollidas()
        principal.Novo_proxecto("Obra fabrica")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        CType(Programa.Control(f, "radioEstructura_3"), RadioButton).Checked = True
        ' Brick of 150 kg/cm², mortar M-80, lean-fat ("sograsa"), joints under 1 cm.
        For Each combo_indice In {"cb_TipoFabrica:0", "cb_resist_matfab:1", "cb_tipo_morterofab:2", "cb_plast_morterofab:1", "cb_espesor_juntas:0"}
            CType(Programa.Control(f, combo_indice.Split(":"c)(0)), ComboBox).SelectedIndex = CInt(combo_indice.Split(":"c)(1))
        Next
        CType(Programa.Control(f, "ck_estructura_secundaria"), CheckBox).Checked = True
        Opcion(Programa.Control(f, "Panel_estruct_resist_comp_tip"), "6").Checked = True
        CType(Programa.Control(f, "radio_MaderaLam"), RadioButton).Checked = True
        CType(Programa.Control(f, "cb_laminada"), ComboBox).SelectedIndex = 1
        Programa.Control(f, "tbEspecieArborea_lam").Text = "Pino & abeto <1>"
        ' The foundation's concrete, soft, with no concrete in the structure.
        CType(Programa.Control(f, "cb_consistencia_cim"), ComboBox).SelectedIndex = 2
        CType(Programa.Control(f, "Btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        Assert.Equal("Fábrica de ladrillo cerámico", Programa.Control(f, "cb_TipoFabrica").Text)
        Assert.Equal("GL28h", Programa.Control(f, "cb_laminada").Text)
        CType(Programa.Control(f, "Brn_visualizar"), Button).PerformClick()
        Dim memoria As String = Documento("Proy_Ejecucion_sistema_estructural")
        Assert.Contains("Tipo de f\'e1brica:  F\'e1brica de ladrillo cer\'e1mico\par", memoria)
        Assert.Contains("Espesor de las juntas: menos de 1 cm\par", memoria)
        ' The design strength once, after its label, with its unit.
        Assert.Contains("Resistencia de c\'e1lculo: 16,2 kg/cm²\par", memoria)
        ' The typed species, "&" and "<" as typed.
        Assert.Contains("Especie arb\'f3rea: Pino & abeto <1>\par", memoria)
        Assert.Contains("Clase resistente: GL28h\par", memoria)
        Assert.Contains("Tipo de madera: Madera laminada\par", memoria)
        ' The foundation concrete's slump, from its own consistency.
        Assert.Contains("Asiento en cono de Abrams: 6 - 9 cm\par", memoria)
        ' No concrete structure: neither its concrete's nor its rebars' section.
        Assert.DoesNotContain("{\b Hormig\'f3n de la estructura}", memoria)
        Assert.Contains("Flexi\'f3n: 28 N/mm\'b2\par", memoria)
        Assert.Contains("M\'f3dulo de elasticidad perpendicular medio: 0,42 kN/mm\'b2\par", memoria)
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.StartsWith("AVISO:  Actualmente a única norma", Programa.Control(principal.f.m_frm_actual, "lb_aviso_fab").Text)
        ' The Galician document prints the brickwork's design strength the same way.
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        CType(Programa.Control(f, "Brn_visualizar"), Button).PerformClick()
        Assert.Contains("Resistencia de c\'e1lculo: 16,2 kg/cm²\par", Documento("Proy_Ejecucion_sistema_estructural", "gal"))
        ' Another masonry (Outros): the document names the type typed for it.
        CType(Programa.Control(f, "cb_TipoFabrica"), ComboBox).SelectedIndex = 5
        Programa.Control(f, "tb_otros_fabrica").Text = "Perpiaño & <cal>"
        CType(Programa.Control(f, "Brn_visualizar"), Button).PerformClick()
        Assert.Contains("Tipo de f\'e1brica:  Perpia\'f1o & <cal>\par", Documento("Proy_Ejecucion_sistema_estructural", "gal"))
        ' Its strengths and joints left empty, their labels are not printed.
        Assert.DoesNotMatch("Resistencia do|Espesor das", Documento("Proy_Ejecucion_sistema_estructural", "gal"))
        ' Its name box left empty and its values typed, saved and the window reopened (the empty name is saved as a space):
        ' the list's Outros under the masonry heading, the values after it
        Programa.Control(f, "tb_otros_fabrica").Text = ""
        Programa.Control(f, "tb_resist_matfab").Text = "40"
        Programa.Control(f, "tb_resist_morfab").Text = "5"
        Programa.Control(f, "tb_espesor_juntas").Text = "1"
        CType(Programa.Control(f, "Btn_grabar_datos"), Button).PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        CType(Programa.Control(f, "Brn_visualizar"), Button).PerformClick()
        Assert.Matches("(?s)\{\\b F\\'e1brica}\\par\s*Tipo de f\\'e1brica:  Outros\\par.*Resistencia do material base: 40 kg/cm²\\par", Documento("Proy_Ejecucion_sistema_estructural", "gal"))
        ' The foundation and its concrete changed after Grabar and the window closed without it: both are kept.
        Opcion(Programa.Control(f, "Panel_cimentacion"), "2").Checked = True
        CType(Programa.Control(f, "cb_consistencia_cim"), ComboBox).SelectedIndex = 3
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado")
        Assert.True(Opcion(Programa.Control(f, "Panel_cimentacion"), "2").Checked)
        Assert.Equal("Fluída", Programa.Control(f, "cb_consistencia_cim").Text)
    End Sub

    <Fact>
    Public Sub A_calefaccion_NBE_CT_79_conserva_o_emisor_do_local_se_o_dialogo_de_emisores_non_trae_ningun()
        principal.Novo_proxecto("Obra emisores CT-79")
        ' With no rooms yet, the hint to define them follows a language switch with the window open.
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Equal("Defina os locais no Programa de necesidades", Programa.Control(f, "panel_locales").Controls(0).Text)
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '20')", "Salon")
        ' A radiator of the user's own, as the emitters dialog's add link saves it.
        Dim radiadores As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(BD_temporal.Cartafol_de_traballo(), "bd", "bd_radiadores.mdb"))
        BD_temporal.Executar(radiadores, "DELETE FROM radiadores_usuario")
        BD_temporal.Executar(radiadores, "INSERT INTO radiadores_usuario (nombre, w_h) VALUES (?, ?)", "Panel 600", "1000")
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Dim local As controles.control_locales_calefaccion = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        local.ck.Checked = True
        local.tb_volumen.Text = "50"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Dim salon As controles.control_perdidas_local = CType(Programa.Control(f, "Panel_perdidas").Controls(0), controles.control_perdidas_local)
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub() Application.OpenForms.OfType(Of Instalaciones.frm_calefaccion_emisores)().Where(Function(o) o.Enabled).ToList().ForEach(Sub(x) x.DialogResult = DialogResult.OK)
            reloxo.Start()
            salon.btn_emisor.PerformClick()
            Assert.Equal("Panel 600", salon.txt_emisores.Text)
            ' Accepted with no radiator left to choose, the room keeps its emitter.
            BD_temporal.Executar(radiadores, "DELETE FROM radiadores_usuario")
            salon.btn_emisor.PerformClick()
        End Using
        Assert.Equal("Panel 600", salon.txt_emisores.Text)
    End Sub

    ''' <summary>A room whose demand is an exact multiple of its radiator's output gets that many elements, none more.</summary>
    <Fact>
    Public Sub A_calefaccion_NBE_CT_79_conta_os_elementos_do_emisor_sen_un_de_mais()
        principal.Novo_proxecto("Obra elementos CT-79")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '20')", "Salon")
        Dim radiadores As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(BD_temporal.Cartafol_de_traballo(), "bd", "bd_radiadores.mdb"))
        BD_temporal.Executar(radiadores, "DELETE FROM radiadores_usuario")
        BD_temporal.Executar(radiadores, "INSERT INTO radiadores_usuario (nombre, w_h) VALUES (?, ?)", "Panel 500", "500")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Dim local As controles.control_locales_calefaccion = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        local.ck.Checked = True
        local.tb_volumen.Text = "50"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        ' The room's demand, 2000 W, as its losses would give it.
        BD_temporal.Executar(principal.P(), "UPDATE Ins_Cal_Loc_Tab SET Demanda = 2000")
        f = principal.Volver_abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Dim salon As controles.control_perdidas_local = CType(Programa.Control(f, "Panel_perdidas").Controls(0), controles.control_perdidas_local)
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub() Application.OpenForms.OfType(Of Instalaciones.frm_calefaccion_emisores)().Where(Function(o) o.Enabled).ToList().ForEach(Sub(x) x.DialogResult = DialogResult.OK)
            reloxo.Start()
            salon.btn_emisor.PerformClick()
        End Using
        Assert.Equal("4", salon.txt_num_elementos.Text)
    End Sub

    <Fact>
    Public Sub A_calefaccion_NBE_CT_79_carga_o_local_calefactado_sen_marca_de_emisor()
        principal.Novo_proxecto("Obra marca CT-79")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '20')", "Salon")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Dim local As controles.control_locales_calefaccion = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        local.ck.Checked = True
        local.tb_volumen.Text = "50"
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        f.Close()
        ' The heated room's row with no emitter brand (a null): the room loads whole, with no message.
        BD_temporal.Executar(principal.P(), "UPDATE Ins_Cal_Loc_Tab SET nombre_marca_emisor = NULL")
        Assert.Empty(CTE_HETests.Avisos(Sub() f = principal.Abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")))
        local = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        Assert.True(local.ck.Checked)
        Assert.Equal("50", local.tb_volumen.Text)
    End Sub

    ''' <summary>A comma typed first in a heated room's volume box (as ",5" starts) is no number yet: the room keeps its volume, in the
    ''' heating window and in its calculation window, which no menu opens (before: the box's handler threw an invalid cast).</summary>
    <Fact>
    Public Sub A_calefaccion_NBE_CT_79_conserva_o_volume_ao_teclear_unha_coma()
        principal.Novo_proxecto("Obra coma CT-79")
        BD_temporal.Executar(principal.P(), "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel, nombre_local, superficie_local) VALUES (0, ?, '20')", "Salon")
        Dim f As Proyecto_ejecucion.Form_instal_calefaccion_CT79 = principal.Abrir("lb_proyecto_ejecucion", "Lkl_instal_calefaccion_CT79")
        Dim local As controles.control_locales_calefaccion = CType(Programa.Control(f, "panel_locales").Controls(0), controles.control_locales_calefaccion)
        local.ck.Checked = True
        local.tb_volumen.Text = "50"
        local.tb_volumen.Text = ","
        CType(Programa.Control(f, "WinButton1"), Button).PerformClick()
        Assert.Equal(50.0, CDbl(BD_temporal.Ler(principal.P(), "SELECT Volumen FROM Ins_Cal_Loc_Tab").Rows(0)(0)))
        Using calculo As New Proyecto_ejecucion.Form_calculo_calefaccion_CT79(f.id_proyecto, f.oConn_P, f.oConn_G, f.oConn_Cat)
            calculo.Show()
            CType(Programa.Control(calculo, "panel_locales").Controls(0), controles.control_locales_calefaccion).tb_volumen.Text = ","
        End Using
    End Sub

    ''' <summary>The execution project's budget (its link answers Click): the rates typed are the work's, whichever language.</summary>
    <Fact>
    Public Sub O_orzamento_garda_as_porcentaxes_tecleadas_ao_cambiar_de_lingua()
        principal.Novo_proxecto("Obra orzamento")
        Programa.Clic(Programa.Control(principal.f, "lb_proyecto_ejecucion"))
        Programa.Clic(Programa.Control(principal.f.m_frmmenu_actual, "Lkl_presupuesto"))
        Dim f As Form = principal.f.m_frm_actual
        Programa.Control(f, "tb1").Text = "1000"
        Programa.Control(f, "tb_iva").Text = "21"
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()
        ' The window open while the language changes keeps the typed VAT (the captions files held 16).
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Assert.Equal("21", Programa.Control(f, "tb_iva").Text)
        CType(Programa.Control(f, "Button4"), Button).PerformClick()
        ' The rates' amounts with three decimals, as the window shows them (PEM 1000, 13 % and 6 % on it, VAT on their sum).
        Assert.Contains("I.V.E.: 21 % = 249,900 \'80\par", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Presupuesto", "Proy_Bas_orzamento_gal_gen.rtf")))
    End Sub

    ''' <summary>The specifications' tree in Galician: its menu and the element dialog's warning on an empty name speak Galician.</summary>
    <Fact>
    Public Sub O_prego_de_condicions_en_galego_fala_galego_no_menu_da_arbore_e_no_aviso_do_elemento_sen_nome()
        principal.Novo_proxecto("Obra prego galego")
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_PCCTE")
        CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked = True
        Arbore(f).SelectedNode = Arbore(f).Nodes(0)
        Dim menu As ContextMenu = CType(f.GetType().GetProperty("oContextMenu", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ContextMenu)
        Assert.Equal({"Engadir elemento construtivo", "Eliminar elemento construtivo", "Modificar elemento construtivo", "-", "Subir elemento na lista", "Baixar elemento na lista"}, menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text))
        Dim textos As New List(Of String)
        Dim premido As Boolean = False
        Dim dialogo As String = Nothing
        ' Each message read once: one still closing is met again on the next tick.
        Dim lidas As New List(Of Form)
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        For Each x As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal AndAlso o.Enabled).ToArray()
                                            If TypeOf x Is Idiomas.Form_mensaxe Then
                                                If Not lidas.Contains(x) Then textos.Add(CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text)
                                                lidas.Add(x)
                                                x.Close()
                                            ElseIf TypeOf x Is Proyecto_ejecucion.Form_Libro_Edificio_Definir_Elemento_Arbol Then
                                                If premido Then
                                                    If textos.Count > 0 Then x.Close()
                                                Else
                                                    premido = True
                                                    dialogo = Programa.Control(x, "Groupb1").Text
                                                    x.BeginInvoke(Sub() CType(Programa.Control(x, "btn_aceptar"), Button).PerformClick())
                                                End If
                                            End If
                                        Next
                                    End Sub
            reloxo.Start()
            menu.MenuItems(0).PerformClick()
        End Using
        Assert.Equal({"Defina un nome para o elemento."}, textos)
        ' The element dialog's own captions are Galician too.
        Assert.Equal("Datos do elemento", dialogo)
    End Sub
End Class
