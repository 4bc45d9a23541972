''' <summary>
''' The tree of sections of the execution project's specifications and manuals (030
''' Form_proy_ejecucion_pliego_cte). Each node shows a three-state box from the state image list:
''' image 0 unchecked, 1 checked, 2 indeterminate (CheckBoxState less one; None shows no box).
''' Clicking left of a node's text turns it and all its descendants on or off, and every ancestor
''' then shows checked, unchecked or indeterminate after its children. The node's Checked follows:
''' True unless the node is unchecked. ArrayNodos is the caller's list of sections (entry 0 the
''' root), kept in the tree's depth-first order by the add, delete and move actions of its menu.
''' </summary>
Public Class TriStateTreeView
    Inherits System.Windows.Forms.TreeView

    Private _arrayNodos() As Tipos_de_datos.Estructuras.estructura_xml = New Tipos_de_datos.Estructuras.estructura_xml() {}
    Private _estados As New Dictionary(Of TreeNode, CheckBoxState)

    ''' <summary>
    ''' The code of the node that the last add or modify action worked on; the caller clears it.
    ''' </summary>
    Public idMenu As String = ""

    Public Sub New(ByVal imaxes_estado As ImageList)
        MyBase.New()
        Me.StateImageList = imaxes_estado
        Me.HideSelection = False
    End Sub

    Public Property ArrayNodos() As Tipos_de_datos.Estructuras.estructura_xml()
        Get
            Return _arrayNodos
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.estructura_xml())
            _arrayNodos = value
        End Set
    End Property

    ''' <summary>
    ''' Adds a node with the text, icon, state and code (kept in Tag) given, and returns it.
    ''' </summary>
    Public Function AddTreeNode(ByVal nodos As TreeNodeCollection, ByVal texto As String, ByVal indice_imaxe As Integer, ByVal estado As CheckBoxState, ByVal id As String, ByVal rtf As String) As TreeNode
        Dim nodo As New TreeNode(texto, indice_imaxe, indice_imaxe)
        nodo.Tag = id
        nodo.Name = rtf
        nodos.Add(nodo)
        SetTreeNodeState(nodo, estado)
        Return nodo
    End Function

    Public Sub SetTreeNodeState(ByVal nodo As TreeNode, ByVal estado As CheckBoxState)
        _estados(nodo) = estado
        ' A box is shown only when the state image list holds its picture.
        If Not Me.StateImageList Is Nothing AndAlso CInt(estado) - 1 < Me.StateImageList.Images.Count Then
            nodo.StateImageIndex = CInt(estado) - 1
        Else
            nodo.StateImageIndex = -1
        End If
        nodo.Checked = (estado = CheckBoxState.Checked Or estado = CheckBoxState.Indeterminate)
    End Sub

    Public Function GetTreeNodeState(ByVal nodo As TreeNode) As CheckBoxState
        If _estados.ContainsKey(nodo) Then Return _estados(nodo)
        Return CheckBoxState.None
    End Function

    ''' <summary>
    ''' The code a new child of nodo (at posicion in ArrayNodos) gets: the parent's code, "_" and
    ''' the first number from the count of its children up that no node holds yet.
    ''' </summary>
    Public Function DevueleveIdNodo(ByVal posicion As Integer, ByVal nodo As TreeNode) As String
        Dim codigo_pai As String = CStr(nodo.Tag)
        If posicion >= 0 And posicion < _arrayNodos.Length Then codigo_pai = _arrayNodos(posicion).id_nodo
        Dim numero As Integer = nodo.Nodes.Count + 1
        Do While posicion_do_codigo(codigo_pai & "_" & numero) > -1
            numero += 1
        Loop
        Return codigo_pai & "_" & numero
    End Function

#Region "Accions do menu"

    ''' <summary>
    ''' Adds an unchecked child of the selected node with a new code, outside the standard
    ''' (boolEnNorma False); the caller then gives it its title and rtf names through idMenu.
    ''' </summary>
    Public Sub engadirClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim pai As TreeNode = Me.SelectedNode
        If pai Is Nothing Then Exit Sub
        Dim posicion_pai As Integer = posicion_do_codigo(CStr(pai.Tag))
        Dim id As String = DevueleveIdNodo(posicion_pai, pai)
        Dim nodo As TreeNode = AddTreeNode(pai.Nodes, "", pai.ImageIndex, CheckBoxState.Unchecked, id, id)
        ReDim Preserve _arrayNodos(_arrayNodos.Length)
        With _arrayNodos(_arrayNodos.Length - 1)
            .objNodoArbol = nodo
            .id_nodo = id
            .titulo_nodo = ""
            .idImagen = pai.ImageIndex
            .sRtfNodo = id
            .sRtfNodo_MU = id
            .sRtfNodo_MM = id
            .boolEnNorma = False
            .boolChecked = CheckState.Unchecked
        End With
        pai.Expand()
        actualizar_pais(nodo)
        ordenar_array()
        idMenu = id
    End Sub

    Public Sub modificarClick(ByVal sender As Object, ByVal e As EventArgs)
        If Me.SelectedNode Is Nothing Then Exit Sub
        idMenu = CStr(Me.SelectedNode.Tag)
    End Sub

    ''' <summary>
    ''' Removes the selected node with its descendants, unless it is the root.
    ''' </summary>
    Public Sub eliminarClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim nodo As TreeNode = Me.SelectedNode
        If nodo Is Nothing OrElse nodo.Parent Is Nothing Then Exit Sub
        Dim pai As TreeNode = nodo.Parent
        nodo.Remove()
        If pai.Nodes.Count > 0 Then actualizar_pais(pai.Nodes(0))
        ordenar_array()
    End Sub

    Public Sub subirClick(ByVal sender As Object, ByVal e As EventArgs)
        mover(-1)
    End Sub

    Public Sub bajarClick(ByVal sender As Object, ByVal e As EventArgs)
        mover(1)
    End Sub

