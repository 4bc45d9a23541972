Imports OleDb
Imports Xunit

''' <summary>
''' The program's databases, read and written through Acceso_datos over the Jet stand-in, and the Jet rules the jobs' SQL
''' rests on. The working folder is the test assembly's folder, where the build lays out CAT.mdb, General.mdb and P_000001.mdb.
''' </summary>
Public Class AccesoDatosTests

    Private Const Jet As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>An empty database of its own (SQLite reads an empty file as one), so a test leaves the program's files alone.</summary>
    Private Function BaseDeProba() As Acceso_datos.Acceso_datos
        Dim ruta As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".mdb")
        IO.File.WriteAllBytes(ruta, New Byte() {})
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = New OleDbConnection(Jet & ruta)
        Return acceso
    End Function

    Private Function Ler(ByVal acceso As Acceso_datos.Acceso_datos, ByVal sql As String) As DataTable
        Dim erro As String = ""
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
        Assert.Equal("", acceso.ejecuta_actualizacion("INSERT INTO Proyectos (nombre_proy, ruta_proyecto, num_plantas, version) VALUES (""Casa """"A"""""", ""/tmp/proxecto de proba de Acceso_datos"", 2, ""2.0.41"")"))
        Dim fila As DataRow = Ler(acceso, "SELECT * FROM Proyectos WHERE ruta_proyecto = ""/tmp/proxecto de proba de Acceso_datos""").Rows(0)
        Assert.Equal("Casa ""A""", fila.Item("nombre_proy"))
        Assert.True(CInt(fila.Item("id_proyecto")) > 0)
        Assert.Equal(1, Ler(acceso, "SELECT * FROM Datos_Programa_Memorias").Rows.Count)
        ' The working folder is shared with the other tests: the project goes again, as Elimina_proxecto removes it.
        Assert.Equal("", acceso.ejecuta_actualizacion("DELETE FROM Proyectos WHERE ruta_proyecto = ""/tmp/proxecto de proba de Acceso_datos"""))
        acceso.cerrar_conexion()

        acceso.conexion = proxecto
        Assert.Equal("", acceso.ejecuta_multiples_actualizaciones(New String() {"insert into estados (ID_FORM, ID_IDIOMA, ESTADO) values (987654, 0, 1)", "", "update estados set estado = 2 where ID_FORM = 987654"}))
        Assert.Equal(2, Ler(acceso, "select * from estados where id_form = 987654 and id_idioma = 0").Rows(0).Item("estado"))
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
        Assert.False(IO.File.Exists("non_existe.mdb"))
    End Sub

    <Fact>
    Public Sub A_ruta_con_barras_de_Windows_atopa_o_catalogo_de_Vaillant()
        ' The connection string of Instalaciones.tipos_vaillant, and a name in other case as Windows would find it too.
        Dim acceso As New Acceso_datos.Acceso_datos
        For Each ruta As String In New String() {"bd\Vaillant.mdb", "BD\VAILLANT.MDB"}
            acceso.conexion = New OleDbConnection(Jet & ruta)
            Assert.Equal(0, Ler(acceso, "SELECT * FROM Xeradores_de_calor_Vaillant WHERE Gama in ('ecoTEC')").Rows.Count)
            acceso.cerrar_conexion()
        Next
    End Sub

    <Fact>
    Public Sub As_actualizacions_multiples_desfanse_todas_se_unha_falla()
        Dim acceso As Acceso_datos.Acceso_datos = BaseDeProba()
        acceso.ejecuta_actualizacion("CREATE TABLE estados (ID_FORM integer, ID_IDIOMA integer, ESTADO integer)")
        Dim erro As String = acceso.ejecuta_multiples_actualizaciones(New String() {"INSERT INTO estados VALUES (1, 0, 1)", "INSERT INTO non_hai VALUES (1)"})
        Assert.StartsWith("Error en la actualización de BD:", erro)
        Assert.Equal(0, Ler(acceso, "SELECT * FROM estados").Rows.Count)
        Assert.StartsWith("Error en la actualizacion de la BD:", acceso.ejecuta_actualizacion("INSERT INTO non_hai VALUES (1)"))
    End Sub

    <Fact>
    Public Sub Textos_entre_comiñas_dobres_verdadeiro_falso_e_maiusculas_como_en_Jet()
        Dim acceso As Acceso_datos.Acceso_datos = BaseDeProba()
        Assert.Equal("", acceso.ejecuta_actualizacion("CREATE TABLE Material (Nombre TEXT, en_norma BIT, Conductividad DOUBLE, Color LONG)"))
        Assert.Equal("", acceso.ejecuta_actualizacion("INSERT INTO Material VALUES (""d'auga """"fría"""""", TRUE, 0.5, 3)"))
        Assert.Equal("", acceso.ejecuta_actualizacion("INSERT INTO Material VALUES ('outro', False, 1, 4)"))
        Dim filas As DataTable = Ler(acceso, "SELECT * FROM Material WHERE en_norma = TRUE")
        Assert.Equal(1, filas.Rows.Count)
        Assert.Equal("d'auga ""fría""", filas.Rows(0).Item("Nombre"))
        Assert.Equal(True, filas.Rows(0).Item("en_norma"))
        Assert.Equal(3, filas.Rows(0).Item("Color"))
        ' Jet keeps True as -1, so SQL that compares with -1 finds the same row; and it compares text without regard to case.
        Assert.Equal(1, Ler(acceso, "SELECT * FROM Material WHERE en_norma = -1").Rows.Count)
        Assert.Equal(1, Ler(acceso, "SELECT * FROM Material WHERE Nombre = 'OUTRO'").Rows.Count)
        Assert.Equal("", acceso.ejecuta_actualizacion("DELETE * FROM Material WHERE Nombre = ""outro"""))
        Assert.Equal(1, Ler(acceso, "SELECT * FROM Material").Rows.Count)
    End Sub

    <Fact>
    Public Sub Cambiar_copiar_e_engadir_columnas_conserva_as_filas()
        Dim acceso As Acceso_datos.Acceso_datos = BaseDeProba()
        acceso.ejecuta_actualizacion("CREATE TABLE Cerramientos_Materiales (nombre_material TEXT(50), espesor TEXT(10))")
        acceso.ejecuta_actualizacion("INSERT INTO Cerramientos_Materiales (nombre_material, espesor) VALUES ('ladrillo', '0.5')")
        Assert.Equal("", acceso.ejecuta_actualizacion("ALTER TABLE Cerramientos_Materiales ALTER COLUMN espesor DOUBLE"))
        Assert.Equal(0.5, Ler(acceso, "SELECT * FROM Cerramientos_Materiales").Rows(0).Item("espesor"))
        Assert.NotEqual("", acceso.ejecuta_actualizacion("ALTER TABLE Cerramientos_Materiales ALTER COLUMN non_hai DOUBLE"))
        Assert.Equal("", acceso.ejecuta_actualizacion("ALTER TABLE Cerramientos_Materiales ADD COLUMN color INTEGER"))
        Assert.Equal("", acceso.ejecuta_actualizacion("ALTER TABLE Cerramientos_Materiales DROP COLUMN color"))
        Assert.False(Ler(acceso, "SELECT * FROM Cerramientos_Materiales").Columns.Contains("color"))
    End Sub

    <Fact>
    Public Sub Select_into_copia_a_taboa_co_seu_contador_como_fai_o_actualizador()
        ' funciones.FTabla_copiar_tabla("Datos_Agentes", "Agentes_LOE", ...) on a copy of General.mdb.
        Dim ruta As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".mdb")
        IO.File.Copy("General.mdb", ruta)
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = New OleDbConnection(Jet & ruta)
        acceso.ejecuta_actualizacion("INSERT INTO Datos_Agentes (id_tipo, Nombre) VALUES (4, 'Ana')")
        Dim erro As String = ""
        acceso.ejecuta_consulta("SELECT * INTO Agentes_copia FROM Datos_Agentes", erro)
        Assert.Equal("", erro)
        Assert.Equal("", acceso.ejecuta_actualizacion("INSERT INTO Agentes_copia (id_tipo, Nombre) VALUES (1, 'Brais')"))
        Dim copia As DataTable = Ler(acceso, "SELECT * FROM Agentes_copia ORDER BY id")
        Assert.Equal(2, copia.Rows.Count)
        Assert.Equal("Ana", copia.Rows(0).Item("Nombre"))
        Assert.Equal(CLng(copia.Rows(0).Item("id")) + 1, CLng(copia.Rows(1).Item("id")))
    End Sub

    <Fact>
    Public Sub Numeros_e_datas_escritos_como_texto_len_se_co_formato_do_idioma_como_en_Jet()
        ' guardar_material writes the conductivity as text in the user's format, '0,04' under a comma-decimal locale; the
        ' basic project's background writes its dates with ToShortDateString.
        Dim cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
        Try
            Dim acceso As Acceso_datos.Acceso_datos = BaseDeProba()
            acceso.ejecuta_actualizacion("CREATE TABLE [Material CTE] (nombre TEXT(50), conductividad DOUBLE, resistividad TEXT(50), data_licenza DATE)")
            Assert.Equal("", acceso.ejecuta_actualizacion("INSERT INTO [Material CTE] (nombre, conductividad, resistividad, data_licenza) VALUES ('ladrillo', '0,04', '0,55', '14/12/2026')"))
            Dim fila As DataRow = Ler(acceso, "SELECT * FROM [Material CTE]").Rows(0)
            Assert.Equal(0.04, fila.Item("conductividad"))
            Assert.Equal("0,55", fila.Item("resistividad"))
            Assert.Equal(New Date(2026, 12, 14), fila.Item("data_licenza"))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    <Fact>
    Public Sub Un_contador_numera_as_filas_que_se_engaden()
        ' The heating window's locals table, as frm_instal_calefaccion_CTE creates it; its rows are found again by max(Id).
        Dim acceso As Acceso_datos.Acceso_datos = BaseDeProba()
        Assert.Equal("", acceso.ejecuta_actualizacion("CREATE TABLE Ins_Cal_Loc_Tab_CTE ( Id counter , Id_local int , Local_CTE text(255)NULL )"))
        acceso.ejecuta_actualizacion("INSERT INTO Ins_Cal_Loc_Tab_CTE (Id_local, Local_CTE) VALUES (7, 'cociña')")
        acceso.ejecuta_actualizacion("INSERT INTO Ins_Cal_Loc_Tab_CTE (Id_local, Local_CTE) VALUES (7, 'baño')")
        Assert.Equal(2, CInt(Ler(acceso, "Select max (Id) as Id from Ins_Cal_Loc_Tab_CTE").Rows(0).Item("Id")))
    End Sub
End Class
