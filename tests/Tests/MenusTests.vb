''' <summary>
''' Databases of the program's working folder (SQLite under the Jet stand-in, laid out by the build
''' beside the test assembly), copied to temporary files and filled by the program's own data access.
''' </summary>
Friend Module BD_temporal
    ''' <summary>The program's working folder, laid out by the build beside the test assembly.</summary>
    Friend Function Cartafol_de_traballo() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

    ''' <summary>A copy of CAT.mdb, General.mdb or P_000001.mdb with the given statements run.</summary>
    Friend Function Copia(ByVal mdb As String, ByVal ParamArray sql() As String) As OleDb.OleDbConnection
        Dim arquivo As String = IO.Path.GetTempFileName()
        IO.File.Copy(IO.Path.Combine(Cartafol_de_traballo(), mdb), arquivo, True)
        Dim conexion As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & arquivo)
        Dim bd As New Acceso_datos.Acceso_datos
        bd.conexion = conexion
        For Each s As String In sql
            Dim erro As String = bd.ejecuta_actualizacion(s)
            If erro <> "" Then Throw New Exception(erro & " / " & s)
        Next
        bd.cerrar_conexion()
        Return conexion
    End Function

    ''' <summary>Runs one statement whose values are given as its ? parameters, in order.</summary>
    Friend Sub Executar(ByVal conexion As OleDb.OleDbConnection, ByVal sql As String, ByVal ParamArray valores() As Object)
        Dim estaba_aberta As Boolean = (conexion.State = ConnectionState.Open)
        If Not estaba_aberta Then conexion.Open()
        Try
            Dim comando As New OleDb.OleDbCommand(sql, conexion)
            For Each valor As Object In valores
                comando.Parameters.AddWithValue("?", valor)
            Next
            comando.ExecuteNonQuery()
        Finally
            If Not estaba_aberta Then conexion.Close()
        End Try
    End Sub

    Friend Function Ler(ByVal conexion As OleDb.OleDbConnection, ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        If valores.Length > 0 Then
            Dim comando As New OleDb.OleDbCommand(sql, conexion)
            For Each valor As Object In valores
                comando.Parameters.AddWithValue("?", valor)
            Next
            Dim filas As New DataSet
            Dim adaptador As New OleDb.OleDbDataAdapter(comando)
            adaptador.Fill(filas)
            Return filas.Tables(0)
        End If
        Dim bd As New Acceso_datos.Acceso_datos
        bd.conexion = conexion
        Dim erro As String = ""
        Dim ds As DataSet = bd.ejecuta_consulta(sql, erro)
        bd.cerrar_conexion()
        If erro <> "" Then Throw New Exception(erro & " / " & sql)
        Return ds.Tables(0)
    End Function

    ''' <summary>Clicks a link label as the user does, through its LinkClicked event.</summary>
    Friend Sub Premer(ByVal f As Control, ByVal nome As String)
        Dim l As LinkLabel = CType(f.Controls.Find(nome, True)(0), LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(l, New Object() {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub
End Module

Public Class MenusTests

    <Fact>
    Public Sub Un_link_do_menu_pide_ao_programa_o_seu_formulario()
        Using f As New Menus.Form_menu_estudio_previo
            Dim pedido As String = Nothing
            AddHandler f.lanza_evento, Sub(a As String) pedido = a
            Premer(f, "LinkLabel10")
            Assert.Equal("planos", pedido)
            Assert.Equal("planos", f.opcion)
        End Using
    End Sub

    <Fact>
    Public Sub Os_links_deshabilitados_non_piden_nada()
        Using f As New Menus.Form_menu_estudio_previo
            Dim pedidos As Integer = 0
            AddHandler f.lanza_evento, Sub(a As String) pedidos += 1
            f.deshabilita_links()
            Premer(f, "LinkLabel10")
            Assert.Equal(0, pedidos)
            f.habilita_links()
            Premer(f, "LinkLabel10")
            Assert.Equal(1, pedidos)
        End Using
    End Sub

    <Fact>
    Public Sub O_estado_de_cada_documento_sae_da_taboa_estados_no_seu_idioma()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO estados VALUES (20, 1, 2)",
            "INSERT INTO estados VALUES (21, 0, 1)")
        Dim links(1) As Menus.Estructuras_menus.control_desarrollo
        links(0).id = 20 : links(0).valor = 5
        links(1).id = 21 : links(1).valor = 5
        Menus.funciones_menus.carga_valor_links(links, "1", p)
        Assert.Equal(2, links(0).valor)
        ' Finished in Spanish only: nothing yet in Galician.
        Assert.Equal(0, links(1).valor)
    End Sub

    <Fact>
    Public Sub A_minuta_gardada_no_proxecto_basico_marca_o_seu_link()
        Using principal As New Programa
            principal.Novo_proxecto("Obra da minuta")
            Dim minuta As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel16")
            Assert.Equal("frm_FacturaHonorarios", minuta.GetType().Name)
            CTE_HETests.Avisos(Sub() CType(minuta.Controls.Find("Btn_grabar", True)(0), Button).PerformClick())
            ' The invoice saved from the basic project's Minuta link shows as begun beside that link, as from the other stages.
            Dim menu As Menus.Form_menu_proyecto_basico = CType(principal.f.m_frmmenu_actual, Menus.Form_menu_proyecto_basico)
            ' The menu reads the states when it paints.
            menu.Refresh()
            Assert.Equal(1, menu.lista_links.Single(Function(l) l.link Is Programa.Control(menu, "LinkLabel16")).valor)
        End Using
    End Sub

    <Fact>
    Public Sub A_acta_gardada_ao_pechala_marca_o_seu_link_no_menu_da_obra()
        Using principal As New Programa
            principal.Novo_proxecto("Obra da acta")
            Dim acta As Form = principal.Abrir("lb_direccion_obra", "Lkl_fo_doc_09")
            Programa.Control(acta, "tb_licencia").Text = "L-1/2026"
            ' Closed as its close box does, the act is saved and the works menu beside it repaints its square as begun.
            acta.Close()
            Application.DoEvents()
            Dim menu As Menus.Form_menu_obra = principal.f.ofrm_menu_obra
            Assert.Equal(1, menu.lista_links.Single(Function(l) l.link Is Programa.Control(menu, "Lkl_fo_doc_09")).valor)
            ' Each language keeps its own acts: after a switch to Galician the square shows Galician's (none begun)
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            Assert.Equal(0, menu.lista_links.Single(Function(l) l.link Is Programa.Control(menu, "Lkl_fo_doc_09")).valor)
        End Using
    End Sub
End Class
