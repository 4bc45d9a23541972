Imports System.Reflection

''' <summary>
''' The basic health-and-safety study (006 Form_estudio_bas_seguridad_salud, id 43) opened from the execution project's
''' menu of a new work: its boxes saved apart by their CAT rows (Est_Bas_Seg_Sal_Jus_/Fas_idioma).
''' </summary>
Public Class EstudioSeguridadeTests
    Implements IDisposable

    Private ReadOnly principal As New Programa

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
    End Sub

    <Fact>
    Public Sub O_estudo_garda_cada_caixa_no_seu_sitio_e_as_pon_no_documento()
        Dim ruta As String = principal.Novo_proxecto("Obra segura")
        Dim f As Form = principal.Abrir("lb_proyecto_ejecucion", "LinkLabel16")
        Assert.IsType(Of WindowsApplication3.Form_estudio_bas_seguridad_salud)(f)
        CType(Programa.Control(f, "Quavirix_01_asistencia"), RadioButton).Checked = True
        Programa.Control(f, "tb_coordinador").Text = "Ana Souto"
        Programa.Control(f, "TextBox8").Text = "120"
        ' The budget: PEM, % general expenses, % industrial profit and % VAT give the amounts and the PEC.
        For Each caixa As String() In {New String() {"TextBox1", "100000"}, New String() {"TextBox2", "13"}, New String() {"TextBox3", "6"}, New String() {"TextBox4", "21"}}
            Programa.Control(f, caixa(0)).Text = caixa(1)
        Next
        CType(Programa.Control(f, "CheckBox2"), CheckBox).Checked = True
        CType(Programa.Control(f, "btn_grabar_datos"), Button).PerformClick()

        f = principal.Volver_abrir("lb_proyecto_ejecucion", "LinkLabel16")
        Assert.Equal("Ana Souto", Programa.Control(f, "tb_coordinador").Text)
        Assert.Equal("120", Programa.Control(f, "TextBox8").Text)
        Assert.Equal("13000", Programa.Control(f, "TextBox10").Text)
        Assert.Equal("143990", Programa.Control(f, "TextBox9").Text)
        Assert.True(CType(Programa.Control(f, "CheckBox2"), CheckBox).Checked)
        Assert.False(CType(Programa.Control(f, "CheckBox1"), CheckBox).Checked)
        Dim documento As String = Programa.Documento(IO.Path.Combine(ruta, "01 Memoria", "Justificativa", "estudio_bas_seguridad_salud_esp_gen.rtf"))
        Assert.Contains("Ana Souto", documento)
        Assert.Contains("120", documento)
        Assert.Contains("13000", documento)
        Assert.Contains("24990", documento)
        Assert.Contains("143990", documento)
    End Sub
End Class