#End Region

#Region "Auxiliares"

    Private Sub mover(ByVal desprazamento As Integer)
        Dim nodo As TreeNode = Me.SelectedNode
        If nodo Is Nothing OrElse nodo.Parent Is Nothing Then Exit Sub
        Dim irmans As TreeNodeCollection = nodo.Parent.Nodes
        Dim indice As Integer = nodo.Index + desprazamento
        If indice < 0 Or indice >= irmans.Count Then Exit Sub
        nodo.Remove()
        irmans.Insert(indice, nodo)
        Me.SelectedNode = nodo
        ordenar_array()
    End Sub

    ''' <summary>
    ''' A left click on the state box or icon of a node (left of its text) turns it over before
    ''' the MouseUp handlers read the nodes.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            Dim nodo As TreeNode = Me.GetNodeAt(e.X, e.Y)
            If Not nodo Is Nothing AndAlso e.X < nodo.Bounds.Left AndAlso e.X >= nodo.Bounds.Left - 40 Then
                Dim estado As CheckBoxState = GetTreeNodeState(nodo)
                If estado <> CheckBoxState.None Then
                    If estado = CheckBoxState.Checked Then
                        estado = CheckBoxState.Unchecked
                    Else
                        estado = CheckBoxState.Checked
                    End If
                    poner_estado_descendentes(nodo, estado)
                    actualizar_pais(nodo)
                End If
            End If
        End If
        MyBase.OnMouseUp(e)
    End Sub

    Private Sub poner_estado_descendentes(ByVal nodo As TreeNode, ByVal estado As CheckBoxState)
        SetTreeNodeState(nodo, estado)
        For Each fillo As TreeNode In nodo.Nodes
            poner_estado_descendentes(fillo, estado)
        Next
    End Sub

    ''' <summary>
    ''' Sets each ancestor of nodo (up to one with no box) after its children.
    ''' </summary>
    Private Sub actualizar_pais(ByVal nodo As TreeNode)
        Dim pai As TreeNode = nodo.Parent
        Do While Not pai Is Nothing AndAlso GetTreeNodeState(pai) <> CheckBoxState.None
            Dim marcados As Integer = 0
            Dim desmarcados As Integer = 0
            For Each fillo As TreeNode In pai.Nodes
                Select Case GetTreeNodeState(fillo)
                    Case CheckBoxState.Checked
                        marcados += 1
                    Case CheckBoxState.Unchecked
                        desmarcados += 1
                End Select
            Next
            If marcados = pai.Nodes.Count Then
                SetTreeNodeState(pai, CheckBoxState.Checked)
            ElseIf desmarcados = pai.Nodes.Count Then
                SetTreeNodeState(pai, CheckBoxState.Unchecked)
            Else
                SetTreeNodeState(pai, CheckBoxState.Indeterminate)
            End If
            pai = pai.Parent
        Loop
    End Sub

    Private Function posicion_do_codigo(ByVal codigo As String) As Integer
        For i As Integer = 0 To _arrayNodos.Length - 1
            If _arrayNodos(i).id_nodo = codigo Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Rebuilds ArrayNodos in the tree's depth-first order, with the positions of each entry, its
    ''' parent and its children; entries whose node left the tree are dropped.
    ''' </summary>
    Private Sub ordenar_array()
        Dim novo As New List(Of Tipos_de_datos.Estructuras.estructura_xml)
        For Each nodo As TreeNode In Me.Nodes
            engadir_ao_array(nodo, -1, novo)
        Next
        _arrayNodos = novo.ToArray()
    End Sub

    Private Sub engadir_ao_array(ByVal nodo As TreeNode, ByVal posicion_pai As Integer, ByVal novo As List(Of Tipos_de_datos.Estructuras.estructura_xml))
        Dim posicion As Integer = posicion_do_codigo(CStr(nodo.Tag))
        If posicion = -1 Then Exit Sub
        Dim entrada As Tipos_de_datos.Estructuras.estructura_xml = _arrayNodos(posicion)
        entrada.objNodoArbol = nodo
        entrada.objNodoArbolPadre = nodo.Parent
        entrada.iPosicionEnArray = novo.Count
        entrada.arrayFillos = New Integer() {}
        If posicion_pai > -1 Then entrada.iPosicionPadreEnArray = posicion_pai
        novo.Add(entrada)
        If posicion_pai > -1 Then
            Dim pai As Tipos_de_datos.Estructuras.estructura_xml = novo(posicion_pai)
            ReDim Preserve pai.arrayFillos(pai.arrayFillos.Length)
            pai.arrayFillos(pai.arrayFillos.Length - 1) = entrada.iPosicionEnArray
            novo(posicion_pai) = pai
        End If
        For Each fillo As TreeNode In nodo.Nodes
            engadir_ao_array(fillo, entrada.iPosicionEnArray, novo)
        Next
    End Sub

#End Region

End Class
