''' <summary>
''' The files the program reads at run time: the messages embedded in Idiomas and the window
''' captions under idiomas\ in the working folder (the test assembly's folder).
''' </summary>
Public Class ArquivosTests

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Private Shared Function Xanela(ByVal nome As String, ByVal idioma As String) As formulario_resx.form_resx
        Dim f As New formulario_resx.form_resx
        f.Name = nome
        f.add_dir_idiomas(IO.Path.Combine(Environment.CurrentDirectory, "idiomas") & IO.Path.DirectorySeparatorChar)
        f.add_idioma(idioma)
        Return f
    End Function

    <Fact>
    Public Sub O_menu_de_inicio_sae_co_idioma_escollido()
        ' Form_menu_inicio reads idiomas\<language>\<CompanyName>\Form_menu_inicio.resx.
        Using f As New Menus.Form_menu_inicio
            f.add_dir_idiomas(IO.Path.Combine(Environment.CurrentDirectory, "idiomas") & IO.Path.DirectorySeparatorChar)
            f.poner_idioma("galego")
            Assert.Equal("Novo proxecto", f.Controls.Find("LinkLb_nuevo", True)(0).Text)
            f.poner_idioma("espanol")
            Assert.Equal("Nuevo proyecto", f.Controls.Find("LinkLb_nuevo", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub Menus_da_xanela_principal_nos_dous_idiomas()
        ' The menu texts cambiar_idioma_menu reads stand in the main window's own resx file.
        Dim gal As formulario_resx.form_resx = Xanela("frmPrincipal", "galego")
        Dim esp As formulario_resx.form_resx = Xanela("frmPrincipal", "espanol")
        Assert.True(IO.File.Exists(gal.ruta_fichero_resx), gal.ruta_fichero_resx)
        Assert.Equal("&Arquivo", gal.cargar_texto("MenuItemArquivo"))
        Assert.Equal("&Archivo", esp.cargar_texto("MenuItemArquivo"))
    End Sub

    <Fact>
    Public Sub O_modelo_do_documento_pasa_a_rtf_cos_datos_da_xanela()
        ' The work definition (Id_Form 12) in Galician: CAT.mdb's documentos names its template,
        ' gen_xslt turns it into XSLT and the form's XML fills it in, as the document jobs do.
        Dim cat As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "CAT.mdb"))
        Dim nome As String = funciones.funciones.get_fichero_rtf(12, 1, cat)
        Dim dir As String = funciones.funciones.get_directorio_rtf(12, 1, cat)
        Dim proxecto As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim carpeta As String = dir.Replace("\"c, IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(proxecto & carpeta)
        Assert.True(IO.File.Exists(Environment.CurrentDirectory & carpeta & nome & ".rtf"), nome)

        Dim f As New funciones.funciones
        f.gen_xslt(nome & ".rtf", dir, nome, proxecto, Environment.CurrentDirectory)
        Dim xml As New Xml.XmlDocument
        xml.LoadXml("<informe><titulo_rtf>Definición do traballo</titulo_rtf></informe>")
        Dim xslt As New Xml.Xsl.XslCompiledTransform
        xslt.Load(proxecto & carpeta & nome & ".xslt")
        Dim rtf As New IO.StringWriter
        xslt.Transform(xml, Nothing, rtf)
        Assert.StartsWith("{\rtf1", rtf.ToString())
        Assert.Contains("Definición do traballo", rtf.ToString())
        Assert.Contains("mem_texto_rtf_mem", rtf.ToString())
    End Sub

    <Fact>
    Public Sub O_texto_do_informe_sae_do_seu_arquivo_en_rtf()
        ' The DB SI report reads its fixed texts from the textos_xml base in the chosen language.
        Assert.Equal("Se a altura de evacuaci\'f3n excede de 24 m.", Idiomas.IdiomasUtilidades.leer_arquivo_resx("columna_seca_nota", Idiomas.IdiomasUtilidades.Idiomas.galego, "textos_xml", True))
        Assert.Equal("Si la altura de evacuaci\'f3n excede de 24 m.", Idiomas.IdiomasUtilidades.leer_arquivo_resx("columna_seca_nota", Idiomas.IdiomasUtilidades.Idiomas.espanol, "textos_xml", True))
    End Sub
End Class
