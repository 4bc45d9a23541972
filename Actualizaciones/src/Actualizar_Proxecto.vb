' Brings a project's database up to the level of the current program. actualizar_proxecto compares
' the project's version with the memories version and, when the project is older, calls one step
' per release in ascending order. Each step that changes data opens its own Jet connection to
' P_000001.mdb in the project folder and runs its ALTER or UPDATE statements through Acceso_datos.
' Each step then writes its own version into Datos_Proyecto through
' actualizar_version_do_proxecto. A failing step writes a line to a log file in the project folder
' and stops the chain at once; a run that gets through deletes that log.
Imports Acceso_datos.Acceso_datos
Imports System.IO
Imports OleDb

Partial Public Class Actualizar_Proxecto
    ''' <summary>
    ''' Name of the log file; its full path is the trimmed project folder, the platform separator
    ''' and this name.
    ''' </summary>
    Const NOME_LOG As String = "LogActualizacionProxecto.log"
    ''' <summary>
    ''' Threshold of the last step in actualizar_proxecto. That step writes the literal "2.0.41",
    ''' and every log message starts with the literal "2.0.41 -&gt;", so neither of those texts
    ''' follows a change to this constant.
    ''' </summary>
    Const VERSION_ACTUAL As String = "2.0.41"

    ''' <summary>
    ''' Project version as given, lower-cased and trimmed; nothing reassigns it during a run, so
    ''' every step's threshold is tested against the starting version, not against the versions
    ''' written by earlier steps.
    ''' </summary>
    Private _version_proxecto As String
    ''' <summary>
    ''' Version of the memories; a project is upgraded only when this compares greater, as a string,
    ''' than _version_proxecto.
    ''' </summary>
    Private _version_memorias As String
    ''' <summary>
    ''' Project folder, trimmed; every step builds its connection string from it plus P_000001.mdb,
    ''' and the log file lives there too.
    ''' </summary>
    Private _ruta_proxecto As String
    ''' <summary>
    ''' Stored as given, without the trimming applied to the project path.
    ''' </summary>
    Private _ruta_memorias As String
    ''' <summary>
    ''' Read by step 1.0.08 as the source of material conductivities, a Material table whose rows
    ''' carry a Nome column; the log messages call its database the study database.
    ''' </summary>
    Private _conexionG As OleDbConnection
    Private _conexionCat As OleDbConnection

    ''' <summary>
    ''' Written to by every failing step before it returns fallo_na_actualizacion.
    ''' </summary>
    Private Log As Log.LogClase

    ''' <summary>
    ''' Setting this after construction changes the database that step 1.0.08 copies conductivities
    ''' from.
    ''' </summary>
    Public Property conexionG() As OleDbConnection
        Get
            Return _conexionG
        End Get
        Set(ByVal Value As OleDbConnection)

            _conexionG = Value

        End Set
    End Property

    Public Property conexionCat() As OleDbConnection
        Get
            Return _conexionCat
        End Get
        Set(ByVal Value As OleDbConnection)

            _conexionCat = Value

        End Set
    End Property
    ''' <summary>
    ''' Neither version argument may be Nothing, since ToLower is called on both. Trimming and
    ''' lower-casing make the later string comparisons ignore surrounding spaces and letter case,
    ''' e.g. " 2.0.25 " is stored as "2.0.25".
    ''' </summary>
    Public Sub New(ByVal version_do_proxecto As String, ByVal version_de_memorias As String, _
                    ByVal ruta_proxecto As String, ByVal conexionG As OleDbConnection, _
                    ByVal conexionCat As OleDbConnection, ByVal ruta_memorias As String)

        _version_proxecto = version_do_proxecto.ToLower.Trim
        _version_memorias = version_de_memorias.ToLower.Trim
        _ruta_proxecto = ruta_proxecto.Trim
        _conexionG = conexionG
        _conexionCat = conexionCat
        _ruta_memorias = ruta_memorias
        Log = New Log.LogClase(_ruta_proxecto & Path.DirectorySeparatorChar & NOME_LOG)
    End Sub

    ''' <summary>
    ''' Returns actualizacion_exitosa when the versions are equal or every needed step succeeded,
    ''' version_proxecto_superior when the project is newer than the memories, and
    ''' fallo_na_actualizacion when a step fails or the log cannot be deleted. Versions are compared
    ''' as strings, character by character: "2.0.08" &lt; "2.0.10" because '0' &lt; '1' at the fifth
    ''' character, and "1" &lt; "1.0.00" because a prefix sorts first.
    ''' </summary>
    Public Function actualizar_proxecto() As mensaxe_actualizar_proxecto

        Dim resposta As mensaxe_actualizar_proxecto
        ' Starting as success is what makes equal versions return success, since neither branch
        ' below then changes resposta.
        resposta = mensaxe_actualizar_proxecto.actualizacion_exitosa
        ' Control da versión das memorias
        If _version_memorias > _version_proxecto Then

            If _version_proxecto < "1" Then


            End If
            ' Each block runs when the starting version is below its threshold. A project at
            ' 2.0.25 with memories at 2.0.41 therefore calls the steps for 2.0.27, 2.0.29, 2.0.30,
            ' 2.0.31, 2.0.40 and 2.0.41 in that order. A failing step returns at once, which
            ' leaves Datos_Proyecto at the version written by the last step that succeeded and
            ' skips the log deletion below.
            If _version_proxecto < "1.0.00" Then

                resposta = actualizacion_1_0_00()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "1.0.01" Then
                resposta = actualizacion_1_0_01()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "1.0.02" Then
                resposta = actualizacion_1_0_02()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "1.0.03" Then
                resposta = actualizacion_1_0_03()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If
            If _version_proxecto < "1.0.04" Then
                resposta = actualizacion_1_0_04()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "1.0.05" Then
                resposta = actualizacion_1_0_05()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "1.0.07" Then
                resposta = actualizacion_1_0_07()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If
            If _version_proxecto < "1.0.08" Then
                resposta = actualizacion_1_0_08()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "1.0.09" Then
                resposta = actualizacion_1_0_09()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "1.0.10" Then
                resposta = actualizacion_1_0_10()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.00" Then
                resposta = actualizacion_2_0_00()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.01" Then
                resposta = actualizacion_2_0_01()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.02" Then
                resposta = actualizacion_2_0_02()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.03" Then
                resposta = actualizacion_2_0_03()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.04" Then
                resposta = actualizacion_2_0_04()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.05" Then
                resposta = actualizacion_2_0_05()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.06" Then
                resposta = actualizacion_2_0_06()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If


            If _version_proxecto < "2.0.07" Then
                resposta = actualizacion_2_0_07()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If


            If _version_proxecto < "2.0.08" Then
                resposta = actualizacion_2_0_08()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.10" Then
                resposta = actualizacion_2_0_10()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.11" Then
                resposta = actualizacion_2_0_11()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.17" Then
                resposta = actualizacion_2_0_17()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.22" Then
                resposta = actualizacion_2_0_22()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

            If _version_proxecto < "2.0.25" Then
                resposta = actualizacion_2_0_25()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If


            If _version_proxecto < "2.0.27" Then
                resposta = actualizacion_2_0_27()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If


            If _version_proxecto < "2.0.29" Then
                resposta = actualizacion_2_0_29()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If


            If _version_proxecto < "2.0.30" Then
                resposta = actualizacion_2_0_30()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If


            If _version_proxecto < "2.0.31" Then
                resposta = actualizacion_2_0_31()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If


            If _version_proxecto < "2.0.40" Then
                resposta = actualizacion_2_0_40()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If


            ' The threshold here is VERSION_ACTUAL, while the step called always stamps 2.0.41.
            If _version_proxecto < VERSION_ACTUAL Then
                resposta = actualizacion_2_0_41()
                If resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                    Return resposta
                End If
            End If

        ElseIf _version_memorias < _version_proxecto Then
            ' A project newer than the memories is reported and left untouched.
            resposta = mensaxe_actualizar_proxecto.version_proxecto_superior
        End If

        ' Reached only when no step failed, so the log file survives exactly the runs that stopped
        ' on a failing step. If deleting it throws ExcepcionEliminandoLog, the whole result
        ' becomes fallo_na_actualizacion even though every step succeeded.
        Try
            Log.Eliminar_Log()
        Catch err As Log.LogClase.ExcepcionEliminandoLog
            resposta = mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End Try

        Return resposta

    End Function

    ''' <summary>
    ''' Steps 1.0.00, 1.0.01 and 1.0.02 change no data; each only records its version.
    ''' </summary>
    Private Function actualizacion_1_0_00() As mensaxe_actualizar_proxecto
        Return actualizar_version_do_proxecto("1.0.00")
    End Function

    Private Function actualizacion_1_0_01() As mensaxe_actualizar_proxecto
        Return actualizar_version_do_proxecto("1.0.01")
    End Function

    Private Function actualizacion_1_0_02() As mensaxe_actualizar_proxecto
        Return actualizar_version_do_proxecto("1.0.02")
    End Function

    ''' <summary>
    ''' Makes Material.resistividad accept nulls by dropping it and adding it again as TEXT(50). It
    ''' then writes back each row's old value, matched by nombre. The rows are read before the DROP
    ''' because that in-memory copy is the only source of the values once the column is gone. A
    ''' failure after the DROP therefore returns with the column missing or only partly refilled.
    ''' </summary>
    Private Function actualizacion_1_0_03() As mensaxe_actualizar_proxecto

        ' Created unopened and handed to Acceso_datos, which runs the statements on it.
        Dim conexion_at As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
        Dim acceso_datos_proxecto As New Acceso_datos.Acceso_datos
        Dim numero_filas As Integer
        Dim consulta, error_da_consulta As String
        Dim datset_consulta As DataSet

        consulta = "SELECT * FROM Material"

        If Not conexion_at Is Nothing Then

            acceso_datos_proxecto.conexion = conexion_at
            ' Reading Material first also confirms that the table can be queried before anything
            ' is altered.
            datset_consulta = acceso_datos_proxecto.ejecuta_consulta(consulta, error_da_consulta)
            If error_da_consulta = "" Then

                'Borramos a columna resistividade da base de datos poque esta non admite valores nulos
                consulta = "ALTER TABLE material DROP COLUMN resistividad"
                error_da_consulta = acceso_datos_proxecto.ejecuta_actualizacion(consulta)
                If error_da_consulta = "" Then

                    'modificamos a columna resistividade para que admita valores nulos
                    consulta = "ALTER TABLE material ADD COLUMN resistividad TEXT(50)"
                    error_da_consulta = acceso_datos_proxecto.ejecuta_actualizacion(consulta)
                    ' This assignment replaces the error text of the ADD, so the check below tests
                    ' only the result of this ALTER COLUMN.
                    consulta = "ALTER TABLE material ALTER COLUMN resistividad TEXT(50) NULL"
                    error_da_consulta = acceso_datos_proxecto.ejecuta_actualizacion(consulta)
                    If error_da_consulta = "" Then

                        'actualizamos as filas que tiñan un valor sen corromper
                        For numero_filas = 0 To datset_consulta.Tables(0).Rows.Count - 1
                            ' Single quotes are doubled so that a value such as a'b is sent as
                            ' 'a''b'. Convert.ToString turns DBNull into "", so a null is restored
                            ' as an empty string rather than NULL. When several rows share a
                            ' nombre, each one's UPDATE rewrites them all, so they end with the
                            ' value of the last such row.
                            consulta = "UPDATE material SET resistividad = '" & Convert.ToString(datset_consulta.Tables(0).Rows(numero_filas).Item("resistividad")).Replace("'", "''") & "' WHERE nombre = '" & Convert.ToString(datset_consulta.Tables(0).Rows(numero_filas).Item("nombre")).Replace("'", "''") & "'"
                            error_da_consulta = acceso_datos_proxecto.ejecuta_actualizacion(consulta)
                            If error_da_consulta <> "" Then
                                Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido restaurar os datos da resistividade dos materiais da base de datos do proxecto")
                                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                            End If

                        Next

                    Else
                        Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido definir a resistividade dos materiais para que admita valores valeiros na base de datos do proxecto")
                        Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                    End If

                Else
                    Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido eliminar o campo resistividade dos materiais da base de datos do proxecto")
                    Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If

            Else
                Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido acceder a táboa dos materiais da base de datos do proxecto")
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            ' The version is written through its own connection inside
            ' actualizar_version_do_proxecto, not through acceso_datos_proxecto.
            If actualizar_version_do_proxecto("1.0.03") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            acceso_datos_proxecto.cerrar_conexion()

        Else
            Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido acceder a base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa


    End Function

    ''' <summary>
    ''' Lets Desc_Top and Desc_Orientacion of Pro_Nec_Dat_Fin accept nulls, with one ALTER each. The
    ''' first runs through ejecuta_consulta, which reports its error through the out argument. The
    ''' second runs through ejecuta_actualizacion, which returns its error text. Either one failing
    ''' ends the step before the version is written.
    ''' </summary>
    Private Function actualizacion_1_0_04() As mensaxe_actualizar_proxecto

        Dim conexion_at As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
        Dim acceso_datos_proxecto As New Acceso_datos.Acceso_datos
        Dim consulta, error_da_consulta As String
        Dim datset_consulta As DataSet

        If Not conexion_at Is Nothing Then

            acceso_datos_proxecto.conexion = conexion_at

            consulta = "ALTER TABLE Pro_Nec_Dat_Fin ALTER COLUMN Desc_Top TEXT NULL"
            datset_consulta = acceso_datos_proxecto.ejecuta_consulta(consulta, error_da_consulta)
            If error_da_consulta = "" Then

                consulta = "ALTER TABLE Pro_Nec_Dat_Fin ALTER COLUMN Desc_Orientacion TEXT  NULL"
                error_da_consulta = acceso_datos_proxecto.ejecuta_actualizacion(consulta)
                If error_da_consulta <> "" Then
                    Log.gardar_log("2.0.41 -> 1.0.04 - Non se puido modificar a columna Desc_Orientacion da táboa Pro_Nec_Dat_Fin da base de datos do proxecto para que admita valores valeiros")
                    Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If
            Else
                ' This branch means the first ALTER failed, hence the Desc_Top message.
                Log.gardar_log("2.0.41 -> 1.0.04 - Non se puido modificar a columna Desc_Top da táboa Pro_Nec_Dat_Fin da base de datos do proxecto para que admita valores valeiros")
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If


        Else
            Log.gardar_log("2.0.41 -> 1.0.04 - Non se puido acceder a base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        If actualizar_version_do_proxecto("1.0.04") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        Else
            Return mensaxe_actualizar_proxecto.actualizacion_exitosa
        End If
    End Function


    ''' <summary>
    ''' Changes the type of Cerramientos_Materiales.espesor to DOUBLE; any non-empty error text from
    ''' the ALTER fails the step and leaves the stored version unchanged.
    ''' </summary>
    Private Function actualizacion_1_0_05() As mensaxe_actualizar_proxecto

        Dim resposta As mensaxe_actualizar_proxecto
        Dim conexion_at As OleDbConnection
        Dim acceso_datos_proxecto As Acceso_datos.Acceso_datos
        Dim consulta, error_da_consulta As String
        Dim datset_consulta As DataSet
        resposta = mensaxe_actualizar_proxecto.actualizacion_exitosa
        conexion_at = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
        acceso_datos_proxecto = New Acceso_datos.Acceso_datos
        If Not conexion_at Is Nothing Then

            acceso_datos_proxecto.conexion = conexion_at
            consulta = "ALTER TABLE Cerramientos_Materiales ALTER COLUMN espesor DOUBLE"
            error_da_consulta = acceso_datos_proxecto.ejecuta_actualizacion(consulta)
            If error_da_consulta <> "" Then
                Log.gardar_log("2.0.41 -> 1.0.05 - Non se puido modificar o tipo do campo espesor da táboa Cerramientos_Materiales da base de datos do proxecto a tipo Double")
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
        Else
            Log.gardar_log("2.0.41 -> 1.0.05 - Non se puido acceder a base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        If actualizar_version_do_proxecto("1.0.05") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        Else
            Return mensaxe_actualizar_proxecto.actualizacion_exitosa
        End If
    End Function

    ''' <summary>
    ''' Changes the type of Est_Bas_Seg_Sal_Emp_Val.Valor to TEXT; the log message calls the target
    ''' type Memo.
    ''' </summary>
    Private Function actualizacion_1_0_07() As mensaxe_actualizar_proxecto

        Dim resposta As mensaxe_actualizar_proxecto
        Dim conexion_at As OleDbConnection
        Dim acceso_datos_proxecto As Acceso_datos.Acceso_datos
        Dim consulta, error_da_consulta As String
        Dim datset_consulta As DataSet
        resposta = mensaxe_actualizar_proxecto.actualizacion_exitosa
        conexion_at = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
        acceso_datos_proxecto = New Acceso_datos.Acceso_datos
        If Not conexion_at Is Nothing Then

            acceso_datos_proxecto.conexion = conexion_at
            consulta = "ALTER TABLE Est_Bas_Seg_Sal_Emp_Val ALTER COLUMN Valor TEXT"
            error_da_consulta = acceso_datos_proxecto.ejecuta_actualizacion(consulta)
            If error_da_consulta <> "" Then
                Log.gardar_log("2.0.41 -> 1.0.07 - Non se puido modificar o campo Valor da táboa Est_Bas_Seg_Sal_Emp_Val da base de datos do proxecto para que sexa de tipo Memo")
                ' On failure this step closes the connection before returning.
                acceso_datos_proxecto.cerrar_conexion()
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
        Else
            Log.gardar_log("2.0.41 -> 1.0.07 - Non se puido acceder a base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        If actualizar_version_do_proxecto("1.0.07") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        Else
            Return mensaxe_actualizar_proxecto.actualizacion_exitosa
        End If
    End Function

    ''' <summary>
    ''' Copies Conductividad from the Material table reached through conexionG into the project's
    ''' Material table, for each material name found in both. Source rows are keyed by Nome and
    ''' project rows by nombre. A source name with no project row is skipped, not inserted. An empty
    ''' source table counts as a failure, so the project is not stamped 1.0.08 unless there was
    ''' something to copy.
    ''' </summary>
    Private Function actualizacion_1_0_08() As mensaxe_actualizar_proxecto

        Dim conexion_at As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
        Dim acceso_datos_proxecto_xeral As New Acceso_datos.Acceso_datos
        Dim acceso_datos_proxecto_local As New Acceso_datos.Acceso_datos
        Dim datset_consulta_local, datset_consulta_xeral As DataSet
        Dim error_da_consulta, consulta As String
        Dim numero_de_filas As Integer
        Dim nome_material As String
        Dim contador As Integer

        ' Both connections are required; And evaluates both sides, which causes no problem here
        ' because each side is only an Is Nothing test.
        If Not conexion_at Is Nothing And Not conexionG Is Nothing Then

            consulta = "SELECT * FROM Material"
            ' Despite its name, the "local" accessor reads conexionG, and the "xeral" one below
            ' reads the project file.
            acceso_datos_proxecto_local.conexion = conexionG
            datset_consulta_local = acceso_datos_proxecto_local.ejecuta_consulta(consulta, error_da_consulta)

            If error_da_consulta = "" Then
                If datset_consulta_local.Tables(0).Rows.Count > 0 Then
                    numero_de_filas = datset_consulta_local.Tables(0).Rows.Count

                    acceso_datos_proxecto_xeral.conexion = conexion_at
                    consulta = "SELECT * FROM Material"
                    ' This first read only checks that the project's Material table can be
                    ' queried; the loop replaces its result on every pass.
                    datset_consulta_xeral = acceso_datos_proxecto_xeral.ejecuta_consulta(consulta, error_da_consulta)

                    If error_da_consulta = "" Then
                        For contador = 0 To numero_de_filas - 1

                            ' Item returns Object, and assigning it to a String converts it; a
                            ' DBNull name would make that conversion throw.
                            nome_material = datset_consulta_local.Tables(0).Rows(contador).Item("Nome")
                            ' The per-name lookup decides between update and skip, with quotes
                            ' doubled, e.g. a'b is matched as 'a''b'.
                            consulta = "SELECT * FROM Material WHERE nombre = '" & Replace(nome_material, "'", "''") & "'"
                            datset_consulta_xeral = acceso_datos_proxecto_xeral.ejecuta_consulta(consulta, error_da_consulta)

                            If error_da_consulta = "" Then

                                If datset_consulta_xeral.Tables(0).Rows.Count > 0 Then

                                    ' Conductividad is written as a quoted string whatever its
                                    ' type in the source table, and DBNull becomes ''.
                                    consulta = "UPDATE Material SET Conductividad = '" & Convert.ToString(datset_consulta_local.Tables(0).Rows(contador).Item("Conductividad")).Replace("'", "''") & "' WHERE nombre = '" & Replace(nome_material, "'", "''") & "'"
                                    error_da_consulta = acceso_datos_proxecto_xeral.ejecuta_actualizacion(consulta)
                                    If error_da_consulta <> "" Then
                                        Log.gardar_log("2.0.41 -> 1.0.08 - Non se puido actualizar o elemento " & datset_consulta_local.Tables(0).Rows(contador).Item("Nome") & " na táboa Material da base de datos do proxecto")
                                        ' Every failure inside the loop closes both accessors
                                        ' before returning, so neither connection is left to the
                                        ' caller.
                                        acceso_datos_proxecto_local.cerrar_conexion()
                                        acceso_datos_proxecto_xeral.cerrar_conexion()
                                        Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                                    End If
                                End If
                            Else
                                Log.gardar_log("2.0.41 -> 1.0.08 - Non se puido facer unha consulta na táboa Material na base de datos do proxecto")
                                acceso_datos_proxecto_local.cerrar_conexion()
                                acceso_datos_proxecto_xeral.cerrar_conexion()
                                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                            End If
                        Next

                    Else
                        Log.gardar_log("2.0.41 -> 1.0.08 - Non existe a táboa Material na base de datos do proxecto")
                        acceso_datos_proxecto_local.cerrar_conexion()
                        acceso_datos_proxecto_xeral.cerrar_conexion()
                        Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                    End If
                Else
                    ' An empty source table is logged and fails the step even though no query
                    ' failed.
                    Log.gardar_log("2.0.41 -> 1.0.08 - A táboa material da base de datos do estudo está valeira")
                    acceso_datos_proxecto_local.cerrar_conexion()
                    acceso_datos_proxecto_xeral.cerrar_conexion()
                    Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If
            Else
                Log.gardar_log("2.0.41 -> 1.0.08 - Non existe a táboa material na base de datos do estudo")
                acceso_datos_proxecto_local.cerrar_conexion()
                acceso_datos_proxecto_xeral.cerrar_conexion()
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If

        Else
            Log.gardar_log("2.0.41 -> 1.0.08 - Non se hai conexion coa base de datos do proxecto ou coa base de datos do estudo")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        If actualizar_version_do_proxecto("1.0.08") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        Else
            Return mensaxe_actualizar_proxecto.actualizacion_exitosa
        End If
    End Function


    ''' <summary>
    ''' Passes table Datos_Localizacion, column Raios_por_Km2 and type DOUBLE to
    ''' funciones.funciones.modifica_campo_tabla together with the project connection. Any non-empty
    ''' error_da_consulta afterwards is logged as the column not being added and fails the step.
    ''' </summary>
    Private Function actualizacion_1_0_09() As mensaxe_actualizar_proxecto

        Dim conexion_at As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
        Dim acceso_datos_proxecto_local As New Acceso_datos.Acceso_datos
        Dim datset_consulta_local As DataSet
        Dim error_da_consulta As String

        If Not conexion_at Is Nothing Then

            funciones.funciones.modifica_campo_tabla("Datos_Localizacion", "Raios_por_Km2", "DOUBLE", conexion_at, error_da_consulta)
            If error_da_consulta <> "" Then
                Log.gardar_log("2.0.41 -> 1.0.09 - Non se puido engadir a columna Raios_por_Km2 a táboa Datos_Localizacion da base da datos do proxecto")
                acceso_datos_proxecto_local.cerrar_conexion()
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If

        Else
            Log.gardar_log("2.0.41 -> 1.0.09 - Non hai conexion coa base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        If actualizar_version_do_proxecto("1.0.09") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        Else
            Return mensaxe_actualizar_proxecto.actualizacion_exitosa
        End If
    End Function

    '2.0.41

    Private Function actualizacion_2_0_41() As mensaxe_actualizar_proxecto
        ' This last step only stamps 2.0.41; it runs whenever the starting version is below
        ' VERSION_ACTUAL and no earlier step failed.
        Return actualizar_version_do_proxecto("2.0.41")
    End Function

    ''' <summary>
    ''' Records the version a step has brought the project to in Datos_Proyecto.version of the
    ''' project's P_000001.mdb, which the main program reads when it opens the project.
    ''' </summary>
    Private Function actualizar_version_do_proxecto(ByVal version As String) As mensaxe_actualizar_proxecto
        ' A fresh connection for each call keeps the version write apart from whatever state a
        ' step left in its Acceso_datos object.
        Dim conexion_at As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
        Try
            conexion_at.Open()
            ' Without a WHERE clause the statement sets version on every row of Datos_Proyecto.
            ' OleDb binds ? placeholders by position, so the name given to AddWithValue plays no
            ' part in binding.
            Dim comando As New OleDbCommand("UPDATE Datos_Proyecto SET version = ?", conexion_at)
            comando.Parameters.AddWithValue("version", version)
            ' Zero affected rows raises nothing, so an empty Datos_Proyecto still yields success.
            comando.ExecuteNonQuery()
        Catch ex As Exception
            ' Any exception, whether from Open or from the UPDATE, is logged with the target
            ' version and turned into a failure result.
            Log.gardar_log("2.0.41 -> " & version & " - Non se puido gardar a versión na táboa Datos_Proyecto da base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        Finally
            ' Finally runs even after the Return in Catch, so the connection is closed on both
            ' paths; closing a connection that never opened does nothing.
            conexion_at.Close()
        End Try
        Return mensaxe_actualizar_proxecto.actualizacion_exitosa
    End Function

    ''' <summary>
    ''' The texts of the TextControl boxes stay as files under 07 BD\Textos\&lt;form&gt; in the
    ''' project folder; the files name no change of them for 2.0.40, so none is made.
    ''' </summary>
    Private Sub Func_2_0_40_Actualizar_textos_TextControl()
    End Sub

End Class
