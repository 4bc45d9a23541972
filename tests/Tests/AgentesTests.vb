''' <summary>
''' Tests the agents module's windows and storage against temporary copies of Access databases. Each
''' test copies a template .mdb through BD_temporal, seeds rows with SQL, drives the real forms by
''' finding controls by name and clicking them, and then reads the tables back to check what was
''' written. Clicking a button that shows a modal window blocks until that window closes, so those
''' tests start a WinForms Timer first. Its Tick runs on the UI message loop, which keeps turning
''' inside the modal window, and there it answers or closes whatever Application.OpenForms holds.
''' Premer_boton and Axentes_do_estudo are helpers shared by several tests.
''' </summary>
Public Class AgentesTests

    <Fact>
    Public Sub Os_axentes_do_proxecto_cargan_e_gardanse_ao_pechar()
        ' The template is copied and the INSERT is run on the copy, so one agent exists before the
        ' form loads. The same connection is read again after the form is disposed.
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Agentes_LOE (Nombre, Apellido) VALUES ('Xoan', 'Pena')")
        Using f As New Agentes.Form_axentes_xestion_proxecto
            f.ConexionPrincipal = p
            ' Loading reports success as True, and the seeded row becomes the list's first
            ' element.
            Assert.True(f.Cargar_os_axentes_da_bd_na_lista())
            ' Controls.Find with True also searches nested containers. Taking element (0) throws
            ' if no control has that name.
            Dim lista As Agentes.Control_agentes = CType(f.Controls.Find("Control_agentes1", True)(0), Agentes.Control_agentes)
            Assert.Equal("Xoan", lista.Elementos(0).axente.nombre)

            ' The wrapped Agente is not created with the structure, so it is made before any of
            ' its fields are set.
            Dim nova As New Agentes.Clase_estructuras_axente.Estructura_axente
            nova.axente = New Agentes.Agente
            nova.axente.nombre = "Ana"
            ' The apostrophe checks that saving does not break on a quote inside a value.
            nova.axente.apellidos = "O'Neill"
            ' Ticking the first LOE role makes this agent valid, so it is one of the two rows
            ' expected after closing.
            nova.axente.AgenteLOE_1 = True
            lista.Engadir_elemento(nova)
            ' An agent with no LOE role ticked is not valid, and is not saved.
            Dim sen_papel As New Agentes.Clase_estructuras_axente.Estructura_axente
            sen_papel.axente = New Agentes.Agente
            sen_papel.axente.nombre = "Breixo"
            lista.Engadir_elemento(sen_papel)
            ' The form is shown so that Close goes through its closing events, which is where the
            ' list is written to the table.
            f.Show()
            f.Close()
        End Using
        ' ORDER BY Nombre fixes which row is 0 and which is 1. A count of 2 (the seeded agent plus
        ' the valid new one) confirms that the agent with no role was skipped.
        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Nombre, Apellido, AgenteLOE_1 FROM Agentes_LOE ORDER BY Nombre")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("Ana", t.Rows(0)("Nombre"))
        Assert.Equal("O'Neill", t.Rows(0)("Apellido"))
        ' The Yes/No column comes back as an Object, so CBool converts it before the check.
        Assert.True(CBool(t.Rows(0)("AgenteLOE_1")))
        Assert.Equal("Xoan", t.Rows(1)("Nombre"))
    End Sub

    <Fact>
    Public Sub Un_axente_quitado_da_lista_borrase_da_taboa()
        ' Two agents are seeded, and the second one loads as element 1.
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Agentes_LOE (Nombre) VALUES ('Xoan')",
            "INSERT INTO Agentes_LOE (Nombre) VALUES ('Breixo')")
        Using f As New Agentes.Form_axentes_xestion_proxecto
            f.ConexionPrincipal = p
            f.Cargar_os_axentes_da_bd_na_lista()
            Dim lista As Agentes.Control_agentes = CType(f.Controls.Find("Control_agentes1", True)(0), Agentes.Control_agentes)
            ' The second element is kept, the list is emptied, and only that element is added
            ' back. Closing then sees a list without the first agent and must delete its row.
            Dim queda As Agentes.Clase_estructuras_axente.Estructura_axente = lista.Elementos(1)
            lista.Valeirar_control()
            lista.Engadir_elemento(queda)
            f.Show()
            f.Close()
        End Using
        Dim t As DataTable = BD_temporal.Ler(p, "SELECT Nombre FROM Agentes_LOE")
        ' Exactly one row is left, and it is the agent that was kept.
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("Breixo", t.Rows(0)("Nombre"))
    End Sub
    <Fact>
    Public Sub A_ficha_dun_axente_recolle_os_seus_datos_e_o_concello_da_provincia()
        ' Only the CAT database is copied, and it supplies the provinces and municipalities that
        ' fill the card's combo boxes.
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb")
        ' The connection is given both to the constructor and to Conexion_CAT, as this test does.
        Using f As New Agentes.Form_axentes_datos(cat)
            f.Conexion_CAT = cat
            ' The card is shown before it is filled, so its combo boxes are loaded and their
            ' selection events fire.
            f.Show()
            f.Controls.Find("TextNIF", True)(0).Text = "12345678Z"
            f.Controls.Find("TextNombre", True)(0).Text = "Rosalia"
            Dim provincias As ComboBox = CType(f.Controls.Find("cbProvincias", True)(0), ComboBox)
            ' Choosing a province refills the municipality combo from CAT, and this template
            ' yields two entries for it.
            provincias.SelectedItem = "Pontevedra"
            Dim concellos As ComboBox = CType(f.Controls.Find("cbMunicipios", True)(0), ComboBox)
            Assert.Equal(2, concellos.Items.Count)
            concellos.SelectedItem = "Vigo"
            ' Aceptar closes with OK and moves the typed fields into f.Axente, which the checks
            ' below read.
            CType(f.Controls.Find("Btn_aceptar", True)(0), Button).PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.Equal("Rosalia", f.Axente.axente.nombre)
            Assert.Equal("12345678Z", f.Axente.axente.dni_nif)
            Assert.Equal("Pontevedra", f.Axente.axente.provincia)
            Assert.Equal("Vigo", f.Axente.axente.municipio)
        End Using
    End Sub

    <Fact>
    Public Sub Os_axentes_dun_documento_gardanse_por_control_e_volven_a_el()
        ' Each Agentes_Documentos_LOE row ties an agent id to a control name and a document name.
        ' The seeded row ties agent 2 to the builder list of the same document.
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb",
            "INSERT INTO Agentes_LOE (Nombre) VALUES ('Xoan')",
            "INSERT INTO Agentes_LOE (Nombre) VALUES ('Breixo')",
            "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) VALUES (2, 'lista_construtor', 'Frm_doc')")
        ' A one-element array whose element needs no New. Only its axente field receives an
        ' object.
        Dim axentes(0) As Agentes.Clase_estructuras_axente.Estructura_axente
        axentes(0).axente = New Agentes.Agente
        ' Only the id is set, because the link row stores id_agente. Id 1 is taken to be the first
        ' agent seeded in the fresh copy.
        axentes(0).axente.id = 1
        ' Writes the links of control lista_promotor in document Frm_doc to the given table.
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_Documentos_LOE", "lista_promotor", "Frm_doc", axentes, p)

        ' The control's Name is what Cargar_datos_lista_axentes matches against nom_control, so it
        ' must be set before loading.
        Dim promotor As New Agentes.Control_lista_axentes
        promotor.Name = "lista_promotor"
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_Documentos_LOE", promotor, "Frm_doc", p)
        ' One element comes back, filled with the seeded agent's name from Agentes_LOE, although
        ' only its id was saved.
        Assert.Equal(1, promotor.Elementos.Length)
        Assert.Equal("Xoan", promotor.Elementos(0).axente.nombre)
        ' The other control's list of the same document stays as it was.
        Dim construtor As New Agentes.Control_lista_axentes
        construtor.Name = "lista_construtor"
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_Documentos_LOE", construtor, "Frm_doc", p)
        Assert.Equal("Breixo", construtor.Elementos(0).axente.nombre)
    End Sub
    <Fact>
    Public Sub O_documento_do_promotor_garda_os_promotores_e_nomeaos()
        ' Programa is disposed by Using at the end, and every step below runs on the project
        ' created here.
        Using principal As New Programa
            principal.Novo_proxecto("Obra do promotor")
            ' Abrir is given two control names and returns the form it opened. This one holds the
            ' promoter list and the Grabar button.
            Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel11")
            Dim promotor As New Agentes.Clase_estructuras_axente.Estructura_axente
            promotor.axente = New Agentes.Agente
            promotor.axente.nombre = "Xoan"
            promotor.axente.apellidos = "Argüelles"
            promotor.axente.municipio = "Lugo"
            ' An address holding XML- and RTF-sensitive characters, checked later in the generated
            ' document.
            promotor.axente.direccion = "Praza & Sol <1>"
            CType(Programa.Control(f, "Control_lista_axentes1"), Agentes.Control_lista_axentes).Engadir_elemento(promotor)
            ' A message box (a document not written) is closed, so the test fails rather than hangs.
            Using reloxo As New Timer With {.Interval = 100}
                AddHandler reloxo.Tick, Sub()
                                            For Each x As Form In Application.OpenForms.Cast(Of Form)().Where(Function(m) m.Modal).ToArray()
                                                x.Close()
                                            Next
                                        End Sub
                reloxo.Start()
                ' Grabar is expected to write the promoter table, record the form's state and
                ' generate the RTF document checked below.
                CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()
            End Using
            Assert.Equal("Xoan", BD_temporal.Ler(principal.P(), "SELECT Nombre FROM Form_axente_promotor_Tpromotor").Rows(0)(0))
            ' One estados row with ID_FORM 11 and ESTADO 1 is expected after Grabar.
            Assert.Equal(1, BD_temporal.Ler(principal.P(), "SELECT * FROM estados WHERE ID_FORM = 11 AND ESTADO = 1").Rows.Count)
            ' The shipped template of form 11 (CAT's Documentos row) names the promoters, in the document's code page.
            Assert.Contains("D. Xoan Argüelles", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Expositiva y descriptiva", "axente_promotor_esp_gen.rtf")))
            ' The bold heading followed by two paragraph breaks, exactly as it appears in the RTF
            ' text.
            Assert.Contains("{\b Promotor del encargo}\par\par", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Expositiva y descriptiva", "axente_promotor_esp_gen.rtf")))
            ' An address holding "&" or "<" is printed as written.
            Assert.Contains("domicilio en :Praza & Sol <1>, ", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Expositiva y descriptiva", "axente_promotor_esp_gen.rtf")))
            ' In Galician the promoter's address is joined in Galician.
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            ' The form is reopened after switching language, so its labels are read again, and the
            ' Galician Engadir confirms this.
            f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel11")
            Assert.Equal("Engadir", Programa.Control(f, "Lkl_Engadir").Text.Trim())
            CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()
            ' In Galician the output goes to the _gal_ file instead of the _esp_ one.
            Assert.Contains(", e domicilio en :", Programa.Documento(IO.Path.Combine(principal.ruta, "01 Memoria", "Expositiva y descriptiva", "axente_promotor_gal_gen.rtf")))
            ' A promoter added through the list (its Engadir marks it changed) is kept when the window is closed without Grabar.
            Dim lista As Agentes.Control_lista_axentes = CType(Programa.Control(principal.Volver_abrir("lb_proyecto_basico", "LinkLabel11"), "Control_lista_axentes1"), Agentes.Control_lista_axentes)
            promotor.axente = New Agentes.Agente
            promotor.axente.nombre = "Breixo"
            lista.Engadir_elemento(promotor)
            ' Modificado is set here as well as by Engadir_elemento.
            lista.Modificado = True
            ' Reopening replaces the window without Grabar. Two rows read afterwards show that the
            ' second promoter reached the table.
            lista = CType(Programa.Control(principal.Volver_abrir("lb_proyecto_basico", "LinkLabel11"), "Control_lista_axentes1"), Agentes.Control_lista_axentes)
            Assert.Equal(2, BD_temporal.Ler(principal.P(), "SELECT Nombre FROM Form_axente_promotor_Tpromotor").Rows.Count)
            ' After Grabar, a promoter added and another removed in the same window are kept when it is closed without Grabar.
            promotor.axente = New Agentes.Agente
            promotor.axente.nombre = "Uxía"
            lista.Engadir_elemento(promotor)
            lista.Modificado = True
            ' Grabar is clicked on the form that principal.f reports as current, which is the
            ' window just reopened.
            CType(Programa.Control(principal.f.m_frm_actual, "btn_grabar_datos"), Button).PerformClick()
            Dim eliminar As LinkLabel = CType(Programa.Control(lista, "Lkl_Eliminar"), LinkLabel)
            ' OnLinkClicked is protected, so it is called through reflection with the link's first
            ' Link to raise LinkClicked as a user click would.
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(eliminar, New Object() {New LinkLabelLinkClickedEventArgs(eliminar.Links(0))})
            principal.Volver_abrir("lb_proyecto_basico", "LinkLabel11")
            ' The two earlier promoters are read in that order after reopening, so the removal
            ' made after Grabar was also saved on closing.
            Assert.Equal({"Xoan", "Breixo"}, BD_temporal.Ler(principal.P(), "SELECT Nombre FROM Form_axente_promotor_Tpromotor").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        End Using
    End Sub
    <Fact>
    Public Sub Os_axentes_do_estudo_amosanse_e_os_importados_dunha_obra_engadense_ao_pechar()
        Using principal As New Programa
            For Each nome As String In {"Estudio Ares", "Estudio Brea"}
                ' Two agents with role 2 go into the study's general database, principal.xeral.
                BD_temporal.Executar(principal.xeral, "INSERT INTO Agentes_LOE (Nombre, AgenteLOE_2) VALUES (?, ?)", nome, True)
            Next
            ' Novo_proxecto returns the work's folder, and escoller_obra puts it into the folder
            ' dialog.
            Dim obra As String = principal.Novo_proxecto("Obra dos axentes")
            For Each nome As String In {"Obra Castro", "Obra Dopazo"}
                BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_LOE (Nombre, AgenteLOE_1) VALUES (?, ?)", nome, True)
            Next
            ' Importar: the work's folder chosen in the folder dialog, both its agents ticked; the window saves on closing.
            ' A step is asked at every tick until it has started (Mono drops what a window gets while the start's splash stands), and runs once.
            Dim empezados As New HashSet(Of Form)
            ' BeginInvoke queues the step on the form's thread. HashSet.Add returns False for a
            ' form already started, so a step queued at several ticks runs only once per form.
            Dim unha_vez As Action(Of Form, Action) = Sub(x As Form, paso As Action) x.BeginInvoke(New Action(Sub() If empezados.Add(x) Then paso()))
            Dim importado As Boolean = False
            ' Mono's folder dialog: a form whose owner is the FolderBrowserDialog the window made.
            Dim escoller_obra As Action(Of Form) = Sub(x As Form)
                                                       ' The owner field is read through reflection.
                                                       ' TryCast gives Nothing for any other form, so the
                                                       ' Return leaves that form alone.
                                                       Dim dialogo As FolderBrowserDialog = TryCast(x.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(x), FolderBrowserDialog)
                                                       If dialogo Is Nothing Then Return
                                                       dialogo.SelectedPath = obra
                                                       ' The path is set first and then the dialog's
                                                       ' private OK button is clicked, so the chosen folder
                                                       ' is what the window reads.
                                                       CType(GetType(FolderBrowserDialog).GetField("okButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogo), Button).PerformClick()
                                                   End Sub
            ' The callback runs for each modal form. The study window is closed once feito returns
            ' True, here after the import click has run.
            Dim amosados As List(Of String) = Axentes_do_estudo(principal,
                Sub(x As Form)
                    If TypeOf x Is Agentes.Form_xestion_axentes_estudo Then
                        unha_vez(x, Sub()
                                        Premer_boton(x, "Btn_importar")
                                        importado = True
                                    End Sub)
                    ElseIf TypeOf x Is Agentes.Form_carga_proxecto Then
                        unha_vez(x, Sub()
                                        Premer_boton(x, "btn_buscar")
                                        ' btn_buscar brings up the folder dialog, which the Else
                                        ' branch answers, and Button1 then confirms the chosen
                                        ' work.
                                        Premer_boton(x, "Button1")
                                    End Sub)
                    ElseIf TypeOf x Is Agentes.Form_importar_axentes_proxecto Then
                        ' Find returns every nested control named Ckb_01, and ticking all of them
                        ' selects both of the work's agents.
                        For Each c As CheckBox In x.Controls.Find("Ckb_01", True)
                            c.Checked = True
                        Next
                        Premer_boton(x, "Btn_aceptar")
                    Else
                        escoller_obra(x)
                    End If
                End Sub, Function() importado)
            ' The names are read when the study window first opens, before the import, so only the
            ' two study agents appear.
            Assert.Equal({"Estudio Ares", "Estudio Brea"}, amosados)
            ' The work's agents window in a Spanish work asks Eliminar in Spanish.
            Dim proxecto As Form = principal.Abrir("lb_agentes", "Lkl_Agentes")
            ' _controis is the private array of item controls. Its first item is selected through
            ' reflection, because Btn_eliminar acts on the selected item.
            CType(GetType(Agentes.Control_agentes).GetField("_controis", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Programa.Control(proxecto, "Control_agentes1")), Agentes.Control_agentes_item())(0).Seleccionado = True
            ' Avisos runs the click and returns the message texts it showed, here only the Spanish
            ' confirmation.
            Assert.Equal({"¿Está seguro de eliminar al agente seleccionado?"}, CTE_HETests.Avisos(Sub() Premer_boton(proxecto, "Btn_eliminar")))
            ' In Galician the window and the agent's card it opens with Crear speak Galician.
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            Dim textos As New List(Of String)
            ' The first tick on the study window reads its title and four control texts and then
            ' clicks Crear. The card that opens adds two labels and is cancelled, and seven texts
            ' end the run.
            amosados = Axentes_do_estudo(principal, Sub(x As Form)
                                                        If TypeOf x Is Agentes.Form_axentes_datos Then
                                                            textos.Add(Programa.Control(x, "LabelNombre").Text)
                                                            textos.Add(Programa.Control(x, "Label4").Text)
                                                            Premer_boton(x, "Btn_cancelar")
                                                        ElseIf TypeOf x Is Agentes.Form_xestion_axentes_estudo AndAlso textos.Count = 0 Then
                                                            x.BeginInvoke(New Action(Sub()
                                                                                         ' A second queued call, made before the first one
                                                                                         ' ran, finds textos filled and returns, so Crear is
                                                                                         ' clicked only once.
                                                                                         If textos.Count > 0 Then Return
                                                                                         textos.Add(x.Text)
                                                                                         For Each nome As String In {"Lbl_nome_zona_de_risco_especial", "ck_AxenteLOE_3", "Btn_crear", "Btn_importar"}
                                                                                             textos.Add(Programa.Control(x, nome).Text)
                                                                                         Next
                                                                                         Premer_boton(x, "Btn_crear")
                                                                                     End Sub))
                                                        End If
                                                    End Sub, Function() textos.Count = 7)
            Assert.Equal({"Xestión dos axentes do estudo", "Axente", "Construtor", "Crear axente", "Importar axentes ao estudo da base de datos dun proxecto"}, textos.Take(5))
            Assert.Equal("Nome (*)", textos(5))
            Assert.Equal("Nota: Os campos marcados cun asterisco (*) son de cumprimentación obrigatoria", textos(6))
            ' The study now lists its two agents followed by the two imported from the work.
            Assert.Equal({"Estudio Ares", "Estudio Brea", "Obra Castro", "Obra Dopazo"}, amosados)
            ' Four rows in the general database confirm the import was saved when the window
            ' closed.
            Assert.Equal(4, BD_temporal.Ler(principal.xeral, "SELECT Nombre FROM Agentes_LOE").Rows.Count)

            ' The work's agents window, and the study's import dialog it opens, in Galician too.
            proxecto = principal.Abrir("lb_agentes", "Lkl_Agentes")
            textos = New List(Of String) From {Programa.Control(proxecto, "Btn_editar").Text}
            Using reloxo As New Timer With {.Interval = 100}
                AddHandler reloxo.Tick, Sub()
                                            For Each x As Form In Application.OpenForms.OfType(Of Agentes.Form_importar_axentes_estudo)().ToArray()
                                                ' The three labels are read only on the first tick
                                                ' that finds the dialog, and each tick closes it.
                                                If textos.Count = 1 Then textos.AddRange({"Lbl_titulo", "Groupb1", "Ckb_02"}.Select(Function(n) Programa.Control(x, n).Text))
                                                x.Close()
                                            Next
                                        End Sub
                reloxo.Start()
                Premer_boton(proxecto, "Btn_importar")
            End Using
            ' The texts are the button's text followed by the three labels of the import dialog.
            Assert.Equal({"Editar axente", "Axentes do estudo", "Tipo de axente", "Proxectista"}, textos)
            ' Eliminar asks in Galician too; answered Non, the agent stays. With no agents in the study, Importar says so in Galician.
            Dim lista As Agentes.Control_agentes = CType(Programa.Control(proxecto, "Control_agentes1"), Agentes.Control_agentes)
            CType(GetType(Agentes.Control_agentes).GetField("_controis", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(lista), Agentes.Control_agentes_item())(0).Seleccionado = True
            Dim avisos As New List(Of String)
            ' Each message read once: one still closing is met again on the next tick.
            Dim lidas As New List(Of Form)
            Using reloxo As New Timer With {.Interval = 100}
                AddHandler reloxo.Tick, Sub()
                                            For Each x As Form In Application.OpenForms.OfType(Of Idiomas.Form_mensaxe)().ToArray()
                                                ' The message is joined with its two button texts
                                                ' into one string.
                                                If Not lidas.Contains(x) Then avisos.Add(String.Join(" ", {"lbl_mensaxe", "btn_aceptar", "btn_cancelar"}.Select(Function(n) Programa.Control(x, n).Text)))
                                                lidas.Add(x)
                                                x.Close()
                                            Next
                                        End Sub
                reloxo.Start()
                Premer_boton(proxecto, "Btn_eliminar")
                ' All study agents are deleted between the two clicks, so Importar finds none to
                ' offer.
                BD_temporal.Executar(principal.xeral, "DELETE FROM Agentes_LOE")
                Premer_boton(proxecto, "Btn_importar")
            End Using
            ' The box is closed without any button, which is handled as Non, and both agents stay
            ' in the list.
            Assert.Equal("Está seguro de eliminar o axente seleccionado? Si Non", avisos(0))
            Assert.StartsWith("Non hai ningún axente creado na base de datos do estudo.", avisos(1))
            Assert.Equal(2, lista.Elementos.Length)
            ' A work of an older version chosen in the study's Importar: the notice that it must be updated is in Galician too.
            BD_temporal.Executar(principal.P(), "UPDATE Datos_Proyecto SET version = '2.0.40'")
            Dim aviso As String = Nothing
            Axentes_do_estudo(principal, Sub(x As Form)
                                             If TypeOf x Is Agentes.Form_xestion_axentes_estudo Then
                                                 unha_vez(x, Sub() Premer_boton(x, "Btn_importar"))
                                             ElseIf TypeOf x Is Agentes.Form_carga_proxecto Then
                                                 unha_vez(x, Sub()
                                                                 Premer_boton(x, "btn_buscar")
                                                                 Premer_boton(x, "Button1")
                                                             End Sub)
                                             ElseIf TypeOf x Is Idiomas.Form_mensaxe Then
                                                 ' Only the message label is read, and closing the
                                                 ' box lets the flow go on to the closing check.
                                                 aviso = CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text
                                                 x.Close()
                                             Else
                                                 escoller_obra(x)
                                             End If
                                         End Sub, Function() aviso IsNot Nothing)
            Assert.Equal("A versión 2.0.40 do proxecto é inferior á versión 2.0.41 do programa, para poder importar axentes deste proxecto debe actualizalo", aviso)
        End Using
    End Sub

    ''' <summary>Opens Estudo > Axentes > Xestión, works its modal windows with traballar and closes it once feito; the agents it showed on opening.</summary>
    Private Shared Function Axentes_do_estudo(ByVal principal As Programa, ByVal traballar As Action(Of Form), ByVal feito As Func(Of Boolean)) As List(Of String)
        ' Holds the names read from the study window.
        Dim amosados As New List(Of String)
        principal.Menu_modal("MenuItemEstudoAxentesXestion",
            Sub(x As Form)
                ' The names are read only while the list is empty, so later ticks on the same
                ' window add none.
                If TypeOf x Is Agentes.Form_xestion_axentes_estudo AndAlso amosados.Count = 0 Then
                    For Each axente As Agentes.Clase_estructuras_axente.Estructura_axente In CType(Programa.Control(x, "Control_agentes1"), Agentes.Control_agentes).Elementos
                        amosados.Add(axente.axente.nombre)
                    Next
                End If
                traballar(x)
                ' Closed at every tick: a Close Mono drops while the start's splash stands is asked again.
                If TypeOf x Is Agentes.Form_xestion_axentes_estudo AndAlso feito() Then x.Close()
            End Sub)
        Return amosados
    End Function

    <Fact>
    Public Sub O_dialogo_de_engadir_axentes_avisa_do_limite_na_sua_lingua()
        Using principal As New Programa
            principal.Novo_proxecto("Obra do limite")
            For Each nome As String In {"Uxía", "Brais"}
                BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_LOE (Nombre, AgenteLOE_2) VALUES (?, ?)", nome, True)
            Next
            ' The certificate's client list takes one agent: ticking a second one in its Engadir dialog warns, in the dialog's language.
            Dim aviso As String = Nothing
            ' Each dialog shown is ticked once; a Close Mono dropped (the dialog not yet ready) is tried again on a later tick.
            Dim marcada As Form = Nothing
            Dim marcou As Boolean = False
            Using reloxo As New Timer With {.Interval = 100}
                AddHandler reloxo.Tick, Sub()
                                            For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                If TypeOf x Is Idiomas.Form_mensaxe Then
                                                    aviso = CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text
                                                    x.Close()
                                                ElseIf TypeOf x Is Agentes.Form_engadir_axentes_proxecto AndAlso x.Visible AndAlso x.Enabled Then
                                                    ' A new dialog instance resets the state and queues
                                                    ' one tick-and-close on its own thread.
                                                    If x IsNot marcada Then
                                                        marcada = x
                                                        marcou = False
                                                        x.BeginInvoke(New Action(Sub()
                                                                                     For Each c As CheckBox In x.Controls.Find("Ckb_01", True)
                                                                                         c.Checked = True
                                                                                     Next
                                                                                     marcou = True
                                                                                     x.Close()
                                                                                 End Sub))
                                                    ElseIf marcou Then
                                                        x.Close()
                                                    End If
                                                End If
                                            Next
                                        End Sub
                reloxo.Start()
                ' The same steps run once in each language, and aviso is cleared so each check
                ' reads only its own warning.
                For Each lingua As String In {"Espanol", "Galego"}
                    principal.Elemento("MenuItemFerramentasIdioma" & lingua).PerformClick()
                    aviso = Nothing
                    ' The certificate is reopened and Engadir is clicked on its client list, and
                    ' the timer handles the dialog and the warning.
                    BD_temporal.Premer(Programa.Control(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_7"), "Control_lista_axentes_cliente"), "Lkl_Engadir")
                    Assert.Equal(If(lingua = "Espanol", "No se puede seleccionar más de 1 agente", "Non se pode seleccionar máis de 1 axente"), aviso)
                Next
            End Using
            ' Uxía, the certificate's client, removed in the work's agents window (Eliminar answered Si): the certificate still opens, its client list empty.
            BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) VALUES (1, 'Control_lista_axentes_cliente', 'frm_final_direcc_obra')")
            Dim proxecto As Form = principal.Volver_abrir("lb_agentes", "Lkl_Agentes")
            CType(GetType(Agentes.Control_agentes).GetField("_controis", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Programa.Control(proxecto, "Control_agentes1")), Agentes.Control_agentes_item())(0).Seleccionado = True
            Using reloxo As New Timer With {.Interval = 100}
                AddHandler reloxo.Tick, Sub()
                                            For Each x As Idiomas.Form_mensaxe In Application.OpenForms.OfType(Of Idiomas.Form_mensaxe)().ToArray()
                                                ' Aceptar answers Si, so the selected agent is
                                                ' deleted.
                                                x.btn_aceptar.PerformClick()
                                            Next
                                        End Sub
                reloxo.Start()
                Premer_boton(proxecto, "Btn_eliminar")
            End Using
            ' Single throws unless exactly one control has that name.
            Dim cliente As Agentes.Control_lista_axentes = CType(principal.Volver_abrir("lb_documentacion", "LinkLb_doc_7").Controls.Find("Control_lista_axentes_cliente", True).Single(), Agentes.Control_lista_axentes)
            Assert.Empty(cliente.Elementos)
            ' Only the second agent remains in the project's Agentes_LOE.
            Assert.Equal({"Brais"}, BD_temporal.Ler(principal.P(), "SELECT Nombre FROM Agentes_LOE").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        End Using
    End Sub

    <Fact>
    Public Sub Borrar_un_axente_marca_a_lista_cambiada()
        Dim p As OleDb.OleDbConnection = BD_temporal.Copia("P_000001.mdb", "INSERT INTO Agentes_LOE (Nombre) VALUES ('Xoan')")
        Using f As New Agentes.Form_axentes_xestion_proxecto
            f.ConexionPrincipal = p
            f.Cargar_os_axentes_da_bd_na_lista()
            f.Show()
            ' Every message box that opens is answered with Aceptar, so the delete goes ahead.
            Dim reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub() Application.OpenForms.OfType(Of Idiomas.Form_mensaxe)().ToList().ForEach(Sub(x) x.btn_aceptar.PerformClick())
            reloxo.Start()
            Premer_boton(f, "Btn_eliminar")
            ' The timer is stopped after the blocking click returns, so it touches no later
            ' window.
            reloxo.Stop()
            Assert.True(CType(f.Controls.Find("Control_agentes1", True)(0), Agentes.Control_agentes).Modificado)
        End Using
    End Sub

    <Fact>
    Public Sub Importar_axentes_do_estudo_marca_a_lista_cambiada()
        Using f As New Agentes.Form_axentes_xestion_proxecto
            ' Two separate copies: the project's database and the study's general one, which
            ' supplies the agents to import.
            f.ConexionPrincipal = BD_temporal.Copia("P_000001.mdb")
            f.ConexionSecundaria = BD_temporal.Copia("General.mdb", "INSERT INTO Agentes_LOE (Nombre) VALUES ('Ana')")
            f.Show()
            ' Importar: Ana ticked in the study's list and taken.
            Dim reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        ' Only visible dialogs are handled, so a tick that comes
                                        ' before the dialog shows does nothing.
                                        For Each x As Agentes.Form_importar_axentes_estudo In Application.OpenForms.OfType(Of Agentes.Form_importar_axentes_estudo)().Where(Function(v) v.Visible).ToArray()
                                            ' The first agent offered is ticked directly on its
                                            ' element before Aceptar.
                                            CType(x.Controls.Find("Control_agentes_importar1", True)(0), Agentes.Control_agentes_importar).Elementos(0).checkeado = True
                                            Premer_boton(x, "Btn_aceptar")
                                        Next
                                    End Sub
            reloxo.Start()
            Premer_boton(f, "Btn_importar")
            reloxo.Stop()
            Dim lista As Agentes.Control_agentes = CType(f.Controls.Find("Control_agentes1", True)(0), Agentes.Control_agentes)
            ' One agent is added to the work's list, which is then flagged as changed.
            Assert.Equal(1, lista.Elementos.Length)
            Assert.True(lista.Modificado)
        End Using
    End Sub

    Private Shared Sub Premer_boton(ByVal f As Form, ByVal nome As String)
        ' Finds the first nested control with that name and clicks it as a Button. Any other kind
        ' of control throws on the cast.
        CType(f.Controls.Find(nome, True)(0), Button).PerformClick()
    End Sub
    <Fact>
    Public Sub Importar_do_estudo_ofrece_so_os_axentes_que_o_proxecto_non_ten()
        Dim g As OleDb.OleDbConnection = BD_temporal.Copia("General.mdb",
            "INSERT INTO Agentes_LOE (Nombre) VALUES ('Ana')",
            "INSERT INTO Agentes_LOE (Nombre) VALUES ('Breixo')")
        Using f As New Agentes.Form_importar_axentes_estudo
            f.ConexionPrincipal = g
            ' Agents_de_entrada holds the agents the project already has. Only the name is set on
            ' this one.
            ReDim f.Agentes_de_entrada(0)
            f.Agentes_de_entrada(0).axente = New Agentes.Agente
            f.Agentes_de_entrada(0).axente.nombre = "Ana"
            Assert.True(f.Cargar_os_axentes_da_bd_na_lista())
            f.Show()
            Dim lista As Agentes.Control_agentes_importar = CType(f.Controls.Find("Control_agentes_importar1", True)(0), Agentes.Control_agentes_importar)
            ' Of the two study agents, only the one not given as input is offered.
            Assert.Equal(1, lista.Elementos.Length)
            lista.Elementos(0).checkeado = True
            CType(f.Controls.Find("Btn_aceptar", True)(0), Button).PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
            ' Agentes_resultado holds the agents ticked when Aceptar was pressed.
            Assert.Equal("Breixo", f.Agentes_resultado(0).axente.nombre)
        End Using
    End Sub
End Class
