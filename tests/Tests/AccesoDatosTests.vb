' Each test gives Acceso_datos an OleDbConnection in its conexion field, then calls its query and
' update methods, which return an empty error string on success and a message with a fixed prefix
' on failure. Reads come back as a DataSet whose table is named "tabla". Tests that write to the
' shared databases delete their rows before they end, and the rollback test uses its own temporary
' file.
Imports OleDb
Imports Xunit

''' <summary>
''' The program's databases, read and written through Acceso_datos (Accesodatos) over the Jet stand-in. The working folder is the test assembly's folder, where the build lays out CAT.mdb, General.mdb and P_000001.mdb.
''' </summary>
Public Class AccesoDatosTests

    ''' <summary>
    ''' Data Source is appended as given, so a relative name such as "CAT.mdb" resolves against the
    ''' current directory the constructor sets.
    ''' </summary>
    Private Const Jet As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>An empty database of its own (SQLite reads an empty file as one), so a test leaves the program's files alone.</summary>
    Private Function BaseDeProba() As Acceso_datos.Acceso_datos
        ' A random name in the temp folder stops repeated runs from sharing one database.
        Dim ruta As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".mdb")
        IO.File.WriteAllBytes(ruta, New Byte() {})
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = New OleDbConnection(Jet & ruta)
        Return acceso
    End Function

    Private Function Ler(ByVal acceso As Acceso_datos.Acceso_datos, ByVal sql As String) As DataTable
        Dim erro As String = ""
        ' ejecuta_consulta fills erro by reference, so checking it first makes a failed query fail
        ' with its message rather than a null reference.
        Dim ds As DataSet = acceso.ejecuta_consulta(sql, erro)
        Assert.Equal("", erro)
        Return ds.Tables("tabla")
    End Function

    <Fact>
    Public Sub Le_e_escribe_CAT_General_e_P_000001_do_cartafol_de_traballo()
        ' The connections var_global makes, by relative path.
        Dim cat As New OleDbConnection(Jet & "CAT.mdb")
        Dim xeral As New OleDbConnection(Jet & "General.mdb")
        Dim proxecto As New OleDbConnection(Jet & "P_000001.mdb")
        Dim acceso As New Acceso_datos.Acceso_datos

        acceso.conexion = cat
        Assert.Equal("Longitud", Ler(acceso, "Select * from unidades_tipo where id_idioma = 0").Rows(0).Item("tipo"))
        Assert.Equal("", acceso.cerrar_conexion())

        acceso.conexion = xeral
        ' The doubled quotes in the VB literal become "Casa ""A""" in the SQL, which the database
        ' reads as Casa "A", the value checked below.
        Assert.Equal("", acceso.ejecuta_actualizacion("INSERT INTO Proyectos (nombre_proy, ruta_proyecto, num_plantas, version) VALUES (""Casa """"A"""""", ""/tmp/proxecto de proba de Acceso_datos"", 2, ""2.0.41"")"))
        Dim fila As DataRow = Ler(acceso, "SELECT * FROM Proyectos WHERE ruta_proyecto = ""/tmp/proxecto de proba de Acceso_datos""").Rows(0)
        Assert.Equal("Casa ""A""", fila.Item("nombre_proy"))
        Assert.True(CInt(fila.Item("id_proyecto")) > 0)
        Assert.Equal(1, Ler(acceso, "SELECT * FROM Datos_Programa_Memorias").Rows.Count)
        ' The working folder is shared with the other tests: the project goes again, as Elimina_proxecto removes it.
        Assert.Equal("", acceso.ejecuta_actualizacion("DELETE FROM Proyectos WHERE ruta_proyecto = ""/tmp/proxecto de proba de Acceso_datos"""))
        acceso.cerrar_conexion()

        acceso.conexion = proxecto
        ' The empty middle entry must not stop the batch, and the update must run after the
        ' insert: estado ends at 2, not 1.
        Assert.Equal("", acceso.ejecuta_multiples_actualizaciones(New String() {"insert into estados (ID_FORM, ID_IDIOMA, ESTADO) values (987654, 0, 1)", "", "update estados set estado = 2 where ID_FORM = 987654"}))
        Assert.Equal(2, Ler(acceso, "select * from estados where id_form = 987654 and id_idioma = 0").Rows(0).Item("estado"))
        ' The batch leaves the connection open; only cerrar_conexion closes it.
        Assert.Equal(ConnectionState.Open, proxecto.State)
        acceso.ejecuta_actualizacion("DELETE * FROM estados WHERE ID_FORM = 987654")
        acceso.cerrar_conexion()
        Assert.Equal(ConnectionState.Closed, proxecto.State)
    End Sub

    <Fact>
    Public Sub Unha_base_que_non_existe_non_se_abre_nin_se_crea()
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = New OleDbConnection(Jet & "non_existe.mdb")
        Assert.Equal("Error en la apertura de la BD", acceso.abrir_conexion())
        Dim erro As String = ""
        Assert.Null(acceso.ejecuta_consulta("SELECT * FROM Proyectos", erro))
        Assert.StartsWith("Error en la colsulta de la BD:", erro)
        ' A failed open must not create the file.
        Assert.False(IO.File.Exists("non_existe.mdb"))
    End Sub

    <Fact>
    Public Sub As_actualizacions_multiples_desfanse_todas_se_unha_falla()
        Dim acceso As Acceso_datos.Acceso_datos = BaseDeProba()
        acceso.ejecuta_actualizacion("CREATE TABLE estados (ID_FORM integer, ID_IDIOMA integer, ESTADO integer)")
        ' The second statement names a missing table, so the batch fails and the first insert is
        ' undone: estados keeps 0 rows.
        Dim erro As String = acceso.ejecuta_multiples_actualizaciones(New String() {"INSERT INTO estados VALUES (1, 0, 1)", "INSERT INTO non_hai VALUES (1)"})
        Assert.StartsWith("Error en la actualización de BD:", erro)
        Assert.Equal(0, Ler(acceso, "SELECT * FROM estados").Rows.Count)
        ' A single update uses a different error prefix from the batch, so each method's message
        ' is matched separately.
        Assert.StartsWith("Error en la actualizacion de la BD:", acceso.ejecuta_actualizacion("INSERT INTO non_hai VALUES (1)"))
    End Sub
End Class
