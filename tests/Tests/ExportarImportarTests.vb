Imports System.Windows.Forms
Imports Xunit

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
        For Each s As String In New String() {"DELETE FROM Datos_Proyecto",
            "INSERT INTO Datos_Proyecto (id_proyecto, nombre_proy, descripcion, fecha, direccion, numero_direccion, municipio, provincia, num_plantas, num_sotanos, ruta_proyecto, tipo_edificio, version) " &
            "VALUES (1, 'Casa', 'Vivenda', '01/02/2026', 'Rua Nova', '3', 'Lugo', 'Lugo', 2, 0, '" & dir & "', 'vivenda', '2.0.41')"}
            Assert.Equal("", bd.ejecuta_actualizacion(s))
        Next
        bd.cerrar_conexion()
        Return dir
    End Function

    <Fact>
    Public Sub Un_proxecto_exportado_a_mem_importase_noutro_cartafol()
        Dim raiz As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim dir As String = Proxecto(raiz)
        Dim saida As String = IO.Path.Combine(raiz, "exportados")
        Dim destino As String = IO.Path.Combine(raiz, "importados")
        IO.Directory.CreateDirectory(saida)
        IO.Directory.CreateDirectory(destino)

        Using f As New ExportarImportar.Form_exportar_proxecto(dir)
            Assert.True(f.proxecto_cargado)
            f.Show()
            Assert.Equal("Casa.mem", Control(Of TextBox)(f, "txt_Arquivo").Text)
            Control(Of TextBox)(f, "txt_Directorio").Text = saida
            ' The attached documents stay out of the export.
            Control(Of CheckBox)(f, "chk_docAsociados").Checked = False
            Control(Of Button)(f, "btn_Exportar").PerformClick()
        End Using
        Assert.True(IO.File.Exists(IO.Path.Combine(saida, "Casa.mem")))

        Dim importado As String
        Using f As New ExportarImportar.Form_importar_proxecto
            f.Show()
            f.Arquivo_mem = IO.Path.Combine(saida, "Casa.mem")
            Control(Of TextBox)(f, "txt_Directorio").Text = destino
            Control(Of Button)(f, "btn_Importar").PerformClick()
            Assert.True(f.importacion_hecha)
            importado = f.ruta_proxecto
        End Using

        Assert.Equal(IO.Path.Combine(destino, "Casa"), importado)
        Assert.Equal("{\rtf1 memoria\par}", IO.File.ReadAllText(IO.Path.Combine(importado, "01 Memoria", "memoria.rtf")))
        Assert.False(IO.File.Exists(IO.Path.Combine(importado, "05 Documentos asociados", "foto.txt")))
        Dim p As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(importado, "P_000001.mdb"))
        Assert.Equal("Casa", BD_temporal.Ler(p, "SELECT nombre_proy FROM Datos_Proyecto").Rows(0)(0))
    End Sub
End Class
