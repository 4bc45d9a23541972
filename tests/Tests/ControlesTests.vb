Imports Xunit

''' <summary>
''' The shared controls of 003 controles that the jobs rest on: the tree of sections of the
''' execution project's specifications (ticking, adding and moving sections) and the help window
''' that shows an RTF text.
''' </summary>
Public Class ControlesTests

    ''' <summary>The tree as 030 Form_proy_ejecucion_pliego_cte builds it: a root without box and its sections.</summary>
    Private Function Nova_arbore(ByRef seccions() As TreeNode) As controles.TriStateTreeView
        Dim arbore As New controles.TriStateTreeView(New ImageList)
        arbore.ImageList = New ImageList
        Dim raiz As TreeNode = arbore.AddTreeNode(arbore.Nodes, "PLIEGO", 0, controles.CheckBoxState.None, "0", "PLIEGO")
        Dim nodos(-1) As Tipos_de_datos.Estructuras.estructura_xml
        ReDim nodos(0)
        nodos(0).objNodoArbol = raiz
        nodos(0).id_nodo = "0"
        nodos(0).arrayFillos = New Integer() {}
        ReDim seccions(2)
        For i As Integer = 0 To 2
            Dim pai As TreeNode = If(i = 2, seccions(0), raiz)
            seccions(i) = arbore.AddTreeNode(pai.Nodes, "Seccion " & i, 0, controles.CheckBoxState.Unchecked, "S" & i, "rtf_" & i)
            ReDim Preserve nodos(nodos.Length)
            nodos(nodos.Length - 1).objNodoArbol = seccions(i)
            nodos(nodos.Length - 1).id_nodo = "S" & i
            nodos(nodos.Length - 1).boolEnNorma = True
            nodos(nodos.Length - 1).arrayFillos = New Integer() {}
        Next
        arbore.ArrayNodos = nodos
        arbore.ExpandAll()
        Return arbore
    End Function

    Private Sub Premer_a_caixa(ByVal arbore As controles.TriStateTreeView, ByVal nodo As TreeNode)
        Dim punto As New Point(nodo.Bounds.Left - 8, nodo.Bounds.Top + nodo.Bounds.Height \ 2)
        Dim metodo = GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        metodo.Invoke(arbore, New Object() {New MouseEventArgs(MouseButtons.Left, 1, punto.X, punto.Y, 0)})
    End Sub

    <Fact>
    Public Sub Marcar_unha_seccion_marca_as_suas_subseccions_e_deixa_o_pai_indeterminado()
        Using formulario As New Form With {.Width = 400, .Height = 300}
            Dim seccions() As TreeNode = Nothing
            Dim arbore As controles.TriStateTreeView = Nova_arbore(seccions)
            arbore.Dock = DockStyle.Fill
            formulario.Controls.Add(arbore)
            formulario.Show()

            ' Seccion 0 holds Seccion 2; ticking Seccion 2 alone makes Seccion 0 checked (its only child).
            Premer_a_caixa(arbore, seccions(2))
            Assert.Equal(controles.CheckBoxState.Checked, arbore.GetTreeNodeState(seccions(2)))
            Assert.Equal(controles.CheckBoxState.Checked, arbore.GetTreeNodeState(seccions(0)))
            Assert.True(seccions(0).Checked)
            Assert.False(seccions(1).Checked)
            Assert.Equal(controles.CheckBoxState.None, arbore.GetTreeNodeState(arbore.Nodes(0)))

            ' Unticking the parent unticks its child too.
            Premer_a_caixa(arbore, seccions(0))
            Assert.False(seccions(2).Checked)

            ' A new subsection beside a ticked one leaves the parent indeterminate, which still counts as chosen.
            Premer_a_caixa(arbore, seccions(2))
            arbore.SelectedNode = seccions(0)
            arbore.engadirClick(Nothing, EventArgs.Empty)
            Assert.Equal(controles.CheckBoxState.Indeterminate, arbore.GetTreeNodeState(seccions(0)))
            Assert.True(seccions(0).Checked)
            Assert.Equal("S0_2", arbore.idMenu)
        End Using
    End Sub

    <Fact>
    Public Sub Engadir_e_mover_seccions_manten_ArrayNodos_na_orde_da_arbore()
        Dim seccions() As TreeNode = Nothing
        Dim arbore As controles.TriStateTreeView = Nova_arbore(seccions)

        arbore.SelectedNode = seccions(1)
        Assert.Equal("S1_1", arbore.DevueleveIdNodo(2, seccions(1)))
        arbore.engadirClick(Nothing, EventArgs.Empty)
        Assert.Equal("S1_1", arbore.idMenu)
        Dim nova As Tipos_de_datos.Estructuras.estructura_xml = arbore.ArrayNodos(arbore.ArrayNodos.Length - 1)
        Assert.Equal("S1_1", nova.id_nodo)
        Assert.False(nova.boolEnNorma)
        Assert.Equal(3, nova.iPosicionPadreEnArray)

        ' Moving Seccion 1 up puts it, and its new child, before Seccion 0 and Seccion 2.
        arbore.SelectedNode = seccions(1)
        arbore.subirClick(Nothing, EventArgs.Empty)
        Dim orde As New List(Of String)
        For Each n As Tipos_de_datos.Estructuras.estructura_xml In arbore.ArrayNodos
            orde.Add(n.id_nodo)
        Next
        Assert.Equal(New String() {"0", "S1", "S1_1", "S0", "S2"}, orde.ToArray())
        Assert.Equal(New Integer() {1, 3}, arbore.ArrayNodos(0).arrayFillos)
        Assert.Equal(3, arbore.ArrayNodos(4).iPosicionPadreEnArray)

        arbore.SelectedNode = seccions(0)
        arbore.eliminarClick(Nothing, EventArgs.Empty)
        Assert.Equal(3, arbore.ArrayNodos.Length)
        Assert.Equal(1, arbore.Nodes(0).Nodes.Count)
    End Sub

    <Fact>
    Public Sub A_xanela_de_axuda_mostra_o_texto_RTF_que_se_lle_carga()
        Using axuda As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            axuda.Cargar_rtf("{\rtf1\ansi Zona climatica C\par}", RichTextBoxStreamType.RichText)
            axuda.Titulo = "Zona"
            axuda.Show()
            Dim texto As RichTextBox = CType(axuda.Controls("TxC"), RichTextBox)
            Assert.Equal("Zona climatica C", texto.Text.Trim())
            Assert.True(texto.ReadOnly)
        End Using
    End Sub

End Class
