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
    Public Sub Mensaxe_da_xanela_sae_no_seu_idioma()
        ' Message 98 (the project is already in the list) as frmPrincipal asks for it.
        Assert.Equal("O proxecto xa está na lista.", Xanela("frmPrincipal", "galego").mostrar_mensaje(98, False))
        Assert.Equal("El proyecto ya está en la lista.", Xanela("frmPrincipal", "espanol").mostrar_mensaje(98, False))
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
