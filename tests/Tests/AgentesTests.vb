Imports Xunit

Public Class AgentesTests

    <Fact>
    Public Sub Os_axentes_do_proxecto_cargan_e_gardanse_ao_pechar()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Agentes_LOE (Nombre, Apellido) VALUES ('Xoan', 'Pena')")
        Using f As New Agentes.Form_axentes_xestion_proxecto
            f.ConexionPrincipal = p
            Assert.True(f.Cargar_os_axentes_da_bd_na_lista())
            Dim lista As Agentes.Control_agentes = CType(f.Controls.Find("Control_agentes1", True)(0), Agentes.Control_agentes)
            Assert.Equal("Xoan", lista.Elementos(0).axente.nombre)

            Dim nova As New Agentes.Clase_estructuras_axente.Estructura_axente
            nova.axente = New Agentes.Agente
            nova.axente.nombre = "Ana"
            nova.axente.apellidos = "O'Neill"
            nova.axente.AgenteLOE_1 = True
            lista.Engadir_elemento(nova)
            ' An agent with no LOE role ticked is not valid, and is not saved.
            Dim sen_papel As New Agentes.Clase_estructuras_axente.Estructura_axente
            sen_papel.axente = New Agentes.Agente
            sen_papel.axente.nombre = "Breixo"
            lista.Engadir_elemento(sen_papel)
            f.Show()
            f.Close()
        End Using
        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Nombre, Apellido, AgenteLOE_1 FROM Agentes_LOE ORDER BY Nombre")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("Ana", t.Rows(0)("Nombre"))
        Assert.Equal("O'Neill", t.Rows(0)("Apellido"))
        Assert.True(CBool(t.Rows(0)("AgenteLOE_1")))
        Assert.Equal("Xoan", t.Rows(1)("Nombre"))
    End Sub

    <Fact>
    Public Sub Un_axente_quitado_da_lista_borrase_da_taboa()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Agentes_LOE (Nombre) VALUES ('Xoan')",
            "INSERT INTO Agentes_LOE (Nombre) VALUES ('Breixo')")
        Using f As New Agentes.Form_axentes_xestion_proxecto
            f.ConexionPrincipal = p
            f.Cargar_os_axentes_da_bd_na_lista()
            Dim lista As Agentes.Control_agentes = CType(f.Controls.Find("Control_agentes1", True)(0), Agentes.Control_agentes)
            Dim queda As Agentes.Clase_estructuras_axente.Estructura_axente = lista.Elementos(1)
            lista.Valeirar_control()
            lista.Engadir_elemento(queda)
            f.Show()
            f.Close()
        End Using
        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Nombre FROM Agentes_LOE")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("Breixo", t.Rows(0)("Nombre"))
    End Sub
End Class
