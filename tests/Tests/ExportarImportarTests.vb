Public Class ExportarImportarTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Private Shared Function Control(Of T As Control)(ByVal f As Form, ByVal nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    ''' <summary>A project folder with its database, a report and an attached document.</summary>
    Private Shared Function Proxecto(ByVal raiz As String) As String
        Dim dir As String = IO.Path.Combine(raiz, "obras", "Casa")
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "01 Memoria"))
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "05 Documentos asociados"))
        IO.File.WriteAllText(IO.Path.Combine(dir, "01 Memoria", "memoria.rtf"), "{\rtf1 memoria\par}")
        IO.File.WriteAllText(IO.Path.Combine(dir, "05 Documentos asociados", "foto.txt"), "foto")
        IO.File.Copy(IO.Path.Combine(BD_temporal.Cartafol_de_traballo(), "P_000001.mdb"), IO.Path.Combine(dir, "P_000001.mdb"))
        Dim bd As New Acceso_datos.Acceso_datos
        bd.conexion = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(dir, "P_000001.mdb"))
        Assert.Equal("", bd.ejecuta_actualizacion("DELETE FROM Datos_Proyecto"))
        bd.cerrar_conexion()
        BD_temporal.Executar(bd.conexion, "INSERT INTO Datos_Proyecto (id_proyecto, nombre_proy, descripcion, fecha, direccion, numero_direccion, municipio, provincia, num_plantas, num_sotanos, ruta_proyecto, tipo_edificio, version) " &
            "VALUES (1, 'Casa', 'Vivenda', '01/02/2026', 'Rua Nova', '3', 'Lugo', 'Lugo', 2, 0, ?, 'vivenda', '2.0.41')", dir)
        Return dir
    End Function

    ''' <summary>Exports the project through the export window, the attached documents left out; gives the .mem file.</summary>
    Private Shared Function Exportar(ByVal dir As String, ByVal saida As String) As String
        IO.Directory.CreateDirectory(saida)
        Using f As New ExportarImportar.Form_exportar_proxecto(dir)
            Assert.True(f.proxecto_cargado)
            f.Show()
            ' A name typed without its extension is written as the import reads it, Casa.mem.
            Control(Of TextBox)(f, "txt_Arquivo").Text = "Casa"
            Control(Of TextBox)(f, "txt_Directorio").Text = saida
            Control(Of CheckBox)(f, "chk_docAsociados").Checked = False
            Control(Of Button)(f, "btn_Exportar").PerformClick()
        End Using
        Return IO.Path.Combine(saida, "Casa.mem")
    End Function

    ''' <summary>Imports the .mem file into destino through the import window; gives the project folder it made, or "".</summary>
    Private Shared Function Importar(ByVal mem As String, ByVal destino As String) As String
        Using f As New ExportarImportar.Form_importar_proxecto
            f.Show()
            f.Arquivo_mem = mem
            Control(Of TextBox)(f, "txt_Directorio").Text = destino
            Control(Of Button)(f, "btn_Importar").PerformClick()
            Return If(f.importacion_hecha, f.ruta_proxecto, "")
        End Using
    End Function

    <Fact>
    Public Sub Unha_obra_exportada_desde_o_menu_sen_escribir_mem_importase_e_abrese()
        Using principal As New Programa
            Dim ruta As String = principal.Novo_proxecto("Casa")
            IO.File.WriteAllText(IO.Path.Combine(ruta, "01 Memoria", "memoria.rtf"), "{\rtf1 memoria\par}")
            Dim saida As String = IO.Path.Combine(principal.proxectos, "exportados")
            Dim destino As String = IO.Path.Combine(principal.proxectos, "importados")
            IO.Directory.CreateDirectory(saida)
            IO.Directory.CreateDirectory(destino)
            Dim avisos As New List(Of String)
            ' Each window is filled once the user can type in it, then its buttons clicked after this tick, so that the timer answers what follows.
            Dim enchida As Form = Nothing
            Dim exportada As Form = Nothing
            Dim importada As Form = Nothing
            Dim titulos As New List(Of String)
            Dim encher As Action(Of Form, String(), Action(Of Form)) =
                Sub(x As Form, botons As String(), datos As Action(Of Form))
                    If x Is enchida OrElse Not x.Enabled Then Return
                    enchida = x
                    titulos.Add(x.Text)
                    datos(x)
                    x.BeginInvoke(New Action(Sub()
                                                 For Each b As String In botons
                                                     Control(Of Button)(x, b).PerformClick()
                                                 Next
                                             End Sub))
                End Sub
            Dim mensaxes As Action(Of Form) = Sub(x As Form)
                                                  avisos.Add(String.Join(" ", x.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                                  x.Close()
                                              End Sub
            principal.Menu_modal("MenuItemArquivoExportar", Sub(x As Form)
                                                                 If TypeOf x Is ExportarImportar.Form_exportar_proxecto Then
                                                                     encher(x, {"btn_Exportar", "btn_Cancelar"}, Sub(e As Form)
                                                                                                   exportada = e
                                                                                                   Control(Of TextBox)(e, "txt_Arquivo").Text = "Casa"
                                                                                                   Control(Of TextBox)(e, "txt_Directorio").Text = saida
                                                                                               End Sub)
                                                                 ElseIf TypeOf x Is Idiomas.Form_mensaxe Then
                                                                     mensaxes(x)
                                                                 End If
                                                             End Sub)
            Assert.True(IO.File.Exists(IO.Path.Combine(saida, "Casa.mem")))
            ' Its progress window speaks Spanish too.
            Assert.Equal("Exportando proyecto...", CType(GetType(ExportarImportar.Form_exportar_proxecto).GetField("form_barra", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(exportada), Form).Text)
            ' A plan typed in the window open on the work and not yet saved.
            PlanosTests.Engadir_plano(principal.Abrir("lb_proyecto_basico", "LinkLabel9"), "Situacion")
            principal.Menu_modal("MenuItemArquivoImportar", Sub(x As Form)
                                                                 If TypeOf x Is ExportarImportar.Form_importar_proxecto Then
                                                                     encher(x, {"btn_Importar"}, Sub(i As Form)
                                                                                                   importada = i
                                                                                                   CType(i, ExportarImportar.Form_importar_proxecto).Arquivo_mem = IO.Path.Combine(saida, "Casa.mem")
                                                                                                   Control(Of TextBox)(i, "txt_Directorio").Text = destino
                                                                                               End Sub)
                                                                 ElseIf TypeOf x Is Idiomas.Form_mensaxe Then
                                                                     mensaxes(x)
                                                                 End If
                                                             End Sub)
            Dim importado As String = IO.Path.Combine(destino, "Casa")
            ' The import's progress window names the import, in the program's language.
            Assert.Equal("Importando proyecto...", CType(GetType(ExportarImportar.Form_importar_proxecto).GetField("form_barra", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(importada), Form).Text)
            Assert.Equal("{\rtf1 memoria\par}", IO.File.ReadAllText(IO.Path.Combine(importado, "01 Memoria", "memoria.rtf")))
            ' The window closes as the imported work opens, and so keeps the plan in its own work.
            Assert.Equal("Situacion", BD_temporal.Ler(principal.P(), "SELECT Descripcion FROM Planos_Basico").Rows(0)(0))
            Assert.Equal(importado, GetType(WindowsApplication3.frmPrincipal).Assembly.GetType("WindowsApplication3.var_global").GetField("ruta_proyectos").GetValue(Nothing))
            Assert.Empty(avisos)
            ' Both windows speak the program's language, Spanish.
            Assert.Equal({"Exportar proyecto", "Importar proyecto"}, titulos)
            ' A work named with an apostrophe is proposed under its name as typed, with no escape to break the path.
            Using e As New ExportarImportar.Form_exportar_proxecto(principal.Novo_proxecto("Casa d'Ana"))
                Assert.Equal("Casa d'Ana.mem", Control(Of TextBox)(e, "txt_Arquivo").Text)
            End Using
            ' The town and province the work data window saves (quotes stored escaped) show in its data box as typed.
            principal.Menu_modal("MenuItemObraDatosLocalizacion", Sub(x As Form)
                                                                      If TypeOf x Is forms_comunes.form_modificar_proxecto Then
                                                                          Control(Of TextBox)(x, "txt_concello_proxecto").Text = "Vila d'Ana"
                                                                          Control(Of TextBox)(x, "txt_provincia_proxecto").Text = "A ""Coruña"""
                                                                          Control(Of Button)(x, "btn_aceptar").PerformClick()
                                                                      End If
                                                                  End Sub)
            Using e As New ExportarImportar.Form_exportar_proxecto(principal.ruta)
                e.Show()
                Dim liñas As String() = Control(Of TextBox)(e, "txt_datos_proxecto").Lines
                Assert.EndsWith(" A ""Coruña""", liñas(3))
                Assert.EndsWith(" Vila d'Ana", liñas(4))
            End Using
            ' In Galician, a file of the work another program holds open is named by a notice in Galician (before: in Spanish).
            principal.Elemento("MenuItemFerramentasIdiomaGalego").PerformClick()
            Dim aviso As String = Nothing
            Using aberta As New IO.FileStream(IO.Path.Combine(principal.ruta, "01 Memoria", "aberta.rtf"), IO.FileMode.Create, IO.FileAccess.ReadWrite, IO.FileShare.None)
                enchida = Nothing
                principal.Menu_modal("MenuItemArquivoExportar", Sub(x As Form)
                                                                     If TypeOf x Is ExportarImportar.Form_exportar_proxecto Then
                                                                         encher(x, {"btn_Exportar", "btn_Exportar", "btn_Cancelar"}, Sub(e As Form) Control(Of TextBox)(e, "txt_Directorio").Text = saida)
                                                                     ElseIf TypeOf x Is Idiomas.Form_mensaxe AndAlso aviso Is Nothing Then
                                                                         aviso = CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text
                                                                         x.Close()
                                                                         aberta.Dispose()
                                                                     End If
                                                                 End Sub)
            End Using
            Assert.StartsWith("Non se pode ler o arquivo", aviso)
            ' Cancelar abandons that export; the file let go, Exportar again in the same window writes the work (before: nothing).
            Assert.True(IO.File.Exists(IO.Path.Combine(saida, "Casa d'Ana.mem")))
        End Using
    End Sub

    <Fact>
    Public Sub Unha_obra_importada_de_novo_no_cartafol_que_ten_na_lista_abrese()
        Using principal As New Programa
            Dim mem As String = Exportar(principal.Novo_proxecto("Casa"), IO.Path.Combine(principal.proxectos, "exportados"))
            Dim destino As String = IO.Path.Combine(principal.proxectos, "importados")
            IO.Directory.CreateDirectory(destino)
            Dim importar = Function() As List(Of String)
                               Dim avisos As New List(Of String)
                               Dim enchida As Boolean = False
                               principal.Menu_modal("MenuItemArquivoImportar", Sub(x As Form)
                                                                                    If TypeOf x Is ExportarImportar.Form_importar_proxecto AndAlso Not enchida Then
                                                                                        enchida = True
                                                                                        CType(x, ExportarImportar.Form_importar_proxecto).Arquivo_mem = mem
                                                                                        Control(Of TextBox)(x, "txt_Directorio").Text = destino
                                                                                        x.BeginInvoke(New Action(Sub() Control(Of Button)(x, "btn_Importar").PerformClick()))
                                                                                    ElseIf TypeOf x Is Idiomas.Form_mensaxe AndAlso x.Visible Then
                                                                                        avisos.Add(CType(x, Idiomas.Form_mensaxe).lbl_mensaxe.Text)
                                                                                        x.Hide()
                                                                                        x.Close()
                                                                                    End If
                                                                                End Sub)
                               Return avisos
                           End Function
            Assert.Empty(importar())
            ' The imported folder is deleted outside the program, so the work stays on the list, and the .mem is unpacked there again.
            principal.Elemento("MenuItemArquivoInicio").PerformClick()
            IO.Directory.Delete(IO.Path.Combine(destino, "Casa"), True)
            ' It opens, as the work on the list (before: no permission for its college, and it stayed closed).
            Assert.Equal({"El proyecto ya está en la lista."}, importar())
            Assert.Equal("Casa", Programa.Control(principal.f, "lbl_nome_proxecto").Text)
            ' A work of a college the program has no permission for stays closed; the notice after the permission's tells so.
            BD_temporal.Executar(principal.P(), "UPDATE Datos_Proyecto SET colexio = 99")
            mem = Exportar(principal.ruta, IO.Path.Combine(principal.proxectos, "exportados2"))
            destino = IO.Path.Combine(principal.proxectos, "importados2")
            IO.Directory.CreateDirectory(destino)
            Assert.Equal("No se ha podido abrir el proyecto.", importar().Last())
            ' The main window is left at the start, as Archivo > Inicio leaves it (before: the earlier work's name and stage buttons, with no work behind them).
            Assert.Equal("", Programa.Control(principal.f, "lbl_nome_proxecto").Text)
            Assert.False(Programa.Control(principal.f, "Panel_botones").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Exportar_avisa_sen_cartafol_e_pregunta_antes_de_sobrescribir()
        Dim raiz As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim dir As String = Proxecto(raiz)
        Dim avisos As Integer = 0
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If x.Modal AndAlso x.GetType().Name = "Form_mensaxe" Then
                                            avisos += 1
                                            x.Close()
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        Dim saida As String = IO.Path.Combine(raiz, "exportados")
        Using f As New ExportarImportar.Form_exportar_proxecto(dir)
            f.Show()
            Control(Of TextBox)(f, "txt_Directorio").Text = saida
            Control(Of Button)(f, "btn_Exportar").PerformClick()
            Assert.Equal(1, avisos)
            Assert.False(IO.Directory.Exists(saida))

            ' A .mem already there is overwritten only when the question is accepted; closed, it stays.
            IO.Directory.CreateDirectory(saida)
            IO.File.WriteAllText(IO.Path.Combine(saida, "Casa.mem"), "anterior")
            Control(Of Button)(f, "btn_Exportar").PerformClick()
            Assert.Equal(2, avisos)
        End Using
        reloxo.Stop()
        Assert.Equal("anterior", IO.File.ReadAllText(IO.Path.Combine(saida, "Casa.mem")))
    End Sub

    <Fact>
    Public Sub Cancelar_na_barra_de_progreso_para_a_exportacion()
        Dim raiz As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim dir As String = Proxecto(raiz)
        Dim saida As String = IO.Path.Combine(raiz, "exportados")
        IO.Directory.CreateDirectory(saida)
        ' The export waits on a file another program holds open: Cancelar is pressed in the progress window, then the file let go and read again.
        Dim aberta As New IO.FileStream(IO.Path.Combine(dir, "01 Memoria", "aberta.rtf"), IO.FileMode.Create, IO.FileAccess.ReadWrite, IO.FileShare.None)
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        Dim aviso As Idiomas.Form_mensaxe = Application.OpenForms.OfType(Of Idiomas.Form_mensaxe)().FirstOrDefault()
                                        Dim barra As ExportarImportar.Form_Barra_de_Progreso = Application.OpenForms.OfType(Of ExportarImportar.Form_Barra_de_Progreso)().FirstOrDefault()
                                        If aviso Is Nothing OrElse barra Is Nothing Then Return
                                        If Not barra.cancelar Then
                                            Programa.Clic(Control(Of Button)(barra, "btn_Cancelar"))
                                        Else
                                            aberta.Dispose()
                                            aviso.Invoke(New Action(Sub() aviso.DialogResult = DialogResult.OK))
                                        End If
                                    End Sub
            reloxo.Start()
            Using f As New ExportarImportar.Form_exportar_proxecto(dir)
                f.Show()
                Control(Of TextBox)(f, "txt_Directorio").Text = saida
                Control(Of Button)(f, "btn_Exportar").PerformClick()
                ' No .mem is left (before: the export went on and wrote it).
                Assert.False(IO.File.Exists(IO.Path.Combine(saida, "Casa.mem")))
                reloxo.Stop()
                ' Exportar again in the same window writes it.
                Control(Of Button)(f, "btn_Exportar").PerformClick()
                Assert.True(IO.File.Exists(IO.Path.Combine(saida, "Casa.mem")))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Importar_onde_xa_esta_o_proxecto_non_o_sobrescribe()
        Dim raiz As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim mem As String = Exportar(Proxecto(raiz), IO.Path.Combine(raiz, "exportados"))
        Dim destino As String = IO.Path.Combine(raiz, "importados")
        IO.Directory.CreateDirectory(destino)
        Dim memoria As String = IO.Path.Combine(Importar(mem, destino), "01 Memoria", "memoria.rtf")
        IO.File.WriteAllText(memoria, "cambiada")

        ' The notice that the folder is already there is answered as it shows.
        Dim avisos As Integer = 0
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is Idiomas.Form_mensaxe).ToArray()
                                            avisos += 1
                                            f.Close()
                                        Next
                                    End Sub
            reloxo.Start()
            Assert.Equal("", Importar(mem, destino))
        End Using
        Assert.Equal(1, avisos)
        Assert.Equal("cambiada", IO.File.ReadAllText(memoria))
    End Sub

    <Fact>
    Public Sub Importar_nun_cartafol_rutas_e_dun_mem_danado()
        Dim raiz As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim mem As String = Exportar(Proxecto(raiz), IO.Path.Combine(raiz, "exportados"))
        ' In a folder whose name holds the manifest's, "ruta", the files land in the work's folder only (before: each also flat in that folder, over a file of its name).
        Dim destino As String = IO.Path.Combine(raiz, "rutas")
        IO.Directory.CreateDirectory(destino)
        Assert.Equal(IO.Path.Combine(destino, "Casa"), Importar(mem, destino))
        Assert.Empty(IO.Directory.GetFiles(destino))
        IO.Directory.Delete(IO.Path.Combine(destino, "Casa"), True)
        ' A byte of the database's packed data changed, as a bad copy leaves it.
        Dim bytes As Byte() = IO.File.ReadAllBytes(mem)
        Dim texto As String = Text.Encoding.GetEncoding(28591).GetString(bytes)
        Dim nome As Integer = texto.IndexOf("P_000001.mdb") + 12
        Dim datos As Integer = nome + BitConverter.ToUInt16(bytes, texto.LastIndexOf("PK" & Chr(3) & Chr(4), nome) + 28)
        bytes(datos + 20) = bytes(datos + 20) Xor CByte(&HFF)
        IO.File.WriteAllBytes(mem, bytes)
        Dim avisos As New List(Of String)
        Using reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        For Each f As Idiomas.Form_mensaxe In Application.OpenForms.OfType(Of Idiomas.Form_mensaxe)().ToArray()
                                            avisos.Add(f.lbl_mensaxe.Text)
                                            f.Close()
                                        Next
                                    End Sub
            reloxo.Start()
            ' It is told and not opened (before: the work opened with its database damaged).
            Assert.Equal("", Importar(mem, destino))
        End Using
        Assert.Equal({"No se puede leer el archivo " & mem}, avisos)
    End Sub
End Class
