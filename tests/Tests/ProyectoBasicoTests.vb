''' <summary>
''' The basic-project windows (019) as a user reaches them: a new work, the stage menu's link, values typed into the
''' window, Grabar, the window reopened, and the document generated from the shipped templates.
''' </summary>
Public Class ProyectoBasicoTests
    Implements IDisposable

    Private ReadOnly principal As New Programa

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
    End Sub

    Private Shared Function Caixa(ByVal f As Control, ByVal nome As String) As Control
        Return Programa.Control(f, nome)
    End Function

    ''' <summary>The document the window generated last in the work's folder dir (nom_idioma_gen.rtf).</summary>
    Private Function Xerado_na_obra(ByVal dir As String, ByVal nom As String) As String
        Return Programa.Documento(IO.Directory.GetFiles(principal.ruta & dir, nom & "_*_gen.rtf")(0))
    End Function

    ''' <summary>The name and area boxes of one level's room rows, top to bottom.</summary>
    Private Shared Function Locais(ByVal f As Form, ByVal nivel As Integer) As Control()
        Return Caixa(f, "Panel2_" & nivel).Controls.Cast(Of Control)().OrderBy(Function(c) c.Top * 1000 + c.Left).ToArray()
    End Function

    <Fact>
    Public Sub O_programa_de_necesidades_garda_os_locais_de_cada_planta_e_os_pon_todos_no_documento()
        principal.Novo_proxecto("Obra do programa")
        Dim f As Form = principal.Abrir("lb_proyecto_basico", "LinkLabel14")
        Dim nomes(,) As String = {{"Cociña", "Salón"}, {"Dormitorio", "Baño"}}
        For nivel As Integer = 0 To 1
            For n As Integer = 0 To 1
                Locais(f, nivel)(2 * n).Text = nomes(nivel, n)
                Locais(f, nivel)(2 * n + 1).Text = (10 + nivel * 2 + n).ToString
            Next
        Next
        Premer(f, "btn_grabar_datos")

        f = principal.Volver_abrir("lb_proyecto_basico", "LinkLabel14")
        Assert.Equal("Dormitorio", Locais(f, 1)(0).Text)
        Assert.Equal("13", Locais(f, 1)(3).Text)
        Assert.Equal("Salón", Locais(f, 0)(2).Text)
        Dim documento As String = Xerado_na_obra("/01 Memoria/Expositiva y descriptiva", "Proy_Basico_programa_necesidades")
        For Each nome As String In {"Coci\'f1a", "Sal\'f3n", "Dormitorio", "Ba\'f1o"}
            Assert.Contains(nome, documento)
        Next
    End Sub

#Region "Shared with InstalacionesTests and documentostortafenTests until those move to the shipped working folder"
    ''' <summary>
    ''' A program folder holding the report template that CAT.mdb names for the document (dir\nom.rtf),
    ''' with a project folder inside it; the current directory moves to the program folder.
    ''' </summary>
    Friend Shared Function Cartafoles(ByVal dir As String, ByVal nom As String, ByVal modelo As String) As String
        Dim programa As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim proxecto As String = IO.Path.Combine(programa, "proxecto")
        IO.Directory.CreateDirectory(programa & dir.Replace("\", IO.Path.DirectorySeparatorChar))
        IO.Directory.CreateDirectory(proxecto & dir.Replace("\", IO.Path.DirectorySeparatorChar))
        IO.File.WriteAllText(programa & dir.Replace("\", IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar & nom & ".rtf", "{\rtf1 " & modelo & "\par}")
        Environment.CurrentDirectory = programa
        Return proxecto
    End Function

    Friend Shared Function Xerado(ByVal proxecto As String, ByVal dir As String, ByVal nom As String) As String
        Return IO.File.ReadAllText(proxecto & dir.Replace("\", IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar & nom & "_gen.rtf")
    End Function

    Friend Shared Sub Premer(ByVal f As Form, ByVal boton As String)
        CType(f.Controls.Find(boton, True)(0), Button).PerformClick()
    End Sub
#End Region
End Class
