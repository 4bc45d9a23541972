Imports Xunit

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
End Class
