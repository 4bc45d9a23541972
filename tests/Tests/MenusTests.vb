Imports Xunit

''' <summary>
''' An empty project database (SQLite under the Jet stand-in) in a temporary file, filled by the
''' program's own data access.
''' </summary>
Friend Module BD_temporal
    Friend Function Nova(ByVal ParamArray sql() As String) As OleDb.OleDbConnection
        Dim arquivo As String = IO.Path.GetTempFileName()
        Dim conexion As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & arquivo)
        Dim bd As New Acceso_datos.Acceso_datos
        bd.conexion = conexion
        For Each s As String In sql
            Dim erro As String = bd.ejecuta_actualizacion(s)
            If erro <> "" Then Throw New Exception(erro & " / " & s)
        Next
        bd.cerrar_conexion()
        Return conexion
    End Function

End Module

Public Class MenusTests

    <Fact>
    Public Sub O_estado_de_cada_documento_sae_da_taboa_estados_no_seu_idioma()
        Dim p As OleDb.OleDbConnection = BD_temporal.Nova(
            "CREATE TABLE estados (id_form INTEGER, id_idioma INTEGER, estado INTEGER)",
            "INSERT INTO estados VALUES (20, 1, 2)",
            "INSERT INTO estados VALUES (21, 0, 1)")
        Dim links(1) As Menus.Estructuras_menus.control_desarrollo
        links(0).id = 20 : links(0).valor = 5
        links(1).id = 21 : links(1).valor = 5
        Menus.funciones_menus.carga_valor_links(links, "1", p)
        Assert.Equal(2, links(0).valor)
        ' Finished in Spanish only: nothing yet in Galician.
        Assert.Equal(0, links(1).valor)
    End Sub
End Class
