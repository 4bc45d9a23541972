''' <summary>
''' The shared controls of controles that the jobs rest on: the tree of sections of the
''' execution project's specifications (ticking, adding and moving sections), the condensation
''' and solar contribution cards, the about window and the compass.
''' </summary>
Public Class ControlesTests

    ''' <summary>The tree as Proyectoejecucion's Form_proy_ejecucion_pliego_cte builds it: a root without box and its sections.</summary>
    Private Function Nova_arbore(ByRef seccions() As TreeNode) As controles.TriStateTreeView
        ' Builds the tree with a root and three sections: Seccion 0 and Seccion 1 hang from the
        ' root, and Seccion 2 hangs from Seccion 0. ArrayNodos is filled in parallel, so the
        ' control's array and the tree describe the same nodes.
        Dim arbore As New controles.TriStateTreeView(New ImageList)
        arbore.ImageList = New ImageList
        ' The root is added with CheckBoxState.None, so it shows no box and keeps that state
        ' however its children are ticked.
        Dim raiz As TreeNode = arbore.AddTreeNode(arbore.Nodes, "PLIEGO", 0, controles.CheckBoxState.None, "0", "PLIEGO")
        Dim nodos(-1) As Tipos_de_datos.Estructuras.estructura_xml
        ' `Dim nodos(-1)` declares an empty array. This ReDim gives it one slot, which index 0
        ' uses for the root.
        ReDim nodos(0)
        nodos(0).objNodoArbol = raiz
        nodos(0).id_nodo = "0"
        ' Every entry starts with no child indexes. The moves test later reads arrayFillos back
        ' filled in by the control itself.
        nodos(0).arrayFillos = New Integer() {}
        ReDim seccions(2)
        For i As Integer = 0 To 2
            ' When i = 2, the parent is seccions(0), which the first pass has already created. The
            ' loop must therefore run upward from 0.
            Dim pai As TreeNode = If(i = 2, seccions(0), raiz)
            seccions(i) = arbore.AddTreeNode(pai.Nodes, "Seccion " & i, 0, controles.CheckBoxState.Unchecked, "S" & i, "rtf_" & i)
            ' The array grows by one on each pass, so it ends with four entries: root at 0, S0 at
            ' 1, S1 at 2 and S2 at 3.
            ReDim Preserve nodos(nodos.Length)
            nodos(nodos.Length - 1).objNodoArbol = seccions(i)
            nodos(nodos.Length - 1).id_nodo = "S" & i
            ' The starting sections are marked boolEnNorma True. A section added later through
            ' engadirClick reads back as False.
            nodos(nodos.Length - 1).boolEnNorma = True
            nodos(nodos.Length - 1).arrayFillos = New Integer() {}
        Next
        ' ArrayNodos is assigned only after every node exists, so each objNodoArbol already refers
        ' to a live TreeNode.
        arbore.ArrayNodos = nodos
        ' Seccion 2 is a child of Seccion 0 and stays hidden until expanded. A hidden node has
        ' empty Bounds, and Premer_a_caixa needs real ones.
        arbore.ExpandAll()
        Return arbore
    End Function

    Private Sub Premer_a_caixa(ByVal arbore As controles.TriStateTreeView, ByVal nodo As TreeNode)
        ' Aims 8 pixels left of the node's label at half its height. That is where the box image
        ' sits, so the click lands on the box and not on the text.
        Dim punto As New Point(nodo.Bounds.Left - 8, nodo.Bounds.Top + nodo.Bounds.Height \ 2)
        ' OnMouseUp is protected on Control, so reflection with Instance and NonPublic is needed
        ' to reach it. Invoke dispatches virtually, so the TriStateTreeView override receives a
        ' left-button release at the point.
        Dim metodo = GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        metodo.Invoke(arbore, New Object() {New MouseEventArgs(MouseButtons.Left, 1, punto.X, punto.Y, 0)})
    End Sub

    <Fact>
    Public Sub Marcar_unha_seccion_marca_as_suas_subseccions_e_deixa_o_pai_indeterminado()
        ' A shown form gives the tree a handle and a layout, so node Bounds are real when the
        ' clicks are simulated.
        Using formulario As New Form With {.Width = 400, .Height = 300}
            Dim seccions() As TreeNode = Nothing
            Dim arbore As controles.TriStateTreeView = Nova_arbore(seccions)
            arbore.Dock = DockStyle.Fill
            formulario.Controls.Add(arbore)
            formulario.Show()

            ' Seccion 0 holds Seccion 2; ticking Seccion 2 alone makes Seccion 0 checked (its only child).
            Premer_a_caixa(arbore, seccions(2))
            Assert.Equal(controles.CheckBoxState.Checked, arbore.GetTreeNodeState(seccions(2)))
            ' Seccion 0 has only one child, so ticking that child leaves all of Seccion 0's
            ' children ticked, and its state becomes Checked.
            Assert.Equal(controles.CheckBoxState.Checked, arbore.GetTreeNodeState(seccions(0)))
            Assert.True(seccions(0).Checked)
            Assert.False(seccions(1).Checked)
            ' The root keeps None, since it was added without a box.
            Assert.Equal(controles.CheckBoxState.None, arbore.GetTreeNodeState(arbore.Nodes(0)))

            ' Unticking the parent unticks its child too.
            Premer_a_caixa(arbore, seccions(0))
            ' Seccion 0 was Checked, so the click turns it off and the change cascades down to
            ' Seccion 2.
            Assert.False(seccions(2).Checked)

            ' A new subsection beside a ticked one leaves the parent indeterminate, which still counts as chosen.
            Premer_a_caixa(arbore, seccions(2))
            arbore.SelectedNode = seccions(0)
            ' Seccion 0 already has one child, so the new subsection is numbered 2 and gets the id
            ' "S0_2". Being unticked beside a ticked sibling, it leaves the parent Indeterminate
            ' while Checked stays True.
            arbore.engadirClick(Nothing, EventArgs.Empty)
            Assert.Equal(controles.CheckBoxState.Indeterminate, arbore.GetTreeNodeState(seccions(0)))
            Assert.True(seccions(0).Checked)
            Assert.Equal("S0_2", arbore.idMenu)
        End Using
    End Sub

    <Fact>
    Public Sub Engadir_e_mover_seccions_manten_ArrayNodos_na_orde_da_arbore()
        ' No form is shown here, because adding, moving and deleting work on the tree and
        ' ArrayNodos without needing painted bounds.
        Dim seccions() As TreeNode = Nothing
        Dim arbore As controles.TriStateTreeView = Nova_arbore(seccions)

        arbore.SelectedNode = seccions(1)
        ' DevueleveIdNodo predicts the id of the next child before it exists. Seccion 1 has no
        ' children, so the suffix is _1, the same id engadirClick then uses.
        Assert.Equal("S1_1", arbore.DevueleveIdNodo(2, seccions(1)))
        arbore.engadirClick(Nothing, EventArgs.Empty)
        Assert.Equal("S1_1", arbore.idMenu)
        ' After the addition the array follows the tree depth-first: root, S0, S2, S1, S1_1. S1 is
        ' therefore at index 3 and the new node at the end, which is why its parent position reads
        ' 3.
        Dim nova As Tipos_de_datos.Estructuras.estructura_xml = arbore.ArrayNodos(arbore.ArrayNodos.Length - 1)
        Assert.Equal("S1_1", nova.id_nodo)
        Assert.False(nova.boolEnNorma)
        Assert.Equal(3, nova.iPosicionPadreEnArray)

        ' Moving Seccion 1 up puts it, and its new child, before Seccion 0 and Seccion 2.
        arbore.SelectedNode = seccions(1)
        ' Moving Seccion 1 above Seccion 0 reorders the array depth-first again, and S1 carries
        ' its child along with it.
        arbore.subirClick(Nothing, EventArgs.Empty)
        Dim orde As New List(Of String)
        For Each n As Tipos_de_datos.Estructuras.estructura_xml In arbore.ArrayNodos
            orde.Add(n.id_nodo)
        Next
        Assert.Equal(New String() {"0", "S1", "S1_1", "S0", "S2"}, orde.ToArray())
        ' The root's direct children are now S1 at index 1 and S0 at index 3. Seccion 2 points to
        ' index 3, where S0 now sits.
        Assert.Equal(New Integer() {1, 3}, arbore.ArrayNodos(0).arrayFillos)
        Assert.Equal(3, arbore.ArrayNodos(4).iPosicionPadreEnArray)

        arbore.SelectedNode = seccions(0)
        ' Deleting Seccion 0 also removes its child Seccion 2. Five entries drop to three (root,
        ' S1, S1_1), and the root keeps a single child.
        arbore.eliminarClick(Nothing, EventArgs.Empty)
        Assert.Equal(3, arbore.ArrayNodos.Length)
        Assert.Equal(1, arbore.Nodes(0).Nodes.Count)
    End Sub

    <Fact>
    Public Sub A_ficha_de_condensacions_calcula_fRsi_e_as_presions_de_cada_capa_dende_o_peche()
        Using formulario As New Form
            Dim ficha As New controles.control_DB_HE_ficha_condensaciones_paramentos With {.Tag = "1"}
            formulario.Controls.Add(ficha)
            formulario.Show()
            Dim capas As New List(Of Integer)
            ' Records the layer index each time the card raises CambiaPn_capa with a non-empty
            ' menu. The assertion below expects one event per layer, in order 1, 2, 3.
            AddHandler ficha.CambiaPn_capa, Sub(menu As String, sender As Object, indice As Integer) If menu <> "" Then capas.Add(indice)
            ' The hygrometry list must already contain the class before Higrotermia selects "4".
            ' The interior humidity checked below follows from class 4.
            ficha.ccf_higrometria.Items.AddRange(New Object() {3, 4, 5})
            ficha.Higrotermia = "4"
            ficha.Frsmin = 0.69

            ' Brick outside, insulation, and an inner lining that stops the vapour: no condensation.
            Dim muro As New Tipos_de_datos.Estructuras.peche With {.nome = "Muro", .Kc = 0.618, .He = 0.04, .Hi = 0.13, .num_materiais = 3}
            muro.materiais = New Tipos_de_datos.Estructuras.material(2) {}
            muro.materiais(0).grosor = 12 : muro.materiais(0).conductividade = 0.49 : muro.materiais(0).resistividade = "2"
            muro.materiais(1).grosor = 4 : muro.materiais(1).conductividade = 0.034 : muro.materiais(1).resistividade = "1"
            muro.materiais(2).grosor = 1.5 : muro.materiais(2).conductividade = 0.57 : muro.materiais(2).resistividade = "100"
            ficha.Peche = muro
            ' The figures match an exterior at 5 C with 80 % humidity and an interior at 20 C. 872
            ' Pa is the saturation pressure at 5 C, so the exterior vapour pressure is about 698
            ' Pa.
            ficha.Ponher_Temperaturas(5, 20, 80)
            ficha.calcula_Presions(False)

            ' 0.85 is consistent with 1 − 0.25 × Kc = 1 − 0.25 × 0.618 ≈ 0.846, rounded to two
            ' decimals.
            Assert.Equal(0.85, ficha.Frsi, 2)
            ' The vapour pressure reaches the interior's (2337 Pa at 20 C, 62 % for class 4) at the last layer.
            Assert.Equal(2337.1 * 0.62, ficha.Pn_3, 0)
            ' The first interface lies between the exterior vapour pressure and the second
            ' interface, so pressure rises layer by layer toward the inside.
            Assert.InRange(ficha.Pn_1, 872 * 0.8, ficha.Pn_2)
            ' At the first interface the saturation pressure is not below the vapour pressure,
            ' which means no condensation there.
            Assert.InRange(ficha.Psat_1, ficha.Pn_1, ficha.Psat_2)
            ' The wall has only three layers, so the fourth pressure is never filled and stays 0.
            Assert.Equal(0, ficha.Pn_4)
            Assert.Equal(New Integer() {1, 2, 3}, capas.ToArray())
            ' The card holds exactly one warning control. It stays hidden while the wall's 0.85
            ' meets the required 0.69.
            Dim aviso As controles.control_advertencia = ficha.Controls.OfType(Of controles.control_advertencia)().Single()
            Assert.False(aviso.Visible)

            ' A colder climate zone asking a higher fRsmin than the wall gives shows the warning.
            ficha.Frsmin = 0.9
            ' The wall's 0.85 is now below the required 0.9, so the recalculation shows the
            ' warning.
            ficha.calcula_Presions(False)
            Assert.True(aviso.Visible)
            ficha.limpar_calculo_condensacion()
            ' Clearing empties the type and sets the computed pressures back to zero.
            Assert.Equal("", ficha.Tipo)
            Assert.Equal(0, ficha.Psat_1)
        End Using
    End Sub

    <Fact>
    Public Sub A_contribucion_solar_minima_le_o_catalogo_pola_zona_fonte_e_tramo_de_demanda()
        ' The CTE HE4 table of minimum solar contributions the catalogue ships.
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")

        Using formulario As New Form
            ' The connection is set before the control is shown, because the minimum share is read
            ' from the catalogue whenever zone, source or demand change.
            Dim contribucion As New controles.Control_DB_HE4_Contribucion_solar With {.conexionCAT = cat}
            formulario.Controls.Add(contribucion)
            formulario.Show()
            contribucion.ZonaClimatica = "III"
            contribucion.fuente_energetica = "general"
            ' 7300 l/day falls in the bracket that starts at 7000: 63 % in zone III.
            contribucion.demanda = 7300
            ' ContribucionMinima is read right after each setter, so the table lookup runs when
            ' demand is assigned.
            Assert.Equal(63, contribucion.ContribucionMinima)
            contribucion.Contribucion_proyecto = 55
            ' A project share of 55 is below the 63 required, so the warning is on. At 3000 l/day
            ' the minimum drops to 50 and 55 passes.
            Assert.True(contribucion.advertencia_contribucion)
            contribucion.demanda = 3000
            Assert.Equal(50, contribucion.ContribucionMinima)
            Assert.False(contribucion.advertencia_contribucion)
        End Using
    End Sub

    <Fact>
    Public Sub Acerca_de_mostra_as_notas_de_desenvolvemento_no_idioma_do_programa()
        ' Setting the directory makes any relative path opened while the form loads resolve
        ' against the test output folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Using acerca As New controles.frm_acerca With {.opcion = 1}
            acerca.add_idioma("galego")
            acerca.Show()
            ' Find with searchAllChildren True reaches the RichTextBox even when it is nested
            ' inside a container on the form.
            Dim notas As RichTextBox = CType(acerca.Controls.Find("RichTextBox1", True)(0), RichTextBox)
            Assert.Contains("Desenvolvemento", notas.Text)
            Assert.True(notas.Parent.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub O_compas_devolve_a_orientacion_premida()
        Using brujula As New controles.Form_brujula
            brujula.Show()
            ' Only buttons with text are counted. The eight compass points are expected among
            ' them.
            Dim botons = brujula.Controls.OfType(Of Button)().Where(Function(b) b.Text <> "").ToList()
            Assert.Equal(8, botons.Count)
            ' North stands above south, east to the right of west.
            Dim boton As Func(Of String, Button) = Function(t) botons.Single(Function(b) b.Text = t)
            ' `And` evaluates both comparisons. Either one failing makes the assertion fail.
            Assert.True(boton("N").Top < boton("S").Top And boton("E").Left > boton("O").Left)
            ' PerformClick raises Click without real input. The compass stores the pressed point
            ' in opcion and closes with OK.
            boton("SE").PerformClick()
            Assert.Equal("SE", brujula.opcion)
            Assert.Equal(DialogResult.OK, brujula.DialogResult)
        End Using
    End Sub


    <Fact>
    Public Sub A_contribucion_solar_minima_retirase_ao_baixar_a_demanda_e_as_caixas_len_o_que_se_teclea()
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        Using formulario As New Form
            Dim contribucion As New controles.Control_DB_HE4_Contribucion_solar With {.conexionCAT = cat}
            formulario.Controls.Add(contribucion)
            formulario.Show()
            contribucion.ZonaClimatica = "III"
            contribucion.fuente_energetica = "general"
            contribucion.demanda = 7300
            contribucion.Contribucion_proyecto = 55
            Assert.True(contribucion.advertencia_contribucion)
            ' HE4 asks for no solar share at 50 l/day or less: the minimum and the warning go.
            contribucion.demanda = 40
            Assert.Equal(0, contribucion.ContribucionMinima)
            Assert.False(contribucion.advertencia_contribucion)
            ' A decimal demand keeps its separator while it is typed, and a letter in the project's share is read as 0.
            Programa.Control(contribucion, "tb_demanda_edificio").Text = "7300,"
            Assert.Equal("7300,", Programa.Control(contribucion, "tb_demanda_edificio").Text)
            ' The trailing comma is kept in the box, and 7300 is still read, giving 63 again.
            Assert.Equal(63, contribucion.ContribucionMinima)
            Programa.Control(contribucion, "tb_contribucion_proyecto").Text = "5a"
            ' A box holding a letter is read as 0 rather than throwing.
            Assert.Equal(0, contribucion.Contribucion_proyecto)
        End Using
    End Sub

    <Fact>
    Public Sub Borrar_un_criterio_de_demanda_a_60_graos_descontao_do_total_e_selecciona_a_fila_seguinte()
        Using formulario As New Form
            Dim lista As New controles.Control_DH_HE4_criterios_demanda_60_grados
            formulario.Controls.Add(lista)
            formulario.Show()
            For Each unidades As Double In {4, 2}
                ' Two rows at 22 l each, for 4 and 2 persons, give demands of 88 and 44.
                lista.engadir_criterio_demanda(New Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda With {.sCriterio_demanda = "Viviendas multifamiliares", .sUnidad_medida = "persona", .dnumero_unidades = unidades, .dLitros = 22, .dDemanda = 22 * unidades})
            Next
            ' 88 + 44 = 132.
            Assert.Equal(132, lista.TotalDemanda)
            lista.seleccionar_criterio(0)
            Premer(lista, "LinkLabel_Eliminar_Criterio_demanda")
            ' Deleting the first row subtracts its 88, leaving 44. The row that was second moves
            ' to index 0 and becomes the selected one.
            Assert.Equal(44, lista.TotalDemanda)
            Assert.True(lista.Ctr_criterios(0).Seleccion)
        End Using
    End Sub

    <Fact>
    Public Sub As_temperaturas_dunha_fila_a_outra_temperatura_admiten_decimais_e_letras_e_valen_para_todas()
        Using formulario As New Form
            Dim lista As New controles.Control_DB_HE4_criterios_demanda_diferente60_grados
            formulario.Controls.Add(lista)
            formulario.Show()
            For i As Integer = 0 To 1
                ' Both rows start at 10 C cold water and 45 C reference, so any change seen
                ' afterwards comes from the typing below.
                lista.engadir_criterio_demanda(New Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda With {.dTemp_Agua_Fria = 10, .dTemp_Referencia = 45})
            Next
            Dim filas = Programa.Control(lista, "Panel_criterio_demanda").Controls.OfType(Of controles.Control_DB_HE4_criterio_demanda_diferente60)().ToArray()
            ' Cold water typed in the second row: every row and every record hold it, decimals included.
            Programa.Control(filas(1), "tb_Temp_agua_fria").Text = "12,5"
            Assert.Equal("12,5", Programa.Control(filas(0), "tb_Temp_agua_fria").Text)
            ' Every record must read 12.5, so the comma acts as the decimal separator when the
            ' text is parsed.
            Assert.All(lista.Criterios, Sub(c) Assert.Equal(12.5, c.dTemp_Agua_Fria))
            ' A separator typed last stays for the decimals, and a letter does not throw.
            Programa.Control(filas(1), "tb_Temp_referencia").Text = "40,"
            Assert.Equal("40,", Programa.Control(filas(1), "tb_Temp_referencia").Text)
            ' Neither this line nor the next has an assertion: the test fails only if setting the
            ' text throws.
            Programa.Control(filas(1), "tb_Temp_referencia").Text = "4a"
            Programa.Control(filas(1), "tb_num_unidades").Text = "-"
        End Using
    End Sub

    <Fact>
    Public Sub Marcar_unha_xestion_tras_baleirar_a_lista_de_residuos_non_escribe_no_residuo_borrado()
        Using formulario As New Form
            Dim xestion As New controles.Control_XestionResiduos_Xestion
            formulario.Controls.Add(xestion)
            formulario.Show()
            For Each nome As String In {"Terras", "Formigon"}
                ' Each residue carries 28 flags, since `Boolean(27)` spans indexes 0 to 27.
                xestion.engadeResiduo(New Tipos_de_datos.Estructuras.XR_elemento With {.nombre = nome, .codigo = "17", .arrayChecks = New Boolean(27) {}})
            Next
            xestion.Seleccionar_o_elemento(1)
            ' Emptying the list after selecting element 1 leaves no residue behind the check boxes
            ' when one is ticked next.
            xestion.limpiarResiduos()
            CType(Programa.Control(xestion, "ck_eliminacion_01"), CheckBox).Checked = True
            xestion.engadeResiduo(New Tipos_de_datos.Estructuras.XR_elemento With {.nombre = "Madeira", .codigo = "17", .arrayChecks = New Boolean(27) {}})
            ' The tick made on the empty list must not reach the next residue added, so Madeira's
            ' first flag stays False.
            Assert.False(xestion.obtenResiduos()(0).arrayChecks(0))
        End Using
    End Sub

    <Fact>
    Public Sub Un_radio_desactivado_e_activado_de_novo_recupera_a_cor_do_texto()
        Using formulario As New Form
            Dim radio As New controles.control_radio_flat With {.ForeColor = Color.Black, .Width = 150, .Text = "Si"}
            formulario.Controls.Add(radio)
            formulario.Show()
            ' Painted while disabled, the text and circle are greyed; enabled again, they must not stay grey.
            radio.Enabled = False
            ' Refresh forces a paint while the control is disabled, which is when the greyed
            ' colours are drawn.
            radio.Refresh()
            radio.Enabled = True
            ' After re-enabling, ForeColor must return to the black set at creation.
            Assert.Equal(Color.Black.ToArgb(), radio.ForeColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub O_aviso_dunha_advertencia_na_esquina_superior_dereita_queda_na_pantalla_sen_tapar_o_punteiro()
        Using formulario As New Form
            Dim aviso As New controles.control_advertencia With {.mensaxe = "Comprobe os datos."}
            formulario.Controls.Add(aviso)
            formulario.Show()
            ' The pointer near the top-right corner: the panel centred above it would cross both edges.
            Dim pantalla As Rectangle = Screen.PrimaryScreen.Bounds
            ' Puts the pointer 100 pixels from the right edge and 10 from the top of the primary
            ' screen.
            Cursor.Position = New Point(pantalla.Right - 100, 10)
            Dim icona As Control = aviso.Controls.OfType(Of PictureBox)().First()
            ' OnMouseHover is protected, so reflection invokes it on the icon to open the message
            ' panel without a real hover.
            GetType(Control).GetMethod("OnMouseHover", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(icona, New Object() {EventArgs.Empty})
            ' The panel is a separate Form kept in a private field, so reflection is the only way
            ' to reach its bounds.
            Dim panel As Form = CType(GetType(controles.control_advertencia).GetField("panel_mensaxe", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(aviso), Form)
            ' The panel's bounds are passed as the failure message, so a failing run shows where
            ' it was placed.
            Assert.True(pantalla.Contains(panel.Bounds), panel.Bounds.ToString())
            Assert.False(panel.Bounds.Contains(Control.MousePosition), panel.Bounds.ToString())
            ' The panel is hidden explicitly so it does not remain on screen after the test.
            panel.Hide()
        End Using
    End Sub

End Class
