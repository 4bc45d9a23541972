Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The building book (LibroEdificio) as a user fills it: a new work, each window opened from the building-book menu
''' (lb_final_obra), values typed, saved, the window opened again, and the document it writes on the shipped
''' working folder.
''' </summary>
Public Class LibroEdificioTests
    Implements IDisposable

    Private ReadOnly principal As New Programa
    ''' <summary>Closes, and reports, a message box no step expects, so a test fails rather than hangs.</summary>
    Private ReadOnly vixia As New Timer With {.Interval = 500}

    Public Sub New()
        AddHandler vixia.Tick, Sub()
                                   For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If x.Modal AndAlso x.GetType().Name.Contains("MessageBox") Then
                                           Console.Error.WriteLine("Mensaxe: " & CStr(x.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(x)))
                                           x.Close()
                                       End If
                                   Next
                               End Sub
        vixia.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        vixia.Stop()
        principal.Dispose()
    End Sub

    ''' <summary>Runs a click that opens a modal dialog and answers the dialog with responder, again until it closes.</summary>
    Private Shared Sub Con_dialogo(ByVal clic As Action, ByVal responder As Action(Of Form))
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If x.Modal AndAlso x.Visible AndAlso Not x.GetType().Name.Contains("MessageBox") Then
                                            responder(x)
                                            Exit For
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        clic()
        reloxo.Stop()
    End Sub

    Private Shared Sub Marcar(ByVal f As Form, ByVal ParamArray opcions() As String)
        For Each o As String In opcions
            CType(Programa.Control(f, o), Object).Checked = True
        Next
    End Sub

    Private Shared Sub Boton(ByVal f As Form, ByVal nome As String)
        CType(Programa.Control(f, nome), Button).PerformClick()
    End Sub

    ''' <summary>The document the work holds under that name, in the window's language.</summary>
    Private Function Documento(ByVal nome As String) As String
        Return Programa.Documento(IO.Directory.GetFiles(principal.ruta, nome & "_*_gen.rtf", IO.SearchOption.AllDirectories).Single())
    End Function

    <Fact>
    Public Sub Os_datos_do_proxecto_no_libro_gardanse_e_dan_o_seu_documento()
        principal.Novo_proxecto("Libro do proxecto")
        Dim f As Form = principal.Abrir("lb_final_obra", "Lkl_libro_general_proyecto")
        Marcar(f, "Radio_P01_01_Si")
        Boton(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_final_obra", "Lkl_libro_general_proyecto")
        Assert.True(CType(Programa.Control(f, "Radio_P01_01_Si"), Object).Checked)
        Assert.Contains("{\b Proyecto}", Documento("LE_Proyecto"))
        ' An answer changed and the window closed without Grabar is kept
        Marcar(f, "Radio_P01_01_No")
        f = principal.Volver_abrir("lb_final_obra", "Lkl_libro_general_proyecto")
        Assert.True(CType(Programa.Control(f, "Radio_P01_01_No"), Object).Checked)
        ' No separata: the earlier answer's document is gone, so the book leaves it out
        Assert.Empty(IO.Directory.GetFiles(principal.ruta, "LE_Proyecto_esp_gen.rtf", IO.SearchOption.AllDirectories))
        Assert.EndsWith("del libro del edificio?", Programa.Control(f, "Label_P78_02").Text)
        ' Switched to Galician with the window open, Grabar writes the Galician document
        Marcar(f, "Radio_P01_01_Si")
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Boton(f, "btn_grabar_datos")
        Assert.Contains("{\b Proxecto}", Programa.Documento(IO.Directory.GetFiles(principal.ruta, "LE_Proyecto_gal_gen.rtf", IO.SearchOption.AllDirectories).Single()))
        ' In Galician the window's question and note are Galician
        f = principal.Volver_abrir("lb_final_obra", "Lkl_libro_general_proyecto")
        Assert.StartsWith("Desexa engadir unha separata", Programa.Control(f, "Label_P78_02").Text)
        Assert.StartsWith("Segundo o art. 7 da LOE", Programa.Control(f, "Label1").Text)
        ' Switched back to Spanish with the window open, No and Grabar: the Galician document is gone too
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Marcar(f, "Radio_P01_01_No")
        Boton(f, "btn_grabar_datos")
        Assert.Empty(IO.Directory.GetFiles(principal.ruta, "LE_Proyecto_*_gen.rtf", IO.SearchOption.AllDirectories))
    End Sub

    <Fact>
    Public Sub Os_axentes_do_libro_gardanse_volven_e_estan_no_documento()
        principal.Novo_proxecto("Libro dos axentes")
        BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_LOE (Nombre, Apellido) VALUES ('Ana', 'Souto')")
        BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_LOE (Nombre, Apellido) VALUES ('Xan', 'Vidal & Fillos')")
        Dim f As Form = principal.Abrir("lb_final_obra", "Link_libro_agentes")
        Assert.Equal("Agentes", Programa.Control(f, "Label251").Text)
        Marcar(f, "Radio_01_asistencia")
        Con_dialogo(Sub() Premer(f, "Lkl_engadir_02"),
                    Sub(d)
                        For Each c As CheckBox In d.Controls.Find("Ckb_01", True)
                            c.Checked = True
                        Next
                        Boton(d, "Btn_aceptar")
                    End Sub)
        Boton(f, "btn_Visualizar")
        Assert.Contains("Xan Vidal", Visualizado())
        Boton(f, "btn_Grabar")

        f = principal.Volver_abrir("lb_final_obra", "Link_libro_agentes")
        Dim construtor As Libro_Edificio.ctrl_ListaAxente = CType(Programa.Control(f, "Ctrl_ListaAxente_Constructor"), Libro_Edificio.ctrl_ListaAxente)
        Assert.Equal(New String() {"Ana Souto", "Xan Vidal & Fillos"}, construtor.Lista.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
        Dim texto As String = Documento("LE_Agentes")
        Assert.Contains("{\b Libro del edificio. Agentes}", texto)
        Assert.Contains("Ana Souto", texto)
        Assert.Contains("Xan Vidal & Fillos", texto)
        ' Each list under its Spanish heading
        Con_dialogo(Sub() Premer(f, "LinkLabel3"), Sub(d)
                                                     d.Controls.Find("Ckb_01", True).Cast(Of CheckBox).First().Checked = True
                                                     Boton(d, "Btn_aceptar")
                                                 End Sub)
        Boton(f, "btn_Visualizar")
        Assert.Contains("{\b Propietarios y usuarios}", Documento("LE_Agentes"))
        ' One empty line between a list and the next heading: no run of more than two
        Assert.DoesNotMatch("(\\par\s*){4}", Documento("LE_Agentes"))
        ' Eliminar under the constructors takes a constructor out; both out, the list stays empty after reopening
        construtor.Lista.SelectedIndex = 0
        Premer(f, "Lkl_eliminar_02")
        Assert.Equal(1, construtor.Lista.Items.Count)
        construtor.Lista.SelectedIndex = 0
        Premer(f, "Lkl_eliminar_02")
        Boton(f, "btn_Grabar")
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_agentes")
        Assert.Empty(CType(Programa.Control(f, "Ctrl_ListaAxente_Constructor"), Libro_Edificio.ctrl_ListaAxente).Lista.Items)
        ' A typed text: kept, back on reopening and in the document
        Marcar(f, "Radio_01_texto")
        CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl.Text = "Axentes segundo o contrato"
        Boton(f, "btn_Grabar")
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_agentes")
        Assert.Contains("Axentes segundo o contrato", CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl.Text)
        Assert.Contains("Axentes segundo o contrato", Documento("LE_Agentes"))
        ' Back to assisted mode and closed without Grabar: kept
        Marcar(f, "Radio_01_asistencia")
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_agentes")
        Assert.True(CType(Programa.Control(f, "Radio_01_asistencia"), RadioButton).Checked)
        ' A constructor added, then removed, each closed without Grabar: kept
        Con_dialogo(Sub() Premer(f, "Lkl_engadir_02"), Sub(d)
                                                         d.Controls.Find("Ckb_01", True).Cast(Of CheckBox).First().Checked = True
                                                         Boton(d, "Btn_aceptar")
                                                     End Sub)
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_agentes")
        construtor = CType(Programa.Control(f, "Ctrl_ListaAxente_Constructor"), Libro_Edificio.ctrl_ListaAxente)
        Assert.Equal(1, construtor.Lista.Items.Count)
        construtor.Lista.SelectedIndex = 0
        Premer(f, "Lkl_eliminar_02")
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_agentes")
        Assert.Empty(CType(Programa.Control(f, "Ctrl_ListaAxente_Constructor"), Libro_Edificio.ctrl_ListaAxente).Lista.Items)
        ' In Galician each list is under its Galician heading
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_agentes")
        Marcar(f, "Radio_01_asistencia")
        Dim dialogo As String() = Nothing
        Con_dialogo(Sub() Premer(f, "LinkLabel3"), Sub(d)
                                                     dialogo = {d.Text, Programa.Control(d, "Lbl_nome_zona_de_risco_especial").Text, Programa.Control(d, "Label5").Text, Programa.Control(d, "LabelNombre").Text}
                                                     d.Controls.Find("Ckb_01", True).Cast(Of CheckBox).First().Checked = True
                                                     Boton(d, "Btn_aceptar")
                                                 End Sub)
        ' The project agents' dialog its add link opens is Galician, its agent panel too
        Assert.Equal(New String() {"Importar axentes do proxecto", "Axente", "Datos do axente", "Nome"}, dialogo)
        Boton(f, "btn_Visualizar")
        Assert.Contains("{\b Propietarios e usuarios}", Programa.Documento(IO.Directory.GetFiles(principal.ruta, "LE_Agentes_gal_gen.rtf", IO.SearchOption.AllDirectories).Single()))
        ' The section titles' constructor link is Galician too
        Assert.Equal("3. Construtor", Programa.Control(f, "Lb_PanelTitulo2_link3").Text)
    End Sub

    ''' <summary>The text the viewer that Visualizar opened shows, once it has loaded the document.</summary>
    Private Function Visualizado() As String
        Dim texto As RichTextBox = Todos(principal.f.MdiChildren.OfType(Of VisualizadorRTF.visualizadorRTF)().Last()).OfType(Of RichTextBox)().Single()
        Dim reloxo As Stopwatch = Stopwatch.StartNew()
        While texto.Text = "" AndAlso reloxo.ElapsedMilliseconds < 10000
            Application.DoEvents()
        End While
        Return texto.Text
    End Function

    ''' <summary>Adds an image as a document through a window's "Añadir documento" button and its file dialog.</summary>
    Private Shared Sub Engadir_documento(ByVal f As Form, ByVal nome_boton As String, ByVal ficheiro As String)
        ' Mono's file dialog starts on the desktop folder; on a bare machine without one it warns in a message box no Close reaches.
        IO.Directory.CreateDirectory(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Desktop"))
        Con_dialogo(Sub() Boton(f, nome_boton),
                    Sub(d)
                        ' Mono's file dialog is a form whose owner is the OpenFileDialog the window made: the file's name typed, and Open.
                        Dim dialogo As Object = d.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
                        CType(GetType(FileDialog).GetField("fileNameComboBox", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialogo), ComboBox).Text = ficheiro
                        Todos(d).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                    End Sub)
    End Sub

    Private Shared Function Todos(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Todos(x)))
    End Function

    Private Shared Function Imaxe(ByVal nome As String) As String
        Dim ruta As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(ruta)
        ruta = IO.Path.Combine(ruta, nome)
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(ruta, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return ruta
    End Function

    <Fact>
    Public Sub A_situacion_xuridica_garda_dous_documentos_e_o_seu_texto()
        principal.Novo_proxecto("Libro situacion")
        Dim f As Form = principal.Abrir("lb_final_obra", "Link_libro_situacio_juridica")
        ' The first page's section labels go to their sections
        Programa.Clic(Programa.Control(f, "lb_Panel01_05"))
        Assert.Equal(9, CType(Programa.Control(f, "progressCaracteristicas"), Object).PosicionActual)
        ' Section 4 asks about the charges it is titled with
        Assert.StartsWith("¿Existe descripción de cargas y gravámenes", Programa.Control(f, "Label10").Text)
        ' "No" to the protection regime hides the regime's text that "Sí" showed
        Marcar(f, "Radio_P00_01_Si")
        Assert.True(Programa.Control(f, "TPanel_P00_01").Visible)
        Marcar(f, "Radio_P00_01_No")
        Assert.False(Programa.Control(f, "TPanel_P00_01").Visible)
        ' Under a protection regime, its text typed
        Marcar(f, "Radio_P00_01_Si")
        Marcar(f, "Radio_P00_02_Si", "Radio_P00_02_Si_escaneado")
        Engadir_documento(f, "btn_P00_02", Imaxe("escritura.png"))
        Engadir_documento(f, "btn_P00_02", Imaxe("licenza & plano.png"))
        CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl.Text = "Inscrito no rexistro da propiedade de Lugo" & vbLf & "Protexido pola Consellaria de Cultura"
        Boton(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_final_obra", "Link_libro_situacio_juridica")
        Dim lista As Libro_Edificio.ctrl_ListaImaxen = CType(Programa.Control(f, "Ctrl_ListaImaxen_P00_02"), Libro_Edificio.ctrl_ListaImaxen)
        Assert.Equal(New Object() {IO.Path.DirectorySeparatorChar & "escritura.png", IO.Path.DirectorySeparatorChar & "licenza & plano.png"}, lista.Lista.Items.Cast(Of Object).ToArray())
        Assert.True(IO.File.Exists(IO.Path.Combine(principal.ruta, "00 Documentos", "Libro Edificio", "Docs", "licenza & plano.png")))
        Assert.Equal("Inscrito no rexistro da propiedade de Lugo" & vbLf & "Protexido pola Consellaria de Cultura", CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl.Text.Trim())
        ' The document's data names both documents (one named with '&'), whose pictures take their places in the document.
        Dim datos As String = IO.File.ReadAllText(IO.Directory.GetFiles(principal.ruta, "LE_SituacionJuridica_*.xml", IO.SearchOption.AllDirectories).Single())
        Assert.Contains("escritura.png", datos)
        Assert.Contains("licenza &amp; plano.png", datos)
        Dim texto As String = Documento("LE_SituacionJuridica")
        Assert.Contains("\b Libro del edificio. Situaci\'f3n jur\'eddica", texto, StringComparison.OrdinalIgnoreCase)
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(texto, "\\pict").Count)
        Assert.Contains("Inscrito no rexistro da propiedade de Lugo", texto)
        ' The pictures under their section's heading
        Assert.Matches("(?si)\\b 2\. Copia de escritura de la divisi\\'f3n horizontal.*\\pict.*\\pict", texto)
        ' The regime's text under section 1's heading, in its two lines, the last ended before section 2
        Assert.Matches("(?si)\\b 1\. R\\'e9gimen jur\\'eddico de protecci\\'f3n.*Inscrito no rexistro da propiedade de Lugo\s*\\par\s*Protexido pola Consellaria de Cultura\s*\\par(?![a-z]).*\\b 2\. Copia", texto)
        ' The typed text takes its mark's place, and the lists left empty leave no empty lines.
        Assert.DoesNotContain("mem_texto_rtf_mem", texto)
        Assert.DoesNotMatch("(\\par\s*){3}", texto)
        Boton(f, "btn_visualizar")
        Assert.Contains("Inscrito no rexistro da propiedade de Lugo", Visualizado())
        ' No regime: no regime's heading nor text; no title deeds' copy: none of its pictures
        Marcar(f, "Radio_P00_01_No", "Radio_P00_02_No")
        Boton(f, "btn_grabar_datos")
        Assert.DoesNotContain("Inscrito no rexistro", Documento("LE_SituacionJuridica"))
        Assert.DoesNotContain("\pict", Documento("LE_SituacionJuridica"))
        Marcar(f, "Radio_P00_02_Si")
        ' A document added after reopening is kept when the window closes without Grabar
        Engadir_documento(f, "btn_P00_02", Imaxe("plano.png"))
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_situacio_juridica")
        lista = CType(Programa.Control(f, "Ctrl_ListaImaxen_P00_02"), Libro_Edificio.ctrl_ListaImaxen)
        Assert.Equal(3, lista.Lista.Items.Count)
        ' All documents taken out of the list, the window closed without Grabar: it stays empty after reopening
        For Each x As Object In lista.Lista.Items.Cast(Of Object).ToArray()
            lista.Lista.SelectedItem = x
            Programa.Clic(Programa.Control(lista, "Label1"))
        Next
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_situacio_juridica")
        Assert.Empty(CType(Programa.Control(f, "Ctrl_ListaImaxen_P00_02"), Libro_Edificio.ctrl_ListaImaxen).Lista.Items)
    End Sub

    <Fact>
    Public Sub A_instalacion_termica_garda_o_seu_documento_e_esta_no_documento()
        principal.Novo_proxecto("Libro instalacion")
        Dim f As Form = principal.Abrir("lb_final_obra", "Link_libro_Inst_Termica")
        Marcar(f, "Radio_P00_01_escaneado")
        Engadir_documento(f, "btn_P00_01", Imaxe("caldeira & queimador.png"))
        Boton(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_final_obra", "Link_libro_Inst_Termica")
        Dim lista As Libro_Edificio.ctrl_ListaImaxen = CType(Programa.Control(f, "Ctrl_ListaImaxen_P00_01"), Libro_Edificio.ctrl_ListaImaxen)
        Assert.Equal(New Object() {IO.Path.DirectorySeparatorChar & "caldeira & queimador.png"}, lista.Lista.Items.Cast(Of Object).ToArray())
        Dim texto As String = Documento("LE_InstalacionTermica")
        Assert.Equal(1, Text.RegularExpressions.Regex.Matches(texto, "\\pict").Count)
        ' Its own title, then each section under its heading, the picture under the first
        Assert.Matches("(?s)\{\\b Instalaci\\'f3n t\\'e9rmica\}.*\{\\b 1\. Proyecto o memoria t\\'e9cnica de la instalaci\\'f3n t\\'e9rmica realmente ejecutada\}.*\\pict.*\{\\b 2\. Relaci\\'f3n de materiales", texto)
        Assert.Contains("{\b 6. Certificado de la inspecci\'f3n inicial de la instalaci\'f3n (o instalaciones) t\'e9rmica}", texto)
        ' Handed in as a separate document: its scanned pictures are not printed
        Marcar(f, "Radio_P00_01_separata")
        Boton(f, "btn_grabar_datos")
        Assert.DoesNotContain("\pict", Documento("LE_InstalacionTermica"))
        Marcar(f, "Radio_P00_01_escaneado")
        ' A picture added after reopening is kept when the window closes without Grabar, and so is its removal
        Engadir_documento(f, "btn_P00_01", Imaxe("bomba.png"))
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_Inst_Termica")
        lista = CType(Programa.Control(f, "Ctrl_ListaImaxen_P00_01"), Libro_Edificio.ctrl_ListaImaxen)
        Assert.Equal(2, lista.Lista.Items.Count)
        lista.Lista.SelectedIndex = 0
        Programa.Clic(Programa.Control(lista, "Label1"))
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_Inst_Termica")
        Assert.Equal(New Object() {IO.Path.DirectorySeparatorChar & "bomba.png"}, CType(Programa.Control(f, "Ctrl_ListaImaxen_P00_01"), Libro_Edificio.ctrl_ListaImaxen).Lista.Items.Cast(Of Object).ToArray())
        ' The first page's label "4." goes to section 4
        Programa.Clic(Programa.Control(f, "lb_Panel01_06"))
        Assert.Equal(7, CType(Programa.Control(f, "progressCaracteristicas"), Object).PosicionActual)
        ' In Galician the title pages' sections are Galician
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_final_obra", "Link_libro_Inst_Termica")
        Assert.Equal("2. Relación de materiais e equipos realmente instalados (nas instalacións térmicas)", Programa.Control(f, "lb_Panel01_02").Text)
    End Sub

    <Fact>
    Public Sub As_certificacions_de_eficiencia_gardan_volume_e_superficie_e_estan_no_documento()
        principal.Novo_proxecto("Libro eficiencia & fillos")
        ' Zone C4, as DB-HE's climatic records give it: CAT's table 1 for single-family dwellings
        BD_temporal.Executar(principal.P(), "INSERT INTO DB_HE_Valores (zona_climatica, registros_climaticos) VALUES ('C4', 'C4')")
        For Each c As String() In {New String() {"Link_libro_eficiencia_proyecto", "LE_Certificacion_Proyecto", "proyecto"}, New String() {"Link_libro_eficiencia_edificio", "LE_Certificacion_Edificio_Terminado", "edificio terminado"}}
            BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_LOE (Nombre, Apellido) VALUES ('Uxía', 'Castro Rei')")
            BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) SELECT MAX(id), 'Control_lista_axentes_arquitecto', ? FROM Agentes_LOE", "frm_" & c(1))
            Dim f As Form = principal.Abrir("lb_final_obra", c(0))
            Programa.Control(f, "tb_volumen_compacidad").Text = "450"
            Programa.Control(f, "tb_superficie_compacidad").Text = "200"
            ' Compacity 2,25: the table's three options show; the first heating row ticked with option 1's value F chooses that option, class D
            Assert.True(Programa.Control(f, "Panel1_opcion3").Visible)
            Marcar(f, "ck_viv_cal_1")
            Programa.Control(f, "ccf_viv_1").Text = "F"
            Assert.Equal("D", Programa.Control(f, "lb_certificacion_etiqueta_simplificada").Text)
            ' The class in its colour on the energy label's scale (D yellow), and each option's value rows beside their own captions (a row's middle within its caption's height)
            Assert.Equal(Drawing.Color.FromArgb(255, 242, 0), Programa.Control(f, "lb_certificacion_etiqueta_simplificada").BackColor)
            For o As Integer = 1 To 3
                For i As Integer = 1 To 13
                    Dim v As Control = Programa.Control(f, "lb_Panel1_opcion" & o & "_" & If(o = 1, CStr(i + 1), (i + 1).ToString("00")))
                    Dim t As Control = Programa.Control(f, "lb_viv_" & If(i <= 7, "calefaccion" & i, If(i <= 10, "refrigeracion" & i - 7, "acs" & i - 10)))
                    Assert.InRange(v.Parent.Top + v.Top + v.Height \ 2, t.Top, t.Bottom - 1)
                Next
            Next
            ' The signing date picked from the second calendar icon's calendar
            Programa.Clic(Programa.Control(f, "lb_img_data2"))
            GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Programa.Control(f, "MonthCalendar1"), New Object() {New DateRangeEventArgs(Date.Today, Date.Today)})
            Boton(f, "btn_Grabar")

            f = principal.Volver_abrir("lb_final_obra", c(0))
            Assert.Equal("450", Programa.Control(f, "tb_volumen_compacidad").Text)
            Assert.Equal("200", Programa.Control(f, "tb_superficie_compacidad").Text)
            Dim texto As String = Documento(c(1))
            ' Its title, each value under its label and the architect in his row (the viewer's control writes the document again: \b, \'F3)
            For Each t As String In {"\b Certificaci\'f3n de eficiencia energ\'e9tica de " & c(2), "Volumen del edificio (m\'b3): 450", "Superficie de la envolvente t\'e9rmica (m\'b2): 200",
                                     "Valor de compacidad: ", "Proyecto: Libro eficiencia & fillos", "Calificaci\'f3n de eficiencia energ\'e9tica: ", "Zona clim\'e1tica: ", "Arquitecto, proyectista\cell", "Ux\'eda Castro Rei\cell",
                                     "Lugar y fecha: En Lugo,a " & Date.Today.Day & " de " & {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}(Date.Today.Month - 1) & " de " & Date.Today.Year}
                Assert.Contains(t, texto, StringComparison.OrdinalIgnoreCase)
            Next
            ' No promoter: no promoters' heading
            Assert.DoesNotContain("Promotor\cell", texto)
            ' The option's value and the project's choice on one row of the table, and the class
            Assert.Contains("F\cell F\cell", texto)
            Assert.Contains("Calificaci\'f3n de eficiencia energ\'e9tica: D", texto, StringComparison.OrdinalIgnoreCase)
            ' A volume changed and the window closed without Grabar is kept
            Programa.Control(f, "tb_volumen_compacidad").Text = "460"
            f = principal.Volver_abrir("lb_final_obra", c(0))
            Assert.Equal("460", Programa.Control(f, "tb_volumen_compacidad").Text)
            ' The architect removed and saved, then one added and closed without Grabar: kept
            Dim arquitecto As Agentes.Control_lista_axentes = CType(Programa.Control(f, "Control_lista_axentes_arquitecto"), Agentes.Control_lista_axentes)
            Premer(arquitecto, "Lkl_Eliminar")
            Boton(f, "btn_Grabar")
            Assert.Empty(arquitecto.Elementos)
            Con_dialogo(Sub() Premer(arquitecto, "Lkl_Engadir"), Sub(d)
                                                                   d.Controls.Find("Ckb_01", True).Cast(Of CheckBox).First().Checked = True
                                                                   Boton(d, "Btn_aceptar")
                                                               End Sub)
            f = principal.Volver_abrir("lb_final_obra", c(0))
            Assert.Single(CType(Programa.Control(f, "Control_lista_axentes_arquitecto"), Agentes.Control_lista_axentes).Elementos)
            ' Opened from the main link it shows its first page (before: the options table); its "2." label shows section 2's title
            ' page; the menu's energy label link section 3's
            Assert.Equal(0, Programa.Control(f, "Panel_Titulo_seccion_01").Parent.Controls.GetChildIndex(Programa.Control(f, "Panel_Titulo_seccion_01")))
            Programa.Clic(Programa.Control(f, "lb_Panel01_02"))
            Assert.Equal(0, Programa.Control(f, "Panel_Titulo_seccion_02").Parent.Controls.GetChildIndex(Programa.Control(f, "Panel_Titulo_seccion_02")))
            Premer(principal.f.m_frmmenu_actual, If(c(2) = "proyecto", "Lkl_EE_etiqueta_proyecto", "Lkl_EE_etiqueta_edificio_terminado"))
            Dim seccion_3 As Control = Programa.Control(principal.f.m_frm_actual, "Panel_Titulo_seccion_03")
            Assert.Equal(0, seccion_3.Parent.Controls.GetChildIndex(seccion_3))
            principal.f.m_frm_actual.Close()
        Next
        ' In Galician the finished building's window has Galician captions, its table's too, and its document the Galician title
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        Dim g As Form = principal.Abrir("lb_final_obra", "Link_libro_eficiencia_edificio")
        Assert.Equal({"Gravar", "Rendemento da bomba de calor - aparellos divididos"}, {Programa.Control(g, "btn_Grabar").Text, Programa.Control(g, "lb_viv_calefaccion1").Text})
        Boton(g, "btn_Grabar")
        Dim galego As String = Programa.Documento(IO.Directory.GetFiles(principal.ruta, "LE_Certificacion_Edificio_Terminado_gal_gen.rtf", IO.SearchOption.AllDirectories).Single())
        Assert.Contains("\b Certificaci\'f3n de eficiencia enerx\'e9tica de edificio rematado", galego, StringComparison.OrdinalIgnoreCase)
        ' and its energy table's heading
        Assert.Contains("\b Cualificaci\'f3n de eficiencia enerx\'e9tica", galego, StringComparison.OrdinalIgnoreCase)
        ' The project's window too asks its question in Galician
        Assert.StartsWith("É de aplicación", Programa.Control(principal.Volver_abrir("lb_final_obra", "Link_libro_eficiencia_proyecto"), "Label5").Text)
        ' Its signing date picked in Galician, then again after switching back to Spanish with it open: the Spanish month
        g = principal.f.m_frm_actual
        For Each idioma As String In {"MenuItemFerramentasIdiomaGalego", "MenuItemFerramentasIdiomaEspanol"}
            principal.Elemento(idioma).PerformClick()
            Programa.Clic(Programa.Control(g, "lb_img_data2"))
            Dim calendario As MonthCalendar = CType(Programa.Control(g, "MonthCalendar1"), MonthCalendar)
            calendario.SetDate(#1/15/2026#)
            GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(calendario, New Object() {New DateRangeEventArgs(#1/15/2026#, #1/15/2026#)})
        Next
        Assert.Equal("En Lugo,a 15 de Enero de 2026", Programa.Control(g, "lb_etiqueta_eficiencia_lugar_fecha").Text)
    End Sub

    <Fact>
    Public Sub O_estudo_de_residuos_garda_dous_residuos_coas_suas_cantidades_e_estan_no_documento()
        principal.Novo_proxecto("Obra dos residuos & fillos")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "Lkl_Gestion_residuos")
        Marcar(f, "Radio_Aplicacion_Si", "Radio_01_asistencia")
        ' Wood (17 02 01) and concrete (17 01 01), each ticked with its quantity and volume.
        For Each r As String() In {New String() {"ctrl_MAM_NivII_2", "58,5", "4,25"}, New String() {"ctrl_MAM_NivII_17", "731", "12"}}
            Dim residuo As Control = Programa.Control(f, r(0))
            CType(Programa.Control(residuo, "ck"), CheckBox).Checked = True
            Programa.Control(residuo, "tb_Cantidad").Text = r(1)
            Programa.Control(residuo, "tb_volumen").Text = r(2)
        Next
        CType(Programa.Control(f, "TextControl_015"), controles.TextControl_01).TextControl.Text = "Separar en obra."
        Boton(f, "btn_grabar_datos")
        Dim texto As String = Documento("LE_Xestion_Residuos")
        ' A typed text under its window caption; no estimate with no budget.
        Assert.Matches("Medidas a adoptar para conseguir los objetivos\s*\\par[^.]*Separar en obra", texto)
        ' The work's name (an '&' as typed) and address each after its label
        Assert.Contains("Obra: Obra dos residuos & fillos", texto)
        Assert.Contains("Situaci\'F3n: R\'FAa Nova, 3, Lugo, Lugo", texto)
        Assert.DoesNotContain("euros", texto)
        ' The basic project's budget gives the estimate.
        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel30")
        CType(Programa.Control(f, "Radio_orzamento_valores"), RadioButton).Checked = True
        Programa.Control(f, "tb61_bis").Text = "1500"
        Boton(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_proyecto_basico", "Lkl_Gestion_residuos")
        Assert.True(CType(Programa.Control(Programa.Control(f, "ctrl_MAM_NivII_2"), "ck"), CheckBox).Checked)
        Assert.Equal("731", Programa.Control(Programa.Control(f, "ctrl_MAM_NivII_17"), "tb_Cantidad").Text)
        ' A third waste ticked with its quantity and the window closed without Grabar: kept
        CType(Programa.Control(Programa.Control(f, "ctrl_MAM_NivII_3"), "ck"), CheckBox).Checked = True
        Programa.Control(Programa.Control(f, "ctrl_MAM_NivII_3"), "tb_Cantidad").Text = "12"
        f = principal.Volver_abrir("lb_proyecto_basico", "Lkl_Gestion_residuos")
        Assert.Equal("12", Programa.Control(Programa.Control(f, "ctrl_MAM_NivII_3"), "tb_Cantidad").Text)
        Boton(f, "Btn_visualizar")
        texto = Documento("LE_Xestion_Residuos")
        Assert.Contains("residuos: 1500 euros", texto)
        ' Each waste is a table row, a cell for its code, description, quantity and volume.
        Assert.Matches("\\trowd[^ ]* 17 02 01\\cell Madera\.\\cell 58,5\\cell 4,25\\cell ", texto)
        Assert.Matches("\\trowd[^ ]* 17 01 01\\cell Hormig\\'F3n\.\\cell 731\\cell 12\\cell ", texto)
        ' No agents and no other texts: their marks leave no empty lines around the table.
        Assert.DoesNotMatch("(\\par\s*){3}", texto)
        ' Visualizar shows the rows' cells apart
        Assert.Contains("17 01 01" & vbTab & "Hormigón." & vbTab & "731" & vbTab & "12", Visualizado())
        ' An architect named with '&' is in the document
        principal.f.m_frm_actual.Close()
        BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_LOE (Nombre, Apellido) VALUES ('Estudio', 'Souto & Rei')")
        BD_temporal.Executar(principal.P(), "INSERT INTO Agentes_Documentos_LOE (id_agente, nom_control, nom_documento) SELECT MAX(id), 'Control_lista_axentes_arquitecto', 'frm_LE_Xestion_Residuos' FROM Agentes_LOE")
        f = principal.Abrir("lb_proyecto_basico", "Lkl_Gestion_residuos")
        Boton(f, "btn_grabar_datos")
        Assert.Contains("Estudio Souto & Rei", Documento("LE_Xestion_Residuos"))
        ' The architect removed and the window closed without Grabar: out of the document
        Premer(CType(Programa.Control(f, "Control_lista_axentes_arquitecto"), Agentes.Control_lista_axentes), "Lkl_Eliminar")
        f = principal.Volver_abrir("lb_proyecto_basico", "Lkl_Gestion_residuos")
        Assert.DoesNotContain("Souto & Rei", Documento("LE_Xestion_Residuos"))
        ' Text-only mode lists no wastes: no table header.
        Marcar(f, "Radio_01_texto")
        Boton(f, "btn_grabar_datos")
        Assert.DoesNotContain("LER\cell", Documento("LE_Xestion_Residuos"))
        ' The regulation not applying, the window closed without Grabar: kept, and its document says so
        Marcar(f, "Radio_Aplicacion_No")
        f = principal.Volver_abrir("lb_proyecto_basico", "Lkl_Gestion_residuos")
        Assert.True(CType(Programa.Control(f, "Radio_Aplicacion_No"), Object).Checked)
        Assert.Contains("fuera del \'e1mbito de aplicaci\'f3n", Documento("LE_Xestion_Residuos"), StringComparison.OrdinalIgnoreCase)
        ' In Galician the last section's title page is Galician too
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_proyecto_basico", "Lkl_Gestion_residuos")
        Assert.Equal("3. Medidas para adoptar para conseguir os obxectivos", Programa.Control(f, "lb_Titulo_parte_06_07").Text)
        ' and its agent lists' add links
        Assert.Equal({"Engadir", "Engadir"}, {"arquitecto", "cliente"}.Select(Function(c) Programa.Control(Programa.Control(f, "Control_lista_axentes_" & c), "Lkl_Engadir").Text).ToArray())
        ' and its captions, the wastes' management controls' among them
        Dim residuos As Control = Programa.Control(f, "Control_XestionResiduos_I")
        Assert.Equal({"Nome do residuo", "Operacións de valorización e eliminación de residuos", "Estimación do custo previsto da xestión correcta dos residuos de construción e demolición", "Poderá ler en Utilidades>Normativa os documentos completos para máis información."}, {Programa.Control(residuos, "Label1").Text, Programa.Control(residuos, "Label2").Text, Programa.Control(f, "Groupb6").Text, Programa.Control(f, "Label35").Text})
    End Sub

    <Fact>
    Public Sub O_manual_de_uso_garda_o_seu_texto_e_esta_no_documento_baixo_o_seu_titulo()
        principal.Novo_proxecto("Libro manuais")
        Dim f As Form = principal.Abrir("lb_final_obra", "Link_manual_uso")
        Marcar(f, "Radio_01_texto")
        CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl.Text = "Revisar os canlons cada outono"
        Boton(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_final_obra", "Link_manual_uso")
        ' The link's square shows the saved state once the window has closed.
        Assert.Equal(1, CType(principal.f.m_frmmenu_actual, Menus.Form_menu_libro_edificio).lista_links(8).valor)
        Assert.Contains("Revisar os canlons cada outono", CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl.Text)
        Assert.Matches("(?s)Manual de Uso.*Revisar os canlons cada outono", Documento("LE_Manual_Uso"))
        f = principal.Volver_abrir("lb_final_obra", "Link_manual_mantenimiento")
        Assert.Equal("Manual de mantenimiento", Programa.Control(f, "Lbl_titulo").Text)
        ' Assisted and saved, it leaves the use manual its typed text's way
        Marcar(f, "Radio_01_asistencia")
        Boton(f, "btn_grabar_datos")
        Assert.True(CType(Programa.Control(principal.Volver_abrir("lb_final_obra", "Link_manual_uso"), "Radio_01_texto"), Object).Checked)
        ' The acts' links open the act each one names: rejection, then partial reception
        Assert.IsType(Of documentos_Loe.Frm_doc_loe6)(principal.Volver_abrir("lb_final_obra", "Lkl_acta_recepcion_2"))
        Assert.IsType(Of documentos_Loe.Frm_doc_loe4)(principal.Volver_abrir("lb_final_obra", "Lkl_acta_recepcion_3"))
        ' In Galician the maintenance manual's title and question are Galician
        principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
        f = principal.Volver_abrir("lb_final_obra", "Link_manual_mantenimiento")
        Assert.Equal({"Manual de mantemento", "De que xeito desexa describir o Manual de mantemento?"}, {Programa.Control(f, "Lbl_titulo").Text, Programa.Control(f, "Label62").Text})
        ' Switched to Spanish with it open, it keeps the manual's title, not the specifications'
        principal.Elemento("MenuItemFerramentasIdiomaEspanol").PerformClick()
        Assert.Equal("Manual de mantenimiento", Programa.Control(f, "Lbl_titulo").Text)
        ' A text typed and saved then is back on reopening in Spanish
        Marcar(f, "Radio_01_texto")
        CType(Programa.Control(f, "TextControl_011"), controles.TextControl_01).TextControl.Text = "Engrasar as bisagras"
        Boton(f, "btn_grabar_datos")
        Assert.Contains("Engrasar as bisagras", CType(Programa.Control(principal.Volver_abrir("lb_final_obra", "Link_manual_mantenimiento"), "TextControl_011"), controles.TextControl_01).TextControl.Text)
    End Sub
End Class
