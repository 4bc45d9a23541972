' Checks the message lookup of IdiomasUtilidades and the language switch in the running program.
' Keys resolve per language, ignore case and surrounding spaces, and give "" when missing; with no
' language given they follow the current culture. pasar_texto_a_texto_rtf escapes accented
' letters. Modal forms are answered by WinForms timers, and the two Programa tests drive the main
' window through menu clicks and check the documents and menus it produces.
Imports Idiomas

Public Class IdiomasTests

    <Fact>
    Public Sub As_mensaxes_saen_no_idioma_escollido()
        Assert.Equal("Proxecto exportado.", IdiomasUtilidades.cargar_mensaxe("144", IdiomasUtilidades.Idiomas.galego))
        Dim espanol As String = IdiomasUtilidades.cargar_mensaxe("144", IdiomasUtilidades.Idiomas.espanol)
        Assert.NotEqual("", espanol)
        Assert.NotEqual("Proxecto exportado.", espanol)
        Assert.Equal("Disponse de informe xeotécnico.", IdiomasUtilidades.cargar_mensaxe("proy_basico_finca_e_entorno_02", IdiomasUtilidades.Idiomas.galego))
    End Sub

    <Fact>
    Public Sub Os_titulos_dos_xestores_de_peches_e_as_negativas_da_exportacion_len_ben()
        ' 142/143 are the closure managers' "(estudo)"/"(obra)" titles; the export asks and refuses with 145, 136, 133, 134.
        For Each idioma As IdiomasUtilidades.Idiomas In {IdiomasUtilidades.Idiomas.espanol, IdiomasUtilidades.Idiomas.galego}
            Assert.Equal("(obra)", IdiomasUtilidades.cargar_mensaxe("143", idioma))
            Dim textos As New HashSet(Of String)
            For Each n As String In {"133", "134", "135", "136", "145"}
                ' HashSet.Add returns False on a repeat, so the five messages must be distinct and
                ' non-empty in each language; the key is passed as the failure message.
                Assert.True(textos.Add(IdiomasUtilidades.cargar_mensaxe(n, idioma)) AndAlso IdiomasUtilidades.cargar_mensaxe(n, idioma) <> "", n)
            Next
        Next
        Assert.Equal("O arquivo xa existe. Desexa substituílo?", IdiomasUtilidades.cargar_mensaxe("145", IdiomasUtilidades.Idiomas.galego))
    End Sub

    <Fact>
    Public Sub A_pregunta_si_non_leva_os_botons_do_idioma_e_devolve_a_resposta()
        Dim botons As String = ""
        Dim reloxo As New Timer With {.Interval = 200}
        AddHandler reloxo.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        Dim fm As Form_mensaxe = TryCast(f, Form_mensaxe)
                                        If fm IsNot Nothing Then
                                            ' Stopped before the click, so the handler acts on one
                                            ' dialog only and does not run again while the form
                                            ' closes.
                                            reloxo.Stop()
                                            botons = fm.btn_aceptar.Text & "/" & fm.btn_cancelar.Text & "/" & fm.btn_cancelar.Visible
                                            fm.btn_aceptar.PerformClick()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        Dim resposta As MsgBoxResult = IdiomasUtilidades.MsgBox_mensaxe("ctrl_recintos_01", IdiomasUtilidades.Idiomas.galego, MsgBoxStyle.YesNo)
        Assert.Equal("Si/Non/True", botons)
        ' Accepting the dialog yields Ok, even though the style asked was YesNo.
        Assert.Equal(MsgBoxResult.Ok, resposta)
    End Sub

    <Fact>
    Public Sub A_clave_busca_sen_mirar_maiusculas_e_sen_idioma_usa_o_de_windows()
        ' The updater asks for keys in other cases and with no language (windows_default).
        Assert.Equal(IdiomasUtilidades.cargar_mensaxe("Titulo", IdiomasUtilidades.Idiomas.galego), IdiomasUtilidades.cargar_mensaxe("TITULO ", IdiomasUtilidades.Idiomas.galego))
        ' With no language given, Galician is expected only when the culture's three-letter code
        ' is "glg"; any other culture falls back to Spanish.
        Dim esperado As IdiomasUtilidades.Idiomas = If(Application.CurrentCulture.ThreeLetterISOLanguageName = "glg", IdiomasUtilidades.Idiomas.galego, IdiomasUtilidades.Idiomas.espanol)
        Assert.Equal(IdiomasUtilidades.cargar_mensaxe("144", esperado), IdiomasUtilidades.cargar_mensaxe("144"))
        Assert.Equal("", IdiomasUtilidades.cargar_mensaxe("non_hai_tal_clave", IdiomasUtilidades.Idiomas.galego))
    End Sub

    <Fact>
    Public Sub O_texto_pasa_a_rtf_cos_acentos_escapados()
        ' ñ and ó become \' escapes of their code page 1252 bytes; Nothing gives "".
        Assert.Equal("a\'f1o cami\'f3n", IdiomasUtilidades.pasar_texto_a_texto_rtf("año camión"))
        Assert.Equal("", IdiomasUtilidades.pasar_texto_a_texto_rtf(Nothing))
    End Sub

    ''' <summary>The text the viewer Visualizar opened last shows, once it has loaded the document.</summary>
    Private Shared Function Visor(ByVal principal As Programa) As String
        ' Takes the most recently opened viewer among the MDI children and reads the text of the
        ' browser's first child control.
        Dim texto As Control = principal.f.MdiChildren.OfType(Of VisualizadorRTF.visualizadorRTF)().Last().Controls.OfType(Of AxSHDocVw.AxWebBrowser)().Single().Controls(0)
        Dim reloxo As Stopwatch = Stopwatch.StartNew()
        ' Pumps messages for up to ten seconds until the document shows; on timeout the text
        ' returned is "", which makes the caller's Contains fail.
        While texto.Text = "" AndAlso reloxo.ElapsedMilliseconds < 10000
            Application.DoEvents()
        End While
        Return texto.Text
    End Function

    <Fact>
    Public Sub Coa_seccion_aberta_o_cambio_de_idioma_leva_o_seu_documento_ao_novo_idioma()
        ' DB-HS 2, 3 and 4 opened in Spanish and shown; after the switch to Galician, Visualizar writes and shows the Galician
        ' document, and the Spanish one keeps its Spanish text.
        Using principal As New Programa
            principal.Novo_proxecto("Obra do cambio de idioma")
            ' Each entry holds the link, the button, the document's base name, and the Spanish and
            ' Galician headings expected in it.
            For Each seccion As String() In {({"Lkl_DB_HS_S2", "btn_Visualizar", "DB_HS_S2", "HS 2. Recogida y", "HS 2. Recollida e"}), ({"Lkl_DB_HS_S3", "Btn_visualizar", "DB_HS_S3", "HS 3. Calidad del aire", "HS 3. Calidade do aire"}), ({"Lkl_DB_HS_S4", "Btn_visualizar", "DB_HS_S4", "HS 4. Suministro de agua", "HS 4. Subministración de auga"})}
                principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
                Dim f As Form = principal.Volver_abrir("lb_proyecto_ejecucion", seccion(0))
                CType(Programa.Control(f, seccion(1)), Button).PerformClick()
                Assert.Contains(seccion(3), Visor(principal))
                principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
                CType(Programa.Control(f, seccion(1)), Button).PerformClick()
                Assert.Contains(seccion(4), Visor(principal))
                ' {0} is filled with "gal" or "esp", so both language versions of a document stay
                ' side by side in the same folder.
                Dim documento As String = Path.Combine(principal.ruta, "01 Memoria", "Justificativa", seccion(2) & "_{0}_gen.rtf")
                ' The file stores accents as escapes, so the Galician heading is compared in its
                ' RTF form.
                Assert.Contains(IdiomasUtilidades.pasar_texto_a_texto_rtf(seccion(4)), Programa.Documento(String.Format(documento, "gal")))
                Assert.Contains(seccion(3), Programa.Documento(String.Format(documento, "esp")))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub O_menu_da_arbore_do_prego_segue_o_cambio_de_idioma()
        ' The specifications' tree window opened in Spanish: after the switch to Galician its tree's menu reads in Galician.
        Using principal As New Programa
            principal.Novo_proxecto("Obra do prego")
            Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "Lkl_PCCTE")
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            ' The context menu is not public, so it is read through reflection once the language
            ' has switched.
            Dim menu As ContextMenu = CType(f.GetType().GetProperty("oContextMenu", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ContextMenu)
            Assert.Equal({"Engadir elemento construtivo", "Eliminar elemento construtivo", "Modificar elemento construtivo", "-", "Subir elemento na lista", "Baixar elemento na lista"}, menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text))
        End Using
    End Sub
End Class
