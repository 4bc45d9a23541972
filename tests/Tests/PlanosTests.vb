Public Class PlanosTests

    ''' <summary>Adds a plan to the plans window's list as its add button does, with the description typed.</summary>
    Friend Shared Sub Engadir_plano(ByVal planos As Form, ByVal descricion As String)
        Dim lista As Planos.Control_lista_planos = CType(Programa.Control(planos, "Control_lista_planos"), Planos.Control_lista_planos)
        CType(Programa.Control(lista, "btn_engadir"), Button).PerformClick()
        Programa.Control(lista._controis(lista._controis.Length - 1), "Txt_desc_plano").Text = descricion
    End Sub

    <Fact>
    Public Sub Os_planos_dunha_fase_gardanse_volven_e_listanse_todos_no_seu_documento()
        Using programa As New Programa
            Dim ruta As String = programa.Novo_proxecto("Casa Lugo")
            Dim planos As Form = programa.Abrir("lb_proyecto_basico", "LinkLabel9")
            ' With no plans the document prints no heading.
            CType(Programa.Control(planos, "btn_grabar_datos"), Button).PerformClick()
            Assert.DoesNotContain("Planos", Programa.Documento(ruta & "/02 Planos/planos_proxecto_basico_esp_gen.rtf"))
            Engadir_plano(planos, "Situacion")
            Programa.Control(CType(Programa.Control(planos, "Control_lista_planos"), Planos.Control_lista_planos)._controis(0), "Txt_cod_plano").Text = "P-01"
            Engadir_plano(planos, "Planta baixa & cuberta")
            CType(Programa.Control(planos, "btn_grabar_datos"), Button).PerformClick()

            planos = programa.Volver_abrir("lb_proyecto_basico", "LinkLabel9")
            Dim lista As Planos.Control_lista_planos = CType(Programa.Control(planos, "Control_lista_planos"), Planos.Control_lista_planos)
            Assert.Equal({"Situacion", "Planta baixa & cuberta"}, lista._controis.Select(Function(c) c.Descripcion_plano).ToArray())
            Dim documento As String = Programa.Documento(ruta & "/02 Planos/planos_proxecto_basico_esp_gen.rtf")
            Assert.Matches("(?s)\\b Planos}\\cell\\row .*Situacion\\cell\\row .*Planta baixa & cuberta\\cell\\row", documento)
            ' Each plan prints its number before its description.
            Assert.Contains("P-01 Situacion\cell\row", documento)
            ' A plan added and typed is kept when the window closes without Grabar.
            Engadir_plano(planos, "Alzado")
            lista = CType(Programa.Control(programa.Volver_abrir("lb_proyecto_basico", "LinkLabel9"), "Control_lista_planos"), Planos.Control_lista_planos)
            Assert.Equal("Alzado", lista._controis(2).Descripcion_plano)
            ' In Galician the list's captions are Galician.
            programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            planos = programa.Volver_abrir("lb_proyecto_basico", "LinkLabel9")
            Assert.Equal({"Engadir", "Ligazón"}, {Programa.Control(planos, "btn_engadir").Text, Programa.Control(planos, "Lbl_enlace").Text})
            ' So is the message of a plan whose linked file is missing.
            lista = CType(Programa.Control(planos, "Control_lista_planos"), Planos.Control_lista_planos)
            Programa.Control(lista._controis(0), "Txt_enlace_plano").Text = IO.Path.Combine(ruta, "non_existe.dwg")
            lista.Seleccionar_o_elemento(0)
            Assert.Equal({"Non se puido abrir o plano."}, CTE_HETests.Avisos(Sub() CType(Programa.Control(lista, "btn_ver_plano"), Button).PerformClick()).ToArray())
            ' Plans all removed stay removed.
            For n As Integer = 1 To 3
                lista.Seleccionar_o_elemento(0)
                CType(Programa.Control(lista, "btn_eliminar"), Button).PerformClick()
            Next
            CType(Programa.Control(planos, "btn_grabar_datos"), Button).PerformClick()
            Assert.Null(CType(Programa.Control(programa.Volver_abrir("lb_proyecto_basico", "LinkLabel9"), "Control_lista_planos"), Planos.Control_lista_planos)._controis)
        End Using
    End Sub

    <Fact>
    Public Sub Os_planos_que_a_base_de_datos_non_garda_avisan_e_non_quedan_gardados()
        Using programa As New Programa
            programa.Novo_proxecto("Casa Lugo")
            Dim planos As Form = programa.Abrir("lb_proyecto_basico", "LinkLabel9")
            ' The plans' table, with the window open, left with its first column alone: the stored rows are deleted and the plan can't be stored.
            BD_temporal.Executar(programa.P(), "DROP TABLE Planos_Basico")
            BD_temporal.Executar(programa.P(), "CREATE TABLE Planos_Basico (Codigo_plano TEXT)")
            Engadir_plano(planos, "Situacion")
            ' Before: no warning, and the failed save was recorded as the saved state.
            Assert.NotEmpty(CTE_HETests.Avisos(Sub() CType(Programa.Control(planos, "btn_grabar_datos"), Button).PerformClick()))
            Assert.Empty(BD_temporal.Ler(programa.P(), "SELECT * FROM estados WHERE ID_FORM = ?", CObj(planos).Id_Form).Rows)
        End Using
    End Sub

    <Fact>
    Public Sub A_axuda_dos_planos_do_estudo_previo_leva_o_seu_titulo()
        Using programa As New Programa
            programa.Novo_proxecto("Casa Lugo")
            Dim planos As Form = programa.Abrir("lb_estudio_previo", "LinkLabel10")
            Dim titulo As String = Nothing
            Using reloxo As New Timer With {.Interval = 100}
                AddHandler reloxo.Tick, Sub()
                                            For Each x As Form In Application.OpenForms.OfType(Of controles.Form_Informacion_Rtf)().ToArray()
                                                titulo = Programa.Control(x, "lbl_titulo").Text
                                                x.Close()
                                            Next
                                        End Sub
                reloxo.Start()
                ' The information icon's window is titled with the window's title, not its message key.
                Programa.Clic(Programa.Control(planos, "Lbl_axuda"))
            End Using
            Assert.Equal("Planos del estudio previo", titulo)
        End Using
    End Sub
End Class
