''' <summary>
''' CrearMemoria's composing windows, opened from the main window's composition menu (lb_composicion_memorias) on a new work
''' whose documents were saved through their own windows.
''' </summary>
Public Class CrearMemoriaTests

    ''' <summary>
    ''' Opens a composition link and presses Crear as the user does, finishing the cover window and closing the
    ''' notice of the saved document, the start's splash and any message (kept in mensaxes).
    ''' </summary>
    Private Shared Function Compor(ByVal programa As Programa, ByVal ligazon As String, Optional ByVal fase As String = Nothing, Optional ByVal portada As List(Of String) = Nothing) As List(Of String)
        Dim mensaxes As New List(Of String)
        ' A closed window may stay among the open forms for another tick: each message is counted once.
        Dim pechadas As New HashSet(Of Form)
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                            If Not f.Visible Then
                                                Continue For
                                            ElseIf TypeOf f Is Crear_Memoria.form_portada Then
                                                reloxo.Stop()
                                                portada?.AddRange({Programa.Control(f, "lb_nombre").Text, Programa.Control(f, "tb_nombre").Text})
                                                CType(Programa.Control(f, "btn_finalizar"), Button).PerformClick()
                                                reloxo.Start()
                                            ElseIf f.Modal Then
                                                If TypeOf f Is Idiomas.Form_mensaxe AndAlso pechadas.Add(f) Then mensaxes.Add(f.Text)
                                                f.Close()
                                            End If
                                        Next
                                    End Sub
            reloxo.Start()
            Dim composicion As Form = programa.Abrir("lb_composicion_memorias", ligazon)
            If fase IsNot Nothing Then CType(Programa.Control(composicion, fase), RadioButton).Checked = True
            CType(Programa.Control(composicion, "btn_Crear_proxecto"), Button).PerformClick()
        End Using
        Return mensaxes
    End Function

    <Fact>
    Public Sub A_memoria_dunha_fase_leva_a_portada_e_os_textos_gardados()
        Using programa As New Programa
            Dim ruta As String = programa.Novo_proxecto("Casa Lugo")
            Dim memoria As String = ruta & "/01 Memoria/memoria_proxecto_basico_esp.rtf"
            ' Nothing saved yet: a notice, and no report.
            Assert.Single(Compor(programa, "Lkl_memoria", "radio_proxecto_basico"))
            Assert.False(IO.File.Exists(memoria))

            Dim traballo As Form = programa.Abrir("lb_proyecto_basico", "LinkLabel12")
            CType(Programa.Control(traballo, "TextControl_011"), controles.TextControl_01).TextControl.Text = "Reforma da cuberta"
            CType(Programa.Control(traballo, "btn_grabar_datos"), Button).PerformClick()
            ' The basic project menu's annex, the waste study, is among the basic project's documents.
            Dim residuos As Form = programa.Abrir("lb_proyecto_basico", "Lkl_Gestion_residuos")
            CType(Programa.Control(residuos, "Radio_Aplicacion_Si"), RadioButton).Checked = True
            CType(Programa.Control(residuos, "Radio_01_asistencia"), RadioButton).Checked = True
            CType(Programa.Control(residuos, "btn_grabar_datos"), Button).PerformClick()
            Assert.Empty(Compor(programa, "Lkl_memoria", "radio_proxecto_basico"))
            Dim texto As String = Programa.Documento(memoria)
            ' The introduction holds the work's address as the new-work window took it, accent and all.
            Assert.Matches("(?s)Proyecto b.*Casa Lugo.*Introducci.*Rúa Nova.*Reforma da cuberta.*Gesti\\'F3n de residuos", texto)
            ' Each value of the introduction under its label; the promoter, not given, prints no line.
            Assert.Matches("Direcci\\'f3n: Rúa Nova\\par", texto)
            Assert.DoesNotContain("Promotor", texto)

            ' The execution project's report holds the DB-HS summary, which holds HS1's document: HS1's facade once.
            Dim hs1 As Form = programa.Abrir("lb_proyecto_ejecucion", "Lkl_DB_HS_S1")
            CType(Programa.Control(hs1, "Radio_P03_01_Si"), RadioButton).Checked = True
            CType(Programa.Control(hs1, "Radio_01_asistencia"), RadioButton).Checked = True
            BD_temporal.Premer(Programa.Control(hs1, "control_fachadas"), "Lkl_Engadir")
            Programa.Control(hs1, "control_fachadas").Controls.Find("Txt_Nome_elemento", True).Last().Text = "Fachada sur"
            CType(Programa.Control(hs1, "btn_Grabar"), Button).PerformClick()
            ' The structural system (CTE) typed and saved is composed in its place, before the DB-HS summary.
            Dim estrutura As Form = programa.Abrir("lb_proyecto_ejecucion", "Lkl_xustificacion_estructura")
            CType(Programa.Control(estrutura, "TextControl_011"), controles.TextControl_01).TextControl.Text = "Formigon armado HA-25"
            CType(Programa.Control(estrutura, "btn_grabar_datos"), Button).PerformClick()
            ' With the old regulation's structural chapter saved too, the CTE chapter follows it under its own title.
            CType(Programa.Control(programa.Abrir("lb_proyecto_ejecucion", "Lkl_Sistema_estructural_derogado"), "btn_grabar_datos"), Button).PerformClick()
            Compor(programa, "Lkl_memoria", "radio_proxecto_execucion")
            texto = Programa.Documento(ruta & "/01 Memoria/memoria_proxecto_execucion_esp.rtf")
            Assert.Single(Text.RegularExpressions.Regex.Matches(texto, "Fachada sur"))
            Assert.Matches("(?s)Formigon armado HA-25.*Fachada sur", texto)
            ' In both execution projects the CTE chapter stands under its title after the old one, and the DB-HS sections not written leave no run of empty lines after HS1's last line
            Compor(programa, "Lkl_memoria", "radio_proxecto_basico_execucion")
            For Each proxecto As String In {texto, Programa.Documento(ruta & "/01 Memoria/memoria_proxecto_basico_execucion_esp.rtf")}
                Assert.Matches("(?s)\{\\b SISTEMA ESTRUCTURAL\}.*\\b Sistema estructural CTE\b.*Formigon armado HA-25", proxecto)
                Assert.Matches("Terminolog\\'EDa\s*\\par\b", proxecto)
                Assert.DoesNotMatch("Terminolog\\'EDa(\s*\\par\b){4}", proxecto)
            Next

            ' In Galician the promoters, entered in the work's agents window, are joined in Galician, on the cover and in the introduction, a typed '&' as typed.
            Dim axentes As Form = programa.Abrir("lb_agentes", "Lkl_Agentes")
            For Each nome As String() In {({"Ana", "Pazos"}), ({"Xan", "Souto & Fillos"})}
                CType(Programa.Control(axentes, "Control_agentes1"), Agentes.Control_agentes).Engadir_elemento(New Agentes.Clase_estructuras_axente.Estructura_axente With {.axente = New Agentes.Agente With {.nombre = nome(0), .apellidos = nome(1), .AgenteLOE_1 = True}})
            Next
            axentes.Close()
            programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            traballo = programa.Volver_abrir("lb_proyecto_basico", "LinkLabel12")
            CType(Programa.Control(traballo, "TextControl_011"), controles.TextControl_01).TextControl.Text = "Reforma da cuberta"
            CType(Programa.Control(traballo, "btn_grabar_datos"), Button).PerformClick()
            Dim portada As New List(Of String)
            Compor(programa, "Lkl_memoria", "radio_proxecto_basico", portada)
            ' The cover window speaks Galician.
            Assert.Equal("Nome do proxecto:", portada(0))
            ' So does the colours' legend its information icon opens.
            Dim lenda As String = Nothing
            Using reloxo As New Timer With {.Interval = 100}
                AddHandler reloxo.Tick, Sub()
                                            For Each x As Form In Application.OpenForms.OfType(Of Crear_Memoria.Form_lenda)().ToArray()
                                                lenda = Programa.Control(x, "Label1").Text
                                                x.Close()
                                            Next
                                        End Sub
                reloxo.Start()
                Programa.Clic(Programa.Control(programa.Abrir("lb_composicion_memorias", "Lkl_memoria"), "Ctrl_informacion_01"))
            End Using
            Assert.Equal("Simboloxía das cores dos documentos:", lenda)
            texto = Programa.Documento(ruta & "/01 Memoria/memoria_proxecto_basico_gal.rtf")
            Assert.Equal(2, Text.RegularExpressions.Regex.Matches(texto, "Ana  Pazos e Xan  Souto & Fillos").Count)
        End Using
    End Sub

    <Fact>
    Public Sub O_indice_de_planos_lista_os_planos_gardados()
        Using programa As New Programa
            Dim ruta As String = programa.Novo_proxecto("Casa Lugo")
            Dim planos As Form = programa.Abrir("lb_proyecto_basico", "LinkLabel9")
            PlanosTests.Engadir_plano(planos, "Situacion")
            PlanosTests.Engadir_plano(planos, "Planta baixa")
            CType(Programa.Control(planos, "btn_grabar_datos"), Button).PerformClick()
            Assert.Empty(Compor(programa, "Lkl_planos"))
            Assert.Matches("(?s)Casa Lugo.*Situacion\\cell\\row .*Planta baixa\\cell\\row", Programa.Documento(ruta & "/01 Memoria/Doc_indice_planos_esp.rtf"))
            ' In Galician the cover and the introduction join the promoters in Galician, a typed '&' as typed.
            BD_temporal.Executar(programa.P(), "INSERT INTO Agentes_LOE (AgenteLOE_1, Nombre, Apellido) VALUES (True, 'Ana', 'Pazos'), (True, 'Xan', 'Souto & Fillos')")
            programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            ' Open when the language changes, it ticks no plan saved only in Spanish, so Crear merges no Spanish file.
            Assert.DoesNotContain(CType(Programa.Control(Application.OpenForms.OfType(Of Crear_Memoria.Form_crear_indice_planos)().Single(), "lst_documentos_seccion"), ListView).Items.Cast(Of ListViewItem)(), Function(i) i.Checked)
            ' Each stage's plans are listed under the plans window's title, in Galician.
            Assert.Contains("Planos do proxecto básico", CType(Programa.Control(Application.OpenForms.OfType(Of Crear_Memoria.Form_crear_indice_planos)().Single(), "lst_documentos_seccion"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            CType(Programa.Control(programa.Volver_abrir("lb_proyecto_basico", "LinkLabel9"), "btn_grabar_datos"), Button).PerformClick()
            Compor(programa, "Lkl_planos")
            Assert.Equal(2, Text.RegularExpressions.Regex.Matches(Programa.Documento(ruta & "/01 Memoria/Doc_indice_planos_gal.rtf"), "Ana  Pazos e Xan  Souto & Fillos").Count)
            ' So does the other documents' composition, once a writing is saved (its warning of empty lists accepted).
            Using reloxo As New Timer With {.Interval = 100}
                AddHandler reloxo.Tick, Sub() Application.OpenForms.OfType(Of Idiomas.Form_mensaxe)().ToList().ForEach(Sub(x) x.btn_aceptar.PerformClick())
                reloxo.Start()
                CType(Programa.Control(programa.Abrir("lb_documentacion", "LinkLb_doc_7"), "btn_grabar"), Button).PerformClick()
            End Using
            Compor(programa, "Lkl_otros_doc")
            Assert.Equal(2, Text.RegularExpressions.Regex.Matches(Programa.Documento(ruta & "/01 Memoria/Doc_otros_documentos_gal.rtf"), "Ana  Pazos e Xan  Souto & Fillos").Count)
            ' Open when the language changes back, it lists the documents in Spanish again, each under its menu's name.
            programa.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
            Dim outros As IEnumerable(Of String) = CType(Programa.Control(Application.OpenForms.OfType(Of Crear_Memoria.Form_crear_otros_documentos)().Single(), "lst_documentos_seccion"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text)
            Assert.Contains("Acta de recepción de edificio terminado", outros)
            Assert.Contains("Final de obra (menor)", outros)
        End Using
    End Sub

    <Fact>
    Public Sub O_indice_de_planos_dunha_obra_sen_descricion_componse()
        Using programa As New Programa
            Dim ruta As String = programa.Novo_proxecto("Casa Lugo")
            ' The work's description and address, never given, are null in the work's data.
            BD_temporal.Executar(programa.P(), "UPDATE datos_proyecto SET descripcion = NULL, direccion = NULL")
            Dim planos As Form = programa.Abrir("lb_proyecto_basico", "LinkLabel9")
            PlanosTests.Engadir_plano(planos, "Situacion")
            CType(Programa.Control(planos, "btn_grabar_datos"), Button).PerformClick()
            Assert.Empty(Compor(programa, "Lkl_planos"))
            Assert.Contains("Situacion\cell\row", Programa.Documento(ruta & "/01 Memoria/Doc_indice_planos_esp.rtf"))
        End Using
    End Sub

    <Fact>
    Public Sub O_libro_do_edificio_leva_os_seus_documentos_gardados()
        Using programa As New Programa
            Dim ruta As String = programa.Novo_proxecto("Casa d'Ana")
            Dim planos As Form = programa.Abrir("lb_final_obra", "Lkl_le_planos")
            PlanosTests.Engadir_plano(planos, "Fachada principal")
            CType(Programa.Control(planos, "btn_grabar_datos"), Button).PerformClick()
            Dim portada As New List(Of String)
            Assert.Empty(Compor(programa, "Lkl_libro_edificio", portada:=portada))
            ' The cover window shows the work's name as typed.
            Assert.Equal("Casa d'Ana", portada(1))
            Assert.Matches("(?s)Libro del edificio.*Casa d'Ana.*Fachada principal", Programa.Documento(ruta & "/01 Memoria/memoria_libro_del_edificio_esp.rtf"))
            ' In Galician the cover and the introduction join the promoters in Galician, a typed '&' as typed.
            BD_temporal.Executar(programa.P(), "INSERT INTO Agentes_LOE (AgenteLOE_1, Nombre, Apellido) VALUES (True, 'Ana', 'Pazos'), (True, 'Xan', 'Souto & Fillos')")
            programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            CType(Programa.Control(programa.Volver_abrir("lb_final_obra", "Lkl_le_planos"), "btn_grabar_datos"), Button).PerformClick()
            Compor(programa, "Lkl_libro_edificio")
            Assert.Equal(2, Text.RegularExpressions.Regex.Matches(Programa.Documento(ruta & "/01 Memoria/memoria_libro_del_edificio_gal.rtf"), "Ana  Pazos e Xan  Souto & Fillos").Count)
        End Using
    End Sub

    ''' <summary>The composition tables name their sections by message keys: the section row and its title show the message.</summary>
    <Fact>
    Public Sub A_composicion_do_libro_do_edificio_nomea_a_seccion()
        Using programa As New Programa
            programa.Novo_proxecto("Casa Lugo")
            Dim composicion As Form = programa.Abrir("lb_composicion_memorias", "Lkl_libro_edificio")
            Dim seccions As ListView = CType(Programa.Control(composicion, "lst_seccions"), ListView)
            Assert.Equal("Libro del edificio", seccions.Items(0).Text)
            seccions.Items(0).Selected = True
            Assert.Equal("Libro del edificio", Programa.Control(composicion, "lbl_titulo_seccion").Text)
            ' Its LOE acts are listed under their titles, in Galician in Galician, its other documents under their menu's names.
            Assert.Contains("Acta de recepción de edificio terminado", CType(Programa.Control(composicion, "lst_documentos_seccion"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            Assert.Contains("Instrucciones de uso y mantenimiento", CType(Programa.Control(composicion, "lst_documentos_seccion"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            ' The report's composition, open when the language changes, lists the sections as it lists them opened anew.
            Dim seccions_de As Func(Of Form, String()) = Function(x As Form)
                                                              CType(Programa.Control(x, "radio_proxecto_basico"), RadioButton).Checked = True
                                                              Return CType(Programa.Control(x, "lst_seccions"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
                                                          End Function
            Dim memoria As Form = programa.Abrir("lb_composicion_memorias", "Lkl_memoria")
            Dim en_espanol As String() = seccions_de(memoria)
            CType(Programa.Control(memoria, "lst_seccions"), ListView).Items(0).Selected = True
            ' Its documents are listed under the names the stage menus give them.
            Assert.Contains("Definición, finalidad del trabajo y usos", CType(Programa.Control(memoria, "lst_documentos_seccion"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            programa.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            ' The chosen section's documents panel closes, as in a window opened anew.
            Assert.False(Programa.Control(memoria, "TransPanel2").Visible)
            Dim tras_cambio As String() = CType(Programa.Control(memoria, "lst_seccions"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
            ' Its phase's title as well.
            Assert.Equal("Proxecto básico", Programa.Control(memoria, "lb_titulo_proxecto").Text)
            CType(Programa.Control(memoria, "lst_seccions"), ListView).Items(0).Selected = True
            Assert.Contains("Definición, finalidade do traballo e usos", CType(Programa.Control(memoria, "lst_documentos_seccion"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            Assert.Equal(seccions_de(programa.Volver_abrir("lb_composicion_memorias", "Lkl_memoria")), tras_cambio)
            Assert.NotEqual(en_espanol, tras_cambio)
            composicion = programa.Volver_abrir("lb_composicion_memorias", "Lkl_libro_edificio")
            CType(Programa.Control(composicion, "lst_seccions"), ListView).Items(0).Selected = True
            Assert.Contains("Acta de Recepción Parcial de Obras de Edificación, correspondente a fases rematadas", CType(Programa.Control(composicion, "lst_documentos_seccion"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            ' Open when the language changes back, it lists them in Spanish again.
            programa.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
            Assert.False(Programa.Control(composicion, "TransPanel2").Visible)
            CType(Programa.Control(composicion, "lst_seccions"), ListView).Items(0).Selected = True
            Assert.Contains("Acta de recepción de edificio terminado", CType(Programa.Control(composicion, "lst_documentos_seccion"), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
        End Using
    End Sub
    <Fact>
    Public Sub Os_datos_da_obra_con_comiñas_imprímense_como_se_escribiron()
        Using programa As New Programa
            Dim ruta As String = programa.Novo_proxecto("Casa Lugo")
            ' Name and description typed in the work data window, with quotes and an apostrophe.
            For Each dato As String() In {New String() {"MenuItemObraDatosNome", "txt_nome_proxecto", "Casa ""Lar"" & <1>"},
                                          New String() {"MenuItemObraDatosDescripcion", "txt_descripcion_proxecto", "Reforma d'Ana ""xa"""}}
                programa.Menu_modal(dato(0), Sub(x As Form)
                                                 Programa.Control(x, dato(1)).Text = dato(2)
                                                 CType(Programa.Control(x, "btn_aceptar"), Button).PerformClick()
                                             End Sub)
            Next
            CType(Programa.Control(programa.Abrir("lb_proyecto_basico", "LinkLabel12"), "btn_grabar_datos"), Button).PerformClick()
            Compor(programa, "Lkl_memoria", "radio_proxecto_basico")
            Dim texto As String = Programa.Documento(ruta & "/01 Memoria/memoria_proxecto_basico_esp.rtf")
            ' The cover prints the name once quoted; the introduction the description's quotes as quotes.
            Assert.Contains("\fs28 Casa ""Lar"" & <1>\par", texto)
            Assert.Contains("Descripci\'f3n: Reforma d\'92Ana \'94xa\'94\par", texto)
        End Using
    End Sub

    ''' <summary>Runs proba on a new work, the program reading a copy of its catalog changed by sql.</summary>
    Private Shared Sub Co_catalogo(ByVal sql As String, ByVal proba As Action(Of Programa))
        Dim campo As FieldInfo = GetType(WindowsApplication3.frmPrincipal).Assembly.GetType("WindowsApplication3.var_global").GetField("oConexion_CAT")
        Dim cat As Object = campo.GetValue(Nothing)
        campo.SetValue(Nothing, BD_temporal.Copia("CAT.mdb", sql))
        Try
            Using programa As New Programa
                programa.Novo_proxecto("Casa Lugo")
                proba(programa)
            End Using
        Finally
            campo.SetValue(Nothing, cat)
        End Try
    End Sub

    <Fact>
    Public Sub O_libro_do_edificio_sen_documentos_para_o_colexio_abre_baleiro()
        ' Every document of the book is for another college: the window opens with no section, and Crear tells there is nothing.
        Co_catalogo("UPDATE Documentos_libro_del_edificio SET colexios = '99'", Sub(programa As Programa)
                                                                                    Assert.Empty(CType(Programa.Control(programa.Abrir("lb_composicion_memorias", "Lkl_libro_edificio"), "lst_seccions"), ListView).Items)
                                                                                    Assert.Single(Compor(programa, "Lkl_libro_edificio"))
                                                                                End Sub)
    End Sub

    <Fact>
    Public Sub Os_documentos_sen_titulo_no_idioma_quedan_fora_das_composicions()
        ' The reception act (47) and the book's plans (124) have no Spanish title: the book, the plans and the other documents list the rest.
        Co_catalogo("DELETE FROM Documentos WHERE Id_form IN (47, 124) AND Id_idioma = 0", Sub(programa As Programa)
                                                                                                 Dim libro As Form = programa.Abrir("lb_composicion_memorias", "Lkl_libro_edificio")
                                                                                                 CType(Programa.Control(libro, "lst_seccions"), ListView).Items(0).Selected = True
                                                                                                 Assert.Equal(11, CType(Programa.Control(libro, "lst_documentos_seccion"), ListView).Items.Count)
                                                                                                 Assert.Single(Compor(programa, "Lkl_libro_edificio"))
                                                                                                 Assert.Equal(4, CType(Programa.Control(programa.Abrir("lb_composicion_memorias", "Lkl_planos"), "lst_documentos_seccion"), ListView).Items.Count)
                                                                                                 Assert.Equal(18, CType(Programa.Control(programa.Abrir("lb_composicion_memorias", "Lkl_otros_doc"), "lst_documentos_seccion"), ListView).Items.Count)
                                                                                             End Sub)
    End Sub

    <Fact>
    Public Sub A_memoria_sen_titulo_dun_documento_lista_os_demais()
        ' The definition of the work (12) has no Spanish title: the basic project's section lists the rest, and Crear tells nothing is saved.
        Co_catalogo("DELETE FROM Documentos WHERE Id_form = 12 AND Id_idioma = 0", Sub(programa As Programa)
                                                                                        Dim memoria As Form = programa.Abrir("lb_composicion_memorias", "Lkl_memoria")
                                                                                        CType(Programa.Control(memoria, "radio_proxecto_basico"), RadioButton).Checked = True
                                                                                        CType(Programa.Control(memoria, "lst_seccions"), ListView).Items(0).Selected = True
                                                                                        Assert.Equal(18, CType(Programa.Control(memoria, "lst_documentos_seccion"), ListView).Items.Count)
                                                                                        Assert.Single(Compor(programa, "Lkl_memoria", "radio_proxecto_basico"))
                                                                                    End Sub)
    End Sub
End Class
