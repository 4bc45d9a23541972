Public Class EstudioPrevioTests

    <Fact>
    Public Sub As_advertencias_do_estudo_previo_amosan_os_seus_textos()
        Using principal As New Programa
            principal.Novo_proxecto("Obra das advertencias")
            Dim f As Form = principal.Abrir("lb_estudio_previo", "LinkLabel3")
            Assert.IsType(Of Estudio_Previo.Form_Estudio_Previo_advertencias)(f)
            ' The working folder's advertencias\memoria_esp.rtf and plano_esp.rtf, in the work's language.
            For Each caixa_arquivo As String() In {New String() {"tbRTF_memoria", "memoria_esp.rtf"}, New String() {"tbRTF_planos", "plano_esp.rtf"}}
                Using arquivo As New RichTextBox With {.Rtf = IO.File.ReadAllText(IO.Path.Combine("advertencias", caixa_arquivo(1)))}
                    Assert.Equal(arquivo.Text, Programa.Control(f, caixa_arquivo(0)).Text)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub A_documentacion_necesaria_garda_o_seu_titulo()
        Using principal As New Programa
            principal.Novo_proxecto("Obra da documentacion")
            ' No one gives the window another title: it keeps its own.
            Assert.Equal("Documentación necesaria", Programa.Control(principal.Abrir("lb_estudio_previo", "Lkl_documentacion_necesaria"), "lb_titulo").Text)
        End Using
    End Sub

    <Fact>
    Public Sub O_resumo_do_programa_nomea_as_plantas_na_nova_lingua()
        Using principal As New Programa
            principal.Novo_proxecto("Obra do programa")
            ' The structural system saved first leaves its levels without areas.
            CType(Programa.Control(principal.Abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado"), "btn_grabar_datos"), Button).PerformClick()
            Dim f As Form = principal.Abrir("lb_anteproyecto", "LinkLabel14")
            ' The language changed with the window open: the summary's floors are named in Galician.
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            Assert.Contains("Planta baixa", Programa.Control(f, "Panel_cons").Controls.OfType(Of Label)().Select(Function(l) l.Text))
            ' And the previous study's link opens it again.
            Assert.Contains("Planta baixa", Programa.Control(principal.Volver_abrir("lb_estudio_previo", "LinkLabel14"), "Panel_cons").Controls.OfType(Of Label)().Select(Function(l) l.Text))
        End Using
    End Sub

    <Fact>
    Public Sub A_orixe_dos_lindes_da_parcela_gardase_ao_pechar()
        Using principal As New Programa
            principal.Novo_proxecto("Obra dos lindes")
            Dim f As Form = principal.Abrir("lb_estudio_previo", "LinkLabel13")
            Programa.Control(f, "tb_linde_N").Text = "Camiño real"
            ProyectoBasicoTests.Premer(f, "btn_grabar_datos")
            ' Who gave the boundary's data, ticked and typed after saving: the window's close box saves it too.
            CType(Programa.Control(f, "ck_norte_1"), CheckBox).Checked = True
            CType(Programa.Control(f, "ck_norte_3"), CheckBox).Checked = True
            Programa.Control(f, "tb_norte_otros").Text = "Catastro"
            f = principal.Volver_abrir("lb_estudio_previo", "LinkLabel13")
            Assert.True(CType(Programa.Control(f, "ck_norte_1"), CheckBox).Checked)
            Assert.Equal("Catastro", Programa.Control(f, "tb_norte_otros").Text)
            Assert.Contains("NORTE:Cami\'f1o real, datos proporcionados por el propietario y Catastro",
                            Programa.Documento(principal.ruta & "/01 Memoria/Expositiva y descriptiva/Proyecto_Basico_datos_finca_esp_gen.rtf"), StringComparison.OrdinalIgnoreCase)
        End Using
    End Sub
End Class
