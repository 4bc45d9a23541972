Public Class CrearMemoriaTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Private Shared Function Control(Of T As Control)(ByVal f As Form, ByVal nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    ''' <summary>
    ''' Answers the windows the composing opens over it: finishes the cover (or closes it when no cover is wanted),
    ''' closes the notice of the saved document, and closes any message, keeping its text.
    ''' </summary>
    Private Class Dialogos
        Implements IDisposable
        Private ReadOnly reloxo As New Timer With {.Interval = 100}
        Public con_portada As Boolean
        Public avisos As New List(Of String)
        Public mensaxes As New List(Of String)

        Public Sub New(ByVal con_portada As Boolean)
            Me.con_portada = con_portada
            AddHandler reloxo.Tick, AddressOf Responder
            reloxo.Start()
        End Sub

        Private Sub Responder(ByVal sender As Object, ByVal e As EventArgs)
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If TypeOf f Is Crear_Memoria.form_portada Then
                    reloxo.Stop()
                    If con_portada Then Control(Of Button)(f, "btn_finalizar").PerformClick() Else f.Close()
                    reloxo.Start()
                ElseIf TypeOf f Is Crear_Memoria.form_aviso Then
                    avisos.Add(CType(f, Crear_Memoria.form_aviso).ruta)
                    f.Close()
                ElseIf TypeOf f Is Crear_Memoria.Form_aviso_visado Then
                    avisos.Add(CType(f, Crear_Memoria.Form_aviso_visado).ruta)
                    f.Close()
                ElseIf f.Modal Then
                    mensaxes.Add(String.Join(" ", f.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)().Concat({c})).Select(Function(c) c.Text)))
                    f.Close()
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            reloxo.Dispose()
        End Sub
    End Class

    ''' <summary>A project folder holding one saved document (02 Planos\planos_proba_gen.rtf) and its report folder.</summary>
    Private Shared Function Proxecto(ByRef p As OleDb.OleDbConnection, ByVal id_form As Integer) As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "01 Memoria"))
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "02 Planos"))
        IO.File.WriteAllText(IO.Path.Combine(dir, "02 Planos", "planos_proba_gen.rtf"), "{\rtf1\ansi{\fonttbl{\f0\froman Times;}}\pard\f0 Planta baixa\par}")
        p = BD_temporal.Copia("P_000001.mdb",
            "DELETE FROM Datos_Proyecto",
            "INSERT INTO Datos_Proyecto (nombre_proy, descripcion, direccion) VALUES ('Casa Lugo', 'Vivenda unifamiliar', 'Rua Nova 3')")
        BD_temporal.Executar(p, "INSERT INTO estados (ID_FORM, ID_IDIOMA, ESTADO) VALUES (?, 1, 2)", id_form)
        Return dir
    End Function

    ''' <summary>The catalogue, with the document of form id_form listed in the composing table taboa.</summary>
    Private Shared Function Catalogo(ByVal taboa As String, ByVal menu As String, ByVal id_form As Integer, ByVal ParamArray mais() As String) As OleDb.OleDbConnection
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb", "DELETE FROM " & taboa)
        BD_temporal.Executar(cat, "INSERT INTO " & taboa & " (MENU, ORDEN, orden_memoria, Id_form) VALUES (?, 1, 1, ?)", menu, id_form)
        BD_temporal.Executar(cat, "DELETE FROM Documentos WHERE Id_form = ?", id_form)
        BD_temporal.Executar(cat, "INSERT INTO Documentos (Id_form, Id_idioma, nom_archivo, dir_archivo, titulo) VALUES (?, 1, 'planos_proba', '\02 Planos', 'Planos')", id_form)
        For Each s As String In mais
            BD_temporal.Executar(cat, s)
        Next
        Return cat
    End Function

    Private Shared Function Ler(ByVal ruta As String) As String
        Return IO.File.ReadAllText(ruta, Text.Encoding.GetEncoding(1252))
    End Function

    <Fact>
    Public Sub A_memoria_dunha_fase_leva_portada_introducion_e_os_documentos_gardados()
        Dim p As OleDb.OleDbConnection = Nothing
        Dim dir As String = Proxecto(p, 20)
        Dim cat As OleDb.OleDbConnection = Catalogo("Documentos_estudio_previo", "estudo_previo", 20)
        Using d As New Dialogos(True), f As New Crear_Memoria.Form_crear_memoria(cat, p, BD_temporal.Copia("General.mdb"))
            f.ruta_proxecto = dir
            f.add_idioma("galego")
            f.Show()
            Control(Of RadioButton)(f, "Quavirix_estudo_previo").Checked = True
            Control(Of Button)(f, "btn_Crear_proxecto").PerformClick()
            Assert.Empty(d.mensaxes)
            Dim memoria As String = IO.Path.Combine(dir, "01 Memoria", "memoria_estudo_previo_gal.rtf")
            Assert.Equal(New String() {memoria}, d.avisos.Select(Function(r) r.Replace("\", "/").Replace("//", "/")).ToArray())
            Dim texto As String = Ler(memoria)
            ' Cover, introduction and the saved document, in that order.
            Dim portada As Integer = texto.IndexOf("Casa Lugo")
            Dim introducion As Integer = texto.IndexOf("Vivenda unifamiliar")
            Dim documento As Integer = texto.IndexOf("Planta baixa")
            Assert.True(portada > 0 AndAlso portada < introducion AndAlso introducion < documento, texto)
            Assert.Contains("\margt800", texto)
        End Using
    End Sub

    <Fact>
    Public Sub A_portada_leva_os_datos_do_proxecto_e_a_sua_imaxe()
        Dim p As OleDb.OleDbConnection = Nothing
        Dim dir As String = Proxecto(p, 20)
        Dim imaxe As String = IO.Path.Combine(dir, "foto.png")
        Using b As New Drawing.Bitmap(4, 3)
            b.Save(imaxe, Drawing.Imaging.ImageFormat.Png)
        End Using
        BD_temporal.Executar(p, "INSERT INTO imagen_portada (portada, ruta_imagen) VALUES ('portada_anteproxecto_gal', ?)", imaxe)
        Using f As New Crear_Memoria.form_portada
            f.Id_Form = 2
            f.ruta_proyecto = dir
            f.oconn_P = p
            f.oconn_CAT = BD_temporal.Copia("CAT.mdb")
            f.add_idioma("galego")
            f.Show()
            Assert.Equal("Casa Lugo", Control(Of TextBox)(f, "tb_nombre").Text)
            Control(Of Button)(f, "btn_finalizar").PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Dim portada As String = Ler(IO.Path.Combine(dir, "01 Memoria", "Portada", "portada_anteproxecto_gal.rtf"))
        Assert.Contains("Anteproxecto", portada)
        Assert.Contains("Casa Lugo", portada)
        Assert.Contains("\pngblip\picw4\pich3", portada)
        Assert.False(IO.File.Exists(IO.Path.Combine(dir, "01 Memoria", "Portada", "portada_anteproxecto_gal_gen.rtf")))
    End Sub

    <Fact>
    Public Sub O_indice_de_planos_sen_portada_leva_a_introducion_e_as_listas()
        Dim p As OleDb.OleDbConnection = Nothing
        Dim dir As String = Proxecto(p, 20)
        Dim cat As OleDb.OleDbConnection = Catalogo("Documentos_planos", "planos", 20)
        Using d As New Dialogos(False), f As New Crear_Memoria.Form_crear_indice_planos(cat, p, BD_temporal.Copia("General.mdb"))
            f.ruta_proxecto = dir
            f.add_idioma("galego")
            f.Show()
            Control(Of Button)(f, "btn_Crear_proxecto").PerformClick()
            Assert.Empty(d.mensaxes)
            Assert.Single(d.avisos)
        End Using
        Dim texto As String = Ler(IO.Path.Combine(dir, "01 Memoria", "Doc_indice_planos_gal.rtf"))
        Assert.True(texto.IndexOf("Vivenda unifamiliar") < texto.IndexOf("Planta baixa"), texto)
        Assert.DoesNotContain("Casa Lugo", texto)
    End Sub

    <Fact>
    Public Sub Os_outros_documentos_compoñense_nun_documento()
        Dim p As OleDb.OleDbConnection = Nothing
        Dim dir As String = Proxecto(p, 47)
        Dim cat As OleDb.OleDbConnection = Catalogo("Documentos_otros_documentos", "loe", 47)
        Using d As New Dialogos(False), f As New Crear_Memoria.Form_crear_otros_documentos(cat, p, BD_temporal.Copia("General.mdb"))
            f.ruta_proxecto = dir
            f.add_idioma("galego")
            f.Show()
            Control(Of Button)(f, "btn_Crear_proxecto").PerformClick()
            Assert.Empty(d.mensaxes)
        End Using
        Assert.Contains("Planta baixa", Ler(IO.Path.Combine(dir, "01 Memoria", "Doc_otros_documentos_gal.rtf")))
    End Sub

    <Fact>
    Public Sub O_libro_do_edificio_leva_a_sua_portada_e_os_documentos()
        Dim p As OleDb.OleDbConnection = Nothing
        Dim dir As String = Proxecto(p, 105)
        Dim cat As OleDb.OleDbConnection = Catalogo("Documentos_libro_del_edificio", "libro_edificio", 105)
        Using d As New Dialogos(True), f As New Crear_Memoria.Form_crear_libro_edificio(cat, p, BD_temporal.Copia("General.mdb"))
            f.ruta_proxecto = dir
            f.add_idioma("galego")
            f.Show()
            Control(Of Button)(f, "btn_Crear_proxecto").PerformClick()
            Assert.Empty(d.mensaxes)
        End Using
        Dim texto As String = Ler(IO.Path.Combine(dir, "01 Memoria", "memoria_libro_del_edificio_gal.rtf"))
        Assert.True(texto.IndexOf("Libro do edificio") < texto.IndexOf("Planta baixa"), texto)
    End Sub

    <Fact>
    Public Sub Cada_epigrafe_de_visado_marcado_da_o_seu_documento()
        Dim p As OleDb.OleDbConnection = Nothing
        Dim dir As String = Proxecto(p, 20)
        Dim cat As OleDb.OleDbConnection = BD_temporal.Copia("CAT.mdb",
            "DELETE FROM Documentos WHERE Id_form = 20",
            "INSERT INTO Documentos (Id_form, Id_idioma, nom_archivo, dir_archivo, titulo) VALUES (20, 1, 'planos_proba', '\02 Planos', 'Planos')",
            "INSERT INTO Documentos_visado_nombres (id, idioma, nombre, ruta) VALUES (1, 1, 'Memoria descritiva', '')",
            "INSERT INTO Documentos_visado_memoria (id_visado, id_memoria, proxecto) VALUES (1, 20, 1)")
        Using d As New Dialogos(False), f As New Crear_Memoria.Form_memoria_visado(cat, p, BD_temporal.Copia("General.mdb"))
            f.ruta_proxecto = dir
            f.add_idioma("galego")
            f.Show()
            Control(Of RadioButton)(f, "quavirix_proxecto_basico").Checked = True
            Control(Of Button)(f, "btn_Crear_proxecto").PerformClick()
            Assert.Empty(d.mensaxes)
            Assert.Single(d.avisos)
        End Using
        Assert.Contains("Planta baixa", Ler(IO.Path.Combine(dir, "01 Memoria", "Memoria descritiva_gal.rtf")))
    End Sub
    <Fact>
    Public Sub Un_documento_sen_o_seu_rtf_xerado_non_se_compon()
        Dim p As OleDb.OleDbConnection = Nothing
        Dim dir As String = Proxecto(p, 20)
        IO.File.Delete(IO.Path.Combine(dir, "02 Planos", "planos_proba_gen.rtf"))
        Dim cat As OleDb.OleDbConnection = Catalogo("Documentos_estudio_previo", "estudo_previo", 20)
        Using d As New Dialogos(True), f As New Crear_Memoria.Form_crear_memoria(cat, p, BD_temporal.Copia("General.mdb"))
            f.ruta_proxecto = dir
            f.add_idioma("galego")
            f.Show()
            Control(Of RadioButton)(f, "Quavirix_estudo_previo").Checked = True
            Control(Of Button)(f, "btn_Crear_proxecto").PerformClick()
            ' Saved in the states table, but with no generated file: only the notice that nothing can be composed.
            Assert.Single(d.mensaxes)
            Assert.Empty(d.avisos)
        End Using
        Assert.False(IO.File.Exists(IO.Path.Combine(dir, "01 Memoria", "memoria_estudo_previo_gal.rtf")))
    End Sub
End Class
