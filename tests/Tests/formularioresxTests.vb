''' <summary>
''' Checks that switching a form_resx descendant to galego relabels its controls from a resx in the
''' language folder and updates its language state. Fiestra overrides recargar_formulario only to
''' record the call, and holds one label whose name forms the resource key.
''' </summary>
Public Class formularioresxTests

    Private Class Fiestra
        Inherits formulario_resx.form_resx
        Public recargada As Boolean
        Public etiqueta As New Label With {.Name = "lbl_titulo", .Text = "Título", .Width = 300}
        Public Sub New()
            Name = "Fiestra"
            Controls.Add(etiqueta)
        End Sub
        Public Overrides Sub recargar_formulario()
            recargada = True
        End Sub
    End Class

    <Fact>
    Public Sub Cambiar_o_idioma_reetiqueta_a_fiestra_e_as_suas_mensaxes()
        ' A random temp path, not yet created, with a trailing separator, serves as the language
        ' root.
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()) & IO.Path.DirectorySeparatorChar
        Using f As New Fiestra
            f.add_dir_idiomas(dir)
            Dim carpeta As String = IO.Path.Combine(dir, "galego", f.CompanyName)
            IO.Directory.CreateDirectory(carpeta)
            Using w As New Resources.ResXResourceWriter(IO.Path.Combine(carpeta, "Fiestra.resx"))
                w.AddResource("Fiestra.lbl_titulo", "Título en galego")
            End Using

            f.poner_idioma("galego")

            Assert.Equal("Título en galego", f.etiqueta.Text)
            Assert.True(f.recargada)
            Assert.Equal("galego", f.idioma)
            Assert.Equal(1, f.idiomaToInt())
            Assert.Equal("Proxecto exportado.", f.mostrar_mensaje(144))
            ' The key here has a lowercase form name, yet the same text is expected.
            Assert.Equal("Título en galego", f.cargar_texto("fiestra.lbl_titulo"))
        End Using
    End Sub
End Class
