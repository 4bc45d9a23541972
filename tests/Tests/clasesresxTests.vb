' Tests a round trip of window texts through a resx file and a label's resizing. crear_string_resx
' reads a form's texts, crear_plantilla_resx writes them to a temporary .resx file, and
' cambiar_idioma applies that file to a second form. The tests expect the second form to receive
' the first form's texts.
Imports clases_resx

Public Class clasesresxTests

    ''' <summary>
    ''' Names are fixed and only texts vary, so a template made from one instance matches another by
    ''' control name.
    ''' </summary>
    Private Shared Function Fiestra(ByVal texto As String) As Form
        Dim f As New Form With {.Name = "frm", .Text = texto}
        Dim panel As New Panel With {.Name = "pnl"}
        panel.Controls.Add(New CheckBox With {.Name = "chk", .Text = texto & " opción", .Width = 200})
        f.Controls.Add(panel)
        Return f
    End Function

    <Fact>
    Public Sub A_plantilla_resx_dunha_fiestra_volve_poñer_os_seus_textos()
        Dim arquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".resx")
        Dim clase As New funciones_resx
        Using orixe As Form = Fiestra("Orixe")
            clase.crear_plantilla_resx(arquivo, clase.crear_string_resx(orixe, ""))
        End Using
        Using destino As Form = Fiestra("Destino")
            clase.cambiar_idioma(destino, arquivo, False)
            Assert.Equal("Orixe", destino.Text)
            Assert.Equal("Orixe opción", destino.Controls("pnl").Controls("chk").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Un_texto_que_di_texto_volve_ao_seu_control()
        Dim arquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".resx")
        Dim clase As New funciones_resx
        Using orixe As Form = Fiestra("Orixe do texto")
            clase.crear_plantilla_resx(arquivo, clase.crear_string_resx(orixe, ""))
        End Using
        Using destino As Form = Fiestra("Destino")
            clase.cambiar_idioma(destino, arquivo, False)
            Assert.Equal("Orixe do texto", destino.Text)
            Assert.Equal("Orixe do texto opción", destino.Controls("pnl").Controls("chk").Text)
        End Using
    End Sub

    <Fact>
    Public Sub A_etiqueta_medra_coas_liñas_do_texto_traducido()
        Dim clase As New funciones_resx
        Using f As New Form
            Dim etiqueta As Control = New Label With {.Width = 60}
            f.Controls.Add(etiqueta)
            clase.add_texto_to_control(etiqueta, "curto")
            ' At width 60, "curto" fits one line and gives a height of 24; the longer text wraps,
            ' so the height must grow.
            Assert.Equal(24, etiqueta.Height)
            clase.add_texto_to_control(etiqueta, "un texto moito máis longo que non cabe nunha soa liña da etiqueta")
            Assert.True(etiqueta.Height > 24)
            Assert.Equal("un texto moito máis longo que non cabe nunha soa liña da etiqueta", etiqueta.Text)
        End Using
    End Sub
End Class
