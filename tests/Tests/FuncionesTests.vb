' Runs funciones' document, storage and file services against real files and Jet databases, and
' checks the results. Each test gets fresh folders from Cartafol and fresh empty .mdb files from
' Base, which runs the given statements and hands back the connection. The tested call then
' writes, and Ler reads the outcome back through Acceso_datos, failing on any error text. Tests
' that move the current directory put it back in Finally, because relative names such as
' "P_000001.mdb" only resolve from the assembly folder that the constructor sets. Message boxes
' raised by tested code are answered by a WinForms Timer that polls open forms.
Imports OleDb

''' <summary>
''' The services of funciones that every document job rests on: the RTF template turned into
''' XSLT and into the document &lt;nome&gt;_gen.rtf, the form's state, the static and dynamic
''' panels saved to the project database and read back, the text controls' RTF files and the
''' check of a project folder. Each test works in folders and databases of its own.
''' </summary>
Public Class FuncionesTests

    ''' <summary>
    ''' Connection-string prefix for the Jet OLE DB provider; every caller appends a file path, so
    ''' the data source is always one .mdb file.
    ''' </summary>
    Private Const Jet As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts from the assembly
        ' folder, where the copied sample databases are found by bare file name.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Private Function Cartafol() As String
        ' GetRandomFileName gives a new name on each call, so no two tests share a folder; nothing
        ' here deletes them afterwards.
        Dim ruta As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(ruta)
        Return ruta
    End Function

    ''' <summary>An empty database of its own, with the tables given.</summary>
    Private Function Base(ByVal ParamArray sql() As String) As OleDbConnection
        ' A new random path for each call keeps every test's tables apart, even where two tests
        ' create tables with the same names.
        Dim ruta As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".mdb")
        IO.File.WriteAllBytes(ruta, New Byte() {})
        Dim conexion As New OleDbConnection(Jet & ruta)
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = conexion
        For Each s As String In sql
            ' Each statement must return an empty error string, so a wrong CREATE or INSERT fails
            ' here, at setup, instead of showing up later as a puzzling query result.
            Assert.Equal("", acceso.ejecuta_actualizacion(s))
        Next
        ' Closed through the same access object before the connection is returned, so the tested
        ' code receives only the connection and its string.
        acceso.cerrar_conexion()
        Return conexion
    End Function

    ''' <summary>
    ''' Runs a query and returns its first table; the error text is checked before the table is
    ''' used, so a bad SQL string fails with its message instead of an index error on an empty
    ''' DataSet.
    ''' </summary>
    Private Function Ler(ByVal conexion As OleDbConnection, ByVal sql As String) As DataTable
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = conexion
        Dim erro As String = ""
        Dim ds As DataSet = acceso.ejecuta_consulta(sql, erro)
        acceso.cerrar_conexion()
        Assert.Equal("", erro)
        Return ds.Tables(0)
    End Function

    <Fact>
    Public Sub O_modelo_RTF_da_o_documento_gen_rtf_cos_datos_do_XML()
        Dim programa As String = Cartafol()
        Dim proxecto As String = Cartafol()
        Dim directorio As String = IO.Path.DirectorySeparatorChar & "plantillas"
        IO.Directory.CreateDirectory(programa & directorio)
        IO.Directory.CreateDirectory(proxecto & directorio)
        ' The template is written only under the program folder and the data only under the
        ' project folder, so reading from the wrong root fails the test.
        IO.File.WriteAllText(programa & directorio & IO.Path.DirectorySeparatorChar & "informe.rtf", "{\rtf1\ansi Obra: @nome!\par Axentes: |axentes/axente!\par Ascensor: $ascensor!\par Garaxe: $garaxe!\par{\trowd\cellx2000 Planta\cell\row }{\trowd\cellx2000 #planta!@nome! (@superficie! m2)#planta!\cell\row }Fin\par}")
        IO.File.WriteAllText(proxecto & directorio & IO.Path.DirectorySeparatorChar & "informe.xml", "<?xml version=""1.0"" encoding=""UTF-8""?><informe><nome>Casa &amp; Horta</nome><axentes><axente>Ana</axente><axente>Berta</axente><axente>Carlos</axente></axentes><ascensor value=""1""/><garaxe value=""0""/><planta><nome>Baixa</nome><superficie>120</superficie></planta><planta><nome>Primeira</nome><superficie>95</superficie></planta></informe>")
        ' The template is reached through the current directory, which is why it points at the
        ' program folder for the call.
        Environment.CurrentDirectory = programa
        Try
            Dim xml As New funciones.clase_xml(Nothing, Nothing, proxecto, "galego")
            ' directorio starts with a separator, so it is appended directly to each root; the
            ' result is written beside the XML as informe_gen.rtf.
            xml.gen_rtf("informe", directorio, False, False, False, False, False, False, "", True)
        Finally
            ' Restored even when gen_rtf throws, so later tests in the same process still find the
            ' sample databases by relative name.
            Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        End Try

        Dim documento As String = IO.File.ReadAllText(proxecto & directorio & IO.Path.DirectorySeparatorChar & "informe_gen.rtf")
        Assert.StartsWith("{\rtf1\ansi Obra: Casa & Horta\par ", documento)
        Assert.Contains("Axentes: Ana, Berta y Carlos\par ", documento)
        ' The table row marked with #planta! stands once for each planta, in its place.
        Assert.Contains("Ascensor: X\par Garaxe: \par{\trowd\cellx2000 Planta\cell\row }{\trowd\cellx2000 Baixa (120 m2)\cell\row }{\trowd\cellx2000 Primeira (95 m2)\cell\row }Fin\par}", documento)
        Assert.True(IO.File.Exists(proxecto & directorio & IO.Path.DirectorySeparatorChar & "informe.xslt"))
    End Sub

    ''' <summary>
    ''' The arguments run form, language, state. Calls (57,1,1), (57,0,1) and (57,1,2) leave one row
    ''' for language 0 with state 1 and one for language 1 with state 2, the third call replacing
    ''' the first. This ordering proves the key is form plus language. The empty database shows that
    ''' grabar_estado creates the estados table itself.
    ''' </summary>
    <Fact>
    Public Sub grabar_estado_crea_a_taboa_estados_e_garda_un_estado_por_formulario_e_idioma()
        Dim conexion As OleDbConnection = Base()
        funciones.funciones.grabar_estado(57, 1, 1, conexion)
        funciones.funciones.grabar_estado(57, 0, 1, conexion)
        funciones.funciones.grabar_estado(57, 1, 2, conexion)
        Dim filas As DataTable = Ler(conexion, "select * from estados where id_form = 57 order by id_idioma")
        Assert.Equal(2, filas.Rows.Count)
        Assert.Equal(1, CInt(filas.Rows(0).Item("estado")))
        Assert.Equal(2, CInt(filas.Rows(1).Item("estado")))
    End Sub

    ''' <summary>
    ''' Only controls with a Tag take part. The untagged box is neither saved, which leaves a count
    ''' of 2, nor overwritten on load, so it keeps "queda". The apostrophe in the saved text checks
    ''' that quoting survives the SQL round trip.
    ''' </summary>
    <Fact>
    Public Sub Os_paneis_estaticos_gardan_e_cargan_os_valores_dos_controis_con_tag()
        Dim conexion As OleDbConnection = Base()
        Using formulario As New Form
            formulario.Name = "Form_proba"
            Dim panel As New Panel With {.Name = "Panel1"}
            Dim texto As New TextBox With {.Name = "Txt_superficie", .Tag = "P01", .Text = "O'Neil 120"}
            Dim marca As New CheckBox With {.Name = "Ckb_ascensor", .Tag = "P02", .Checked = True}
            Dim sen_tag As New TextBox With {.Name = "Txt_libre", .Text = "non se garda"}
            panel.Controls.AddRange(New Control() {texto, marca, sen_tag})
            formulario.Controls.Add(panel)

            funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(formulario, conexion, "Form_proba_controis")
            ' Each row is keyed by the dotted name path of form, panel and control.
            Dim filas As DataTable = Ler(conexion, "SELECT * FROM Form_proba_controis WHERE NOME_CONTROL = 'Form_proba.Panel1.Txt_superficie'")
            Assert.Equal("O'Neil 120", filas.Rows(0).Item("VALOR"))
            Assert.Equal(2, Ler(conexion, "SELECT * FROM Form_proba_controis").Rows.Count)

            ' The controls are changed before loading, so the assertions that follow can only pass
            ' if the load itself restores them.
            texto.Text = ""
            marca.Checked = False
            sen_tag.Text = "queda"
            funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(formulario, conexion, "Form_proba_controis")
            Assert.Equal("O'Neil 120", texto.Text)
            Assert.True(marca.Checked)
            Assert.Equal("queda", sen_tag.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The catalogue table is the panel's tabla plus "idioma" and the values table is tabla plus
    ''' "Val". Catalogue Tipo T gives a TextBox and C a CheckBox, with labels taken from the rows
    ''' whose idioma matches (1 here). The second half rebuilds the panel on a new Panel with the
    ''' same name and loads the saved values back.
    ''' </summary>
    <Fact>
    Public Sub Os_paneis_dinamicos_crean_os_controis_do_catalogo_e_gardan_os_seus_valores()
        Dim cat As OleDbConnection = Base("CREATE TABLE Probaidioma (id INT, idioma INT, Tipo TEXT, Texto_Form TEXT, Texto_xml TEXT, Texto_Doc TEXT, Tabla TEXT)",
            "INSERT INTO Probaidioma VALUES (1, 1, 'T', 'Superficie útil', 'superficie', '', 'No')",
            "INSERT INTO Probaidioma VALUES (2, 1, 'C', 'Ten ascensor', 'ascensor', 'O edificio ten ascensor', 'No')",
            "INSERT INTO Probaidioma VALUES (2, 0, 'C', 'Tiene ascensor', 'ascensor', 'El edificio tiene ascensor', 'No')")
        Dim p As OleDbConnection = Base("CREATE TABLE ProbaVal (Id_Relacionado INT, Valor TEXT)")
        Using formulario As New Form
            Dim panel As New Panel With {.Name = "Panel_proba", .Width = 400, .Height = 300}
            formulario.Controls.Add(panel)
            Dim paneis(0) As funciones.clase_paneles_dinamicos.Controles_paneles
            paneis(0).panel = panel
            paneis(0).tabla = "Proba"
            ' This constructor takes the language as "galego" here and as 1 later; both are
            ' accepted.
            Dim dinamicos As New funciones.clase_paneles_dinamicos(p, cat, 1, paneis, "galego")

            dinamicos.carga_panel_form(panel, "Proba")
            Assert.Equal("", dinamicos.error_txt)
            Dim texto As TextBox = panel.Controls.OfType(Of TextBox)().Single()
            Dim marca As CheckBox = panel.Controls.OfType(Of CheckBox)().Single()
            Assert.Equal("Ten ascensor", marca.Text.Trim())
            texto.Text = "120"
            marca.Checked = True
            dinamicos.salva_paneles(panel, "Proba")
            ' One row per filled control: the text for id 1 and the check for id 2.
            Assert.Equal(2, Ler(p, "SELECT * FROM ProbaVal").Rows.Count)

            Dim xml As New funciones.clase_xml(p, cat, "", 1)
            ' A text control gives <Texto_xml>value</Texto_xml>; a checked box gives an element
            ' holding nombre_<Texto_xml> with the Texto_Doc of the chosen language.
            Assert.Equal("<superficie>120</superficie><ascensor><nombre_ascensor>O edificio ten ascensor</nombre_ascensor></ascensor>", xml.xml_panel(panel, "Proba"))

            Dim outro As New Panel With {.Name = "Panel_proba", .Width = 400, .Height = 300}
            formulario.Controls.Add(outro)
            paneis(0).panel = outro
            ' A separate instance with a fresh panel, so nothing is carried over from the first
            ' load except what went through ProbaVal.
            Dim de_novo As New funciones.clase_paneles_dinamicos(p, cat, 1, paneis, 1)
            de_novo.carga_panel_form(outro, "Proba")
            Assert.Equal("120", outro.Controls.OfType(Of TextBox)().Single().Text)
            Dim marca_cargada As CheckBox = outro.Controls.OfType(Of CheckBox)().Single()
            Assert.True(marca_cargada.Checked)

            ' Unchecking and saving deletes the row for id 2 instead of storing a false value.
            marca_cargada.Checked = False
            de_novo.salva_paneles(outro, "Proba")
            Assert.Equal(0, Ler(p, "SELECT * FROM ProbaVal WHERE Id_Relacionado = 2").Rows.Count)
        End Using
    End Sub

    ''' <summary>
    ''' Catalogue rows of Tipo R1 become the RadioButtons of one Groupb. The saved row holds the
    ''' catalogue id of the checked button, here 2 for the last one.
    ''' </summary>
    <Fact>
    Public Sub Un_boton_dun_grupo_do_panel_marcase_e_gardase()
        Dim cat As OleDbConnection = Base("CREATE TABLE Probaidioma (id INT, idioma INT, Tipo TEXT, Texto_Form TEXT, Texto_xml TEXT, Texto_Doc TEXT, Tabla TEXT)",
            "INSERT INTO Probaidioma VALUES (1, 1, 'R1', 'Unifamiliar', 'pro_uni', '', 'No')",
            "INSERT INTO Probaidioma VALUES (2, 1, 'R1', 'Colectiva', 'pro_col', '', 'No')")
        Dim p As OleDbConnection = Base("CREATE TABLE ProbaVal (Id_Relacionado INT, Valor TEXT)")
        Using formulario As New Form
            Dim panel As New Panel With {.Name = "Panel_proba", .Width = 400, .Height = 300}
            formulario.Controls.Add(panel)
            Dim paneis(0) As funciones.clase_paneles_dinamicos.Controles_paneles
            paneis(0).panel = panel
            paneis(0).tabla = "Proba"
            Dim dinamicos As New funciones.clase_paneles_dinamicos(p, cat, 1, paneis, 1)
            dinamicos.carga_panel_form(panel, "Proba")

            ' A click on a button of a group on the form's own panel, as the user makes it.
            panel.Controls.OfType(Of controles.Groupb)().Single().Controls.OfType(Of RadioButton)().Last().Checked = True
            dinamicos.salva_paneles(panel, "Proba")
            Assert.Equal(2, CInt(Ler(p, "SELECT * FROM ProbaVal").Rows(0).Item("Id_Relacionado")))
        End Using
    End Sub

    ''' <summary>
    ''' Each control is saved to a file named exactly after its Name, with no extension. The
    ''' control's text is read back from that file by a new control of the same name.
    ''' </summary>
    <Fact>
    Public Sub Os_textos_dos_TextControl_gardanse_e_cargan_como_RTF_no_cartafol_do_formulario()
        Dim ruta As String = Cartafol()
        Dim controis() As controles.TextControl_01 = {New controles.TextControl_01 With {.Name = "TextControl_011"}}
        controis(0).TextControl.Text = "Memoria descritiva"
        funciones.funciones.Gardar_TextControis(controis, ruta)
        Assert.True(IO.File.Exists(IO.Path.Combine(ruta, "TextControl_011")))

        Dim cargados() As controles.TextControl_01 = {New controles.TextControl_01 With {.Name = "TextControl_011"}}
        funciones.funciones.Cargar_TextControis(cargados, ruta)
        Assert.Equal("Memoria descritiva", cargados(0).TextControl.Text.Trim())
    End Sub

    <Fact>
    Public Sub crea_ruta_crea_cada_nivel_dunha_ruta_absoluta()
        ' None of the three nested folders exist and their names contain spaces, so every level
        ' has to be created.
        Dim ruta As String = IO.Path.Combine(Cartafol(), "00 Documentos", "Libro Edificio", "Docs")
        funciones.funciones.crea_ruta(ruta)
        Assert.True(IO.Directory.Exists(ruta))
    End Sub

    ''' <summary>
    ''' Copia_directorio returns False once any subfolder fails, even when another one copies after
    ''' it.
    ''' </summary>
    <Fact>
    Public Sub Copia_directorio_da_False_se_falla_un_subcartafol_e_outro_copiase_despois()
        ' A file stands where one subfolder goes, so that subfolder fails; each in turn, so that in either listing order it comes before the other (before: True, the later one's result).
        For Each mal As String In {"a", "b"}
            Dim origen As String = Cartafol()
            Dim destino As String = Cartafol()
            For Each d As String In {"a", "b"}
                IO.Directory.CreateDirectory(IO.Path.Combine(origen, d))
                IO.File.WriteAllText(IO.Path.Combine(origen, d, "f.txt"), d)
            Next
            ' An empty file takes the subfolder's name in the destination, so that one subfolder
            ' cannot be created.
            IO.File.WriteAllText(IO.Path.Combine(destino, mal), "")
            Assert.False(funciones.funciones.Copia_directorio(origen, destino, False))
        Next
    End Sub

    ''' <summary>
    ''' With the overwrite flag set, an existing file is replaced and the call reports True.
    ''' </summary>
    <Fact>
    Public Sub Copia_directorio_sobreescribe_o_ficheiro_que_xa_esta_se_se_lle_pide()
        Dim origen As String = Cartafol()
        Dim destino As String = Cartafol()
        IO.File.WriteAllText(IO.Path.Combine(origen, "f.txt"), "novo")
        IO.File.WriteAllText(IO.Path.Combine(destino, "f.txt"), "vello")
        ' Before: the old file stayed and the copy said False.
        Assert.True(funciones.funciones.Copia_directorio(origen, destino, True))
        Assert.Equal("novo", IO.File.ReadAllText(IO.Path.Combine(destino, "f.txt")))
    End Sub

    ''' <summary>
    ''' With no active window to capture, the call reports False and leaves no file.
    ''' </summary>
    <Fact>
    Public Sub garda_imaxen_da_pantalla_da_False_sen_xanela_activa_que_capturar()
        ' No window of the program is active, so the capture fails and nothing is saved (before: True).
        Dim arquivo As String = IO.Path.Combine(Cartafol(), "imaxe.gif")
        Assert.False(funciones.funciones.garda_imaxen_da_pantalla(arquivo, 0, 0, 10, 10))
        Assert.False(IO.File.Exists(arquivo))
    End Sub

    ''' <summary>
    ''' A copy of the real project database is accepted. An empty folder is rejected, and so is a
    ''' zero-byte file with the right name, so the name alone is not enough. A path that does not
    ''' exist gives its own state.
    ''' </summary>
    <Fact>
    Public Sub Verificar_ruta_Proxecto_recoñece_o_cartafol_dun_proxecto()
        Dim proxecto As String = Cartafol()
        IO.File.Copy("P_000001.mdb", IO.Path.Combine(proxecto, "P_000001.mdb"))
        Assert.Equal(funciones.funciones.Estado_ruta_proxecto.AA_CORRECTO, funciones.funciones.Verificar_ruta_Proxecto(proxecto))

        Dim sen_base As String = Cartafol()
        Assert.Equal(funciones.funciones.Estado_ruta_proxecto.AD_RUTA_NON_VALIDA, funciones.funciones.Verificar_ruta_Proxecto(sen_base))
        IO.File.WriteAllBytes(IO.Path.Combine(sen_base, "P_000001.mdb"), New Byte() {})
        Assert.Equal(funciones.funciones.Estado_ruta_proxecto.AD_RUTA_NON_VALIDA, funciones.funciones.Verificar_ruta_Proxecto(sen_base))
        Assert.Equal(funciones.funciones.Estado_ruta_proxecto.AB_NON_EXISTE_A_RUTA, funciones.funciones.Verificar_ruta_Proxecto(IO.Path.Combine(proxecto, "non_existe")))
    End Sub

    ''' <summary>
    ''' Two walls share "Ladrillo" and differ in their second material. This lets the delete show
    ''' which materials are removed and which are kept.
    ''' </summary>
    <Fact>
    Public Sub Os_peches_CTE_gardanse_cos_seus_materiais_lense_por_capas_e_eliminanse()
        ' The tables as Form_DB_HE makes them when they are missing.
        Dim conexion As OleDbConnection = Base("CREATE TABLE Cerramiento_CTE (nombre text(255) NOT NULL , num_materiales int , Kc double, sRutaimaxe text NULL,he double, hi double, creacionK  int)",
            "CREATE TABLE Cerramientos_Materiales_CTE (nombre_cerramiento text(255)  NULL , nombre_material text(255) NULL , posicion int, espesor double, color  int)",
            "CREATE TABLE materiales_nuevos (nombre text(255) NOT NULL,en_norma bit,tipo_material text(255)  NULL,conductividad double,color long,textura text(255) NULL,resistividad text(50) NULL)")
        Dim peches(1) As Tipos_de_datos.Estructuras.peche
        For i As Integer = 0 To 1
            peches(i).nome = "Muro " & i
            peches(i).Kc = 0.55
            peches(i).He = 25
            peches(i).Hi = 7.7
            peches(i).ruta_imaxe = "\05 Documentos asociados\imagenes\peches\Muro " & i & ".Gif"
            peches(i).num_materiais = 2
            ReDim peches(i).materiais(1)
            peches(i).materiais(0).nome = "Ladrillo"
            peches(i).materiais(0).conductividade = 0.49
            peches(i).materiais(0).grosor = 0.12
            ' Colours are checked back through ToArgb, since a reloaded Color compares unequal to
            ' a named one with the same ARGB value.
            peches(i).materiais(0).cor = Color.FromArgb(255, 200, 80, 40)
            peches(i).materiais(1).nome = If(i = 0, "Illante", "Lan de rocha")
            peches(i).materiais(1).conductividade = 0.034
            peches(i).materiais(1).grosor = 0.05
            peches(i).materiais(1).cor = Color.Yellow
        Next
        ' Both walls are saved through the True flag, and with them the materials they use.
        funciones.funciones.guardar_cerramientos_CTE(peches, conexion, True)

        Dim muro As Tipos_de_datos.Estructuras.peche = funciones.funciones.cargar_cerramiento_CTE("Muro 0", conexion)
        Assert.False(muro.vacio)
        Assert.Equal(2, muro.num_materiais)
        Assert.Equal("\05 Documentos asociados\imagenes\peches\Muro 0.Gif", muro.ruta_imaxe)
        Assert.Equal("Ladrillo", muro.materiais(0).nome)
        Assert.Equal(Color.Yellow.ToArgb(), muro.materiais(1).cor.ToArgb())
        Assert.Equal(2, funciones.funciones.cargar_cerramientos_CTE(conexion).Length)
        ' An unknown name gives a peche with vacio set instead of an error.
        Assert.True(funciones.funciones.cargar_cerramiento_CTE("Non existe", conexion).vacio)

        ' Deleting Muro 0 with its materials keeps the brick that Muro 1 still uses.
        Assert.Equal("", funciones.funciones.eliminar_cerramiento_CTE("Muro 0", conexion, True))
        Assert.True(funciones.funciones.cargar_cerramiento_CTE("Muro 0", conexion).vacio)
        Dim materiais As New List(Of String)
        For Each m As Tipos_de_datos.Estructuras.material In funciones.funciones.cargar_materiales_CTE(conexion)
            materiais.Add(m.nome)
        Next
        ' "Illante" was used only by Muro 0 and goes with it. "Ladrillo" stays because Muro 1 uses
        ' it, and "Lan de rocha" stays too.
        Assert.Equal(New String() {"Ladrillo", "Lan de rocha"}, materiais.ToArray())
        Assert.Equal(2, funciones.funciones.cargar_cerramiento_CTE("Muro 1", conexion).num_materiais)
    End Sub

    ''' <summary>
    ''' Each tag's text is replaced in the generated RTF, by a picture when its file exists and by
    ''' nothing when it does not. The RichTextBox load checks that the edited file still parses as
    ''' RTF.
    ''' </summary>
    <Fact>
    Public Sub A_imaxe_dun_peche_entra_no_documento_no_sitio_da_sua_etiqueta()
        Dim dir As String = Cartafol()
        Dim documento As String = IO.Path.Combine(dir, "informe_gen.rtf")
        IO.File.WriteAllText(documento, "{\rtf1\ansi Muro:\par @imaxe_muro! \par Fin\par}")
        Dim imaxe As String = IO.Path.Combine(dir, "Muro.Gif")
        Using b As New Bitmap(100, 40)
            ' 100 by 40 pixels: scaled to 500 wide it must become 200 high, since 500 × 40 / 100 =
            ' 200.
            b.Save(imaxe, Imaging.ImageFormat.Gif)
        End Using
        Dim etiquetas(1) As Tipos_de_datos.Estructuras.imaxes_peches
        etiquetas(0).tag = "@imaxe_muro!"
        etiquetas(0).ruta = imaxe
        ' A wall without its picture file only loses its tag.
        etiquetas(1).tag = "Fin"
        etiquetas(1).ruta = IO.Path.Combine(dir, "non_existe.Gif")
        funciones.funciones.insertar_imagenes_en_etiquetas(documento, etiquetas)

        Dim rtf As String = IO.File.ReadAllText(documento)
        Assert.DoesNotContain("@imaxe_muro!", rtf)
        Assert.DoesNotContain("Fin", rtf)
        ' Scaled to 500 pixels wide, keeping its proportions.
        Assert.Matches("Muro:\\par \\tab\{\\pict\\[a-z]+blip.*\\picw500\\pich200", rtf)
        Using leido As New RichTextBox
            leido.Rtf = rtf
            Assert.StartsWith("Muro:", leido.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The text of each control goes in where its sign stands in documento_gen.rtf. The edited file
    ''' must still hold text after the sign, including a Unicode escape, when read back.
    ''' </summary>
    <Fact>
    Public Sub Os_textos_dos_TextControl_entran_no_documento_no_sitio_da_sua_sinal()
        Dim documento As String = IO.Path.Combine(Cartafol(), "memoria")
        ' The sum sign, beyond code page 1252 as in DB-HE's results rows, reads back after the editor's save.
        IO.File.WriteAllText(documento & "_gen.rtf", "{\rtf1\ansi Introducion\par @texto_memoria@\par \u8721?A Fin\par}")
        Dim texto As New controles.TextControl_01
        texto.TextControl.Text = "Memoria descritiva da obra"
        Using temporal As New TXTextControl.TextControl
            ' Signs and controls are matched by position in the two arrays; the temporary editor
            ' is disposed as soon as the insert returns.
            funciones.funciones.Insertar_textos_TXTextControl(New String() {"@texto_memoria@"}, New Object() {texto}, documento, temporal)
        End Using
        Using leido As New RichTextBox
            leido.Rtf = IO.File.ReadAllText(documento & "_gen.rtf")
            ' RichTextBox turns each \par into vbLf, so the three paragraphs come back joined by
            ' line feeds.
            Assert.Equal("Introducion" & vbLf & "Memoria descritiva da obra" & vbLf & ChrW(8721) & "A Fin", leido.Text.Trim())
        End Using
    End Sub

    ''' <summary>
    ''' Uses a copy of the real project database, since the agents' tables come from it. The agents
    ''' flagged in AgenteLOE_2 are listed and the one flagged only in AgenteLOE_1 is not, each shown
    ''' as Nombre, two spaces, Apellido. The document name contains double quotes to check quoting.
    ''' </summary>
    <Fact>
    Public Sub Os_axentes_marcados_dun_documento_gardanse_e_volven_marcados()
        Dim ruta As String = IO.Path.Combine(Cartafol(), "P_000001.mdb")
        IO.File.Copy("P_000001.mdb", ruta)
        Dim conexion As New OleDbConnection(Jet & ruta)
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = conexion
        Assert.Equal("", acceso.ejecuta_multiples_actualizaciones(New String() {"INSERT INTO Agentes_LOE (AgenteLOE_2, Nombre, Apellido) VALUES (True, 'Ana', 'Pazos')",
            "INSERT INTO Agentes_LOE (AgenteLOE_2, Nombre, Apellido) VALUES (True, 'Xan', 'Lema')", "INSERT INTO Agentes_LOE (AgenteLOE_1, Nombre, Apellido) VALUES (True, 'Promotora', 'SL')"}))
        acceso.cerrar_conexion()

        Dim lista As New CheckedListBox
        Dim axentes As DataSet = Nothing
        Assert.True(funciones.funciones.reencher_lista_axentes(conexion, "memoria ""A""", 1, lista, axentes))
        Assert.Equal(New String() {"Ana  Pazos", "Xan  Lema"}, lista.Items.Cast(Of String)().ToArray())
        lista.SetItemChecked(1, True)
        ' Saving stores which items are checked for this document, and reloading marks the same
        ' indices.
        Assert.True(funciones.funciones.gardar_lista_axentes(conexion, "memoria ""A""", 1, lista))

        Dim de_novo As New CheckedListBox
        funciones.funciones.reencher_lista_axentes(conexion, "memoria ""A""", 1, de_novo, axentes)
        Assert.Equal(New Integer() {1}, de_novo.CheckedIndices.Cast(Of Integer)().ToArray())
        de_novo.SetItemChecked(1, False)
        funciones.funciones.gardar_lista_axentes(conexion, "memoria ""A""", 1, de_novo)
        ' After index 1 is unchecked and saved, no rows remain, so each save replaces the
        ' document's earlier entries.
        Assert.Equal(0, Ler(conexion, "SELECT * FROM Agentes_Documentos").Rows.Count)
    End Sub

    <Fact>
    Public Sub As_listas_de_imaxes_dun_formulario_gardanse_e_cargan_por_lista()
        ' Two lists share one table under different keys. Saving list P00_01 again after removing
        ' an item replaces only that key's rows.
        Dim conexion As OleDbConnection = Base()
        Dim lista As New ListBox
        lista.Items.AddRange(New Object() {"planta baixa.jpg", "fachada d'Ana.png"})
        funciones.funciones.garda_listaImaxes(lista, "Ctrl_ListaImaxen_P00_01", "frm_LE_InstalacionTermica_listas", conexion)
        Dim outra As New ListBox
        outra.Items.Add("caldeira.jpg")
        funciones.funciones.garda_listaImaxes(outra, "Ctrl_ListaImaxen_P00_02", "frm_LE_InstalacionTermica_listas", conexion)
        lista.Items.RemoveAt(0)
        funciones.funciones.garda_listaImaxes(lista, "Ctrl_ListaImaxen_P00_01", "frm_LE_InstalacionTermica_listas", conexion)

        Dim cargada As New ListBox
        cargada.Items.Add("vella.jpg")
        ' Loading clears what the list already held, so "vella.jpg" is gone; the apostrophe in the
        ' saved name checks quoting.
        funciones.funciones.carga_listaImaxes(cargada, "Ctrl_ListaImaxen_P00_01", "frm_LE_InstalacionTermica_listas", conexion)
        Assert.Equal(New String() {"fachada d'Ana.png"}, cargada.Items.Cast(Of String)().ToArray())
        funciones.funciones.carga_listaImaxes(cargada, "Ctrl_ListaImaxen_P00_02", "frm_LE_InstalacionTermica_listas", conexion)
        Assert.Equal(New String() {"caldeira.jpg"}, cargada.Items.Cast(Of String)().ToArray())
    End Sub

    ''' <summary>
    ''' The project's own database and the general list of projects both hold nombre_proy. The
    ''' update writes the new value to both and returns it, double quotes included.
    ''' </summary>
    <Fact>
    Public Sub Os_datos_do_proxecto_lense_e_cambian_na_sua_base_e_na_lista_de_proxectos()
        Dim dir As String = Cartafol()
        IO.File.Copy("P_000001.mdb", IO.Path.Combine(dir, "P_000001.mdb"))
        IO.File.Copy("General.mdb", IO.Path.Combine(dir, "General.mdb"))
        Dim p As New OleDbConnection(Jet & IO.Path.Combine(dir, "P_000001.mdb"))
        Dim g As New OleDbConnection(Jet & IO.Path.Combine(dir, "General.mdb"))
        BD_temporal.Executar(p, "INSERT INTO Datos_Proyecto (nombre_proy, ruta_proyecto, version) VALUES ('Casa', ?, '2.0.41')", dir)
        BD_temporal.Executar(g, "INSERT INTO Proyectos (nombre_proy, ruta_proyecto) VALUES ('Casa', ?)", dir)

        Assert.Equal("Casa", funciones.funciones.dato_campo_proyecto(p, "nombre_proy"))
        Assert.Equal("Casa ""Nova""", funciones.funciones.actualiza_campo_proyecto(p, g, "nombre_proy", "Casa ""Nova"""))
        Assert.Equal("Casa ""Nova""", funciones.funciones.dato_campo_proyecto(p, "nombre_proy"))
        Assert.Equal("Casa ""Nova""", Ler(g, "SELECT * FROM Proyectos").Rows(0).Item("nombre_proy"))
        ' The pictures folder is the project's ruta_proyecto followed by the shared relative path.
        Assert.Equal(dir & funciones.funciones.ruta_dinamica_das_imaxes_do_proxecto, funciones.funciones.cargar_dir_imaxes_peches_obra(p))
    End Sub

    ''' <summary>
    ''' compruebaExisteTabla returns True when it had to create the table and False when it exists,
    ''' without changing the columns. Adding a column that is already there leaves three columns,
    ''' not four.
    ''' </summary>
    <Fact>
    Public Sub As_taboas_e_columnas_que_faltan_engadense_ao_abrir_un_proxecto_vello()
        Dim conexion As OleDbConnection = Base()
        Assert.True(funciones.funciones.compruebaExisteTabla("Pliego_generales_datos", conexion, " (data_licencia DATETIME, numero_licencia text(255)) "))
        Assert.False(funciones.funciones.compruebaExisteTabla("Pliego_generales_datos", conexion, " (data_licencia DATETIME) "))
        funciones.funciones.FTabla_inserta_campo_tabla("Pliego_generales_datos", "data_firma_documento", " DATETIME ", conexion)
        funciones.funciones.FTabla_inserta_campo_tabla("Pliego_generales_datos", "data_firma_documento", " DATETIME ", conexion)
        Assert.Equal(3, Ler(conexion, "SELECT * FROM Pliego_generales_datos").Columns.Count)
        Assert.Equal("", funciones.funciones.FTabla_elimina_campo_tabla("Pliego_generales_datos", "numero_licencia", conexion))
        Assert.False(Ler(conexion, "SELECT * FROM Pliego_generales_datos").Columns.Contains("numero_licencia"))
    End Sub

    ''' <summary>
    ''' 11 = 8 + 2 + 1, so bits 0, 1 and 3 are set. The array puts the least significant bit first,
    ''' "1101", and is padded with zeros to 256 characters.
    ''' </summary>
    <Fact>
    Public Sub PasarDecimalABinario_da_os_bits_do_numero()
        ' 11 is 1011: bit i at position i, the rest zeros.
        Assert.Equal("1101" & New String("0"c, 252), New String(funciones.funciones.PasarDecimalABinario(11)))
    End Sub

    <Fact>
    Public Sub O_ficheiro_de_version_cunha_declaracion_XML_dase_enteiro()
        ' A loopback listener answers exactly one request, because BeginGetContext is called only
        ' once. The body starts with an XML declaration and a comment ahead of the root.
        Dim servidor As New Net.HttpListener
        servidor.Prefixes.Add("http://127.0.0.1:18731/")
        servidor.Start()
        servidor.BeginGetContext(Sub(r)
                                     Dim c As Net.HttpListenerContext = servidor.EndGetContext(r)
                                     Dim xml() As Byte = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0""?><!-- v --><version><a>2.0.41</a><b>x.zip</b><c>si</c></version>")
                                     c.Response.OutputStream.Write(xml, 0, xml.Length)
                                     c.Response.Close()
                                 End Sub, Nothing)
        Try
            ' The texts of the root's three child elements come back in document order.
            Assert.Equal({"2.0.41", "x.zip", "si"}, funciones.funciones.Comprobar_se_hai_unha_actualizacion_off_line("http://127.0.0.1:18731", "version.xml"))
        Finally
            ' Closed in Finally so the fixed port is freed even when the assertion fails.
            servidor.Close()
        End Try
    End Sub

    <Fact>
    Public Sub cadena_vacia_toma_un_nulo_da_base_por_baleiro()
        ' A database null counts as an empty string.
        Assert.True(New funciones.funciones().cadena_vacia(DBNull.Value))
    End Sub

    <Fact>
    Public Sub O_segundo_nivel_repite_so_a_fila_marcada_cando_e_a_segunda_da_taboa()
        ' segundo_nivel names each relation in a message box; it is closed.
        Dim reloxo As New Timer With {.Interval = 100}
        ' The open forms are copied with ToArray first, since closing a form changes
        ' Application.OpenForms while it is being enumerated.
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If x.Modal AndAlso x.GetType().Name.Contains("MessageBox") Then x.Close()
                                    Next
                                End Sub
        reloxo.Start()
        ' The timer's ticks are handled inside the message box's own modal loop, which is why it
        ' can close the box during this call.
        Dim xslt As String = New funciones.funciones().segundo_nivel("{\rtf1\ansi{\trowd\cellx2000 Planta\cell\row }{\trowd\cellx2000 +planta~@nome!+planta~\cell\row }Fin\par}")
        reloxo.Stop()
        ' The heading row stays in its place; the marked row, without its marks, becomes the planta template.
        Assert.Equal("{\rtf1\ansi{\trowd\cellx2000 Planta\cell\row }]]><xsl:apply-templates select=""planta""/><![CDATA[Fin\par}]]></xsl:template><xsl:template match=""planta""><![CDATA[{\trowd\cellx2000 @nome!\cell\row }", xslt)
    End Sub

    ''' <summary>
    ''' A NULL provincia returns 0 instead of failing on the lookup, even though the catalogue has a
    ''' province to match.
    ''' </summary>
    <Fact>
    Public Sub ObtenIdProvinciaProxecto_da_0_a_unha_obra_sen_provincia()
        Dim p As OleDbConnection = Base("CREATE TABLE Datos_Proyecto (provincia TEXT)", "INSERT INTO Datos_Proyecto VALUES (NULL)")
        Dim cat As OleDbConnection = Base("CREATE TABLE Provincias (CodigoProvincia INT, Provincia TEXT)", "INSERT INTO Provincias VALUES (27, 'Lugo')")
        Assert.Equal(0, funciones.funciones.ObtenIdProvinciaProxecto(p, cat))
    End Sub

End Class
