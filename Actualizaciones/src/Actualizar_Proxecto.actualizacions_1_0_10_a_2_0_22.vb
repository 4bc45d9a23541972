' Brings a project folder's Jet database, P_000001.mdb under _ruta_proxecto, forward one version
' at a time, each actualizacion_X_Y_Z function applying its schema or data changes and then
' recording its version through actualizar_version_do_proxecto. Every step returns
' mensaxe_actualizar_proxecto: fallo_na_actualizacion when a needed connection, table, row or
' directory is absent, when a checked statement fails, or when the version cannot be recorded;
' otherwise actualizacion_exitosa. Each step opens its own Acceso_datos wrapper on a fresh
' connection and closes it itself, so steps share only the project path, the shared connections
' conexionCat and _conexionG, and the project version. Several statements keep their error result
' without checking it, so those changes are attempted and the step still goes on to record its
' version.
Imports Acceso_datos.Acceso_datos
Imports funciones.funciones
Imports Log

Partial Public Class Actualizar_Proxecto

#Region "Métodos privados"

#Region "Métodos para actualizar o proxecto ( Actualizacion_X_Y_Z )"

    '1.0.10

    Private Function actualizacion_1_0_10() As mensaxe_actualizar_proxecto

        'Crear conexión coa base de datos do proxecto
        Dim conexion_proxecto As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        ' The Acceso_datos wrapper runs every statement of this step; its conexion must be
        ' assigned before the first call, as done inside each branch below.
        Dim meuAD As New Acceso_datos.Acceso_datos

        Dim resultado_consulta As DataSet

        Dim error_sql As String
        Dim consulta_sql As String

        Dim error_consulta As Exception

        ' First column, Raios_por_Km2. An exception is only stored in error_consulta and the
        ' returned error text is not examined, so the step continues whether or not the column was
        ' added, for instance when it already exists.
        If Not conexion_proxecto Is Nothing Then
            consulta_sql = "ALTER TABLE Datos_Localizacion ADD COLUMN Raios_por_Km2 DOUBLE"

            meuAD.conexion = conexion_proxecto

            Try
                error_sql = meuAD.ejecuta_actualizacion(consulta_sql)
            Catch ex As Exception
                error_consulta = ex
            End Try

        Else
            Log.gardar_log("2.0.41 -> 1.0.10 - Non hai conexion coa base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        ' Second column on the same wrapper and connection; the connection is closed only after
        ' this second ALTER, so both statements share one open connection.
        If Not conexion_proxecto Is Nothing Then
            consulta_sql = "ALTER TABLE Datos_Localizacion ADD COLUMN Valor_Zona_Climatica_CTE INTEGER"

            meuAD.conexion = conexion_proxecto

            Try
                error_sql = meuAD.ejecuta_actualizacion(consulta_sql)
            Catch ex As Exception
                error_consulta = ex
            End Try

            meuAD.cerrar_conexion()

        Else
            Log.gardar_log("2.0.41 -> 1.0.10 - Non hai conexion coa base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        ' Recording 1.0.10 happens regardless of the two ALTER results; only a failure to record
        ' the version makes this step fail.
        If Me.actualizar_version_do_proxecto("1.0.10") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    'Actualizar de MEPATI versión 1.0.10 a 2.0.00

    Private Function actualizacion_2_0_00() As mensaxe_actualizar_proxecto

        ' No data changes in this step: it succeeds exactly when the version 2.0.00 can be
        ' recorded.
        If actualizar_version_do_proxecto("2.0.00") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.01

    Private Function actualizacion_2_0_01() As mensaxe_actualizar_proxecto

        ' Same pattern as 2.0.00, recording only the version 2.0.01.
        If actualizar_version_do_proxecto("2.0.01") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.02

    Private Function actualizacion_2_0_02() As mensaxe_actualizar_proxecto

        If actualizar_version_do_proxecto("2.0.02") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.03

    Private Function actualizacion_2_0_03() As mensaxe_actualizar_proxecto

        If actualizar_version_do_proxecto("2.0.03") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.04

    Private Function actualizacion_2_0_04() As mensaxe_actualizar_proxecto

        'Crear conexión coa base de datos do proxecto
        Dim conexion_proxecto As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        Dim meuAD As New Acceso_datos.Acceso_datos()

        Dim resultado_consulta As DataSet

        Dim error_sql As String
        Dim consulta_sql As String

        Dim error_consulta As Exception

        ' In Visual Basic the bound 5 gives six elements, indices 0 to 5, and all six are filled
        ' below before being sent together.
        Dim consultas_sql(5) As String

        If Not conexion_proxecto Is Nothing Then
            meuAD.conexion = conexion_proxecto

            'Se non existe a columna Hai_dotacion_xeral engadila na táboa Form_Codigo_Tecnico_DB_SI_datos
            consulta_sql = "SELECT * FROM Form_Codigo_Tecnico_DB_SI_datos"

            ' The SELECT serves only as a probe: an empty error_sql means the table exists and the
            ' column is then added; an error means the table is missing, and error_sql is cleared
            ' so the ALTER is skipped and the following batch still runs.
            resultado_consulta = meuAD.ejecuta_consulta(consulta_sql, error_sql)

            If error_sql = "" Then
                consulta_sql = "ALTER TABLE Form_Codigo_Tecnico_DB_SI_datos ADD COLUMN Hai_dotacion_xeral BIT"
                Try
                    error_sql = meuAD.ejecuta_actualizacion(consulta_sql)
                Catch ex As Exception
                    error_consulta = ex
                End Try
            Else
                error_sql = ""
            End If

            'Actualizar tipo_elemento en Sectores
            consultas_sql(0) = "UPDATE Sectores SET eTipo_elemento = 7 WHERE eTipo_elemento = 0"
            ' The order of these three remappings matters because each later statement reads
            ' values written by the earlier ones. A row holding 1 becomes 3, then a row holding 2
            ' becomes 1 afterwards and is not touched again; if 2 to 1 ran before 1 to 3, that
            ' same row would end as 3.
            consultas_sql(1) = "UPDATE Sectores SET eTipo_elemento = 3 WHERE eTipo_elemento = 1"
            consultas_sql(2) = "UPDATE Sectores SET eTipo_elemento = 1 WHERE eTipo_elemento = 2"
            'Eliminar as táboas recintos e Densidades_de_ocupacion
            consultas_sql(3) = "DROP TABLE recintos"
            ' These DROP TABLE statements are queued in the same batch as the Sectores updates,
            ' after them.
            consultas_sql(4) = "DROP TABLE Densidades_de_ocupacion"
            consultas_sql(5) = "DROP TABLE Escaleiras"

            Try
                ' Any exception from the batch is stored but not examined, and the step still
                ' closes the connection and records 2.0.04.
                error_sql = meuAD.ejecuta_multiples_actualizaciones(consultas_sql)
            Catch ex As Exception
                error_consulta = ex
            End Try

            meuAD.cerrar_conexion()

        Else
            Log.gardar_log("2.0.41 -> 2.0.04 - Non hai conexion coa base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        If actualizar_version_do_proxecto("2.0.04") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.05
    Private Function actualizacion_2_0_05() As mensaxe_actualizar_proxecto

        If actualizar_version_do_proxecto("2.0.05") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.06

    Private Function actualizacion_2_0_06() As mensaxe_actualizar_proxecto

        ' Here error_consulta holds the error text returned by the wrapper, unlike the other steps
        ' where that name holds an Exception.
        Dim error_consulta As String

        'Crear conexión coa base de datos do proxecto
        Dim conexion_proxecto As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        Dim meuAD As New Acceso_datos.Acceso_datos()

        Dim resultado_consulta As DataSet

        Dim consulta_sql As String
        Dim tipo_edificio As Integer
        Dim error_consulta_sql As Exception

        'Comprobar cal é o valor da columna Tipo_edificio
        If Not conexion_proxecto Is Nothing Then
            meuAD.conexion = conexion_proxecto

            consulta_sql = "SELECT * FROM Datos_proyecto"

            ' ejecuta_consulta fills error_consulta through its second argument; an empty string
            ' is taken as success.
            resultado_consulta = meuAD.ejecuta_consulta(consulta_sql, error_consulta)

            'Comprobar se non houbo erro na consulta
            If error_consulta = "" Then

                'Comprobar que o resultado da consulta e maior ca cero
                If resultado_consulta.Tables(0).Rows.Count > 0 Then
                    Try
                        ' FixNull then obten_entero turn the first row's tipo_edificio into an
                        ' integer; an exception here, such as a missing column, closes the
                        ' connection and fails the step.
                        tipo_edificio = obten_entero(FixNull(resultado_consulta.Tables(0).Rows(0).Item("tipo_edificio")))
                    Catch ex As Exception
                        error_consulta_sql = ex
                        Log.gardar_log("2.0.41 -> 2.0.06 - Non existe a columna tipo_edificio en la tablas Datos_proyecto da base de datos P_000001")
                        meuAD.cerrar_conexion()
                        Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                    End Try

                    ' Building types 11, 12, 13 and 14 are all folded into 10; any other value is
                    ' left as it is. For example, a stored 13 is rewritten as '10'. The UPDATE has
                    ' no WHERE clause, so every row of Datos_proyecto receives the value, although
                    ' only row 0 was read.
                    Select Case tipo_edificio
                        Case 11, 12, 13, 14
                            'Comerciales, Oficinas, Residencial públicas e Hospitalarios

                            consulta_sql = "UPDATE Datos_proyecto SET tipo_edificio  = '10'"
                            error_consulta = meuAD.ejecuta_actualizacion(consulta_sql)

                            ' Unlike most ALTERs in this file, a failure of this UPDATE stops the
                            ' step before the version is recorded.
                            If error_consulta <> "" Then

                                Log.gardar_log("2.0.41 -> 2.0.06 - No se pudo actualizar el campo tipo_edificio da tabla datos_proyecto da base de datos P_00001")
                                meuAD.cerrar_conexion()
                                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion

                            End If

                    End Select

                Else

                    ' An empty Datos_proyecto is treated as a failure, since there is no
                    ' tipo_edificio to check.
                    Log.gardar_log("2.0.41 -> 2.0.06 - A táboa datos_proyecto da base de datos P_00001 está valeria")
                    meuAD.cerrar_conexion()
                    Return mensaxe_actualizar_proxecto.fallo_na_actualizacion

                End If

            Else

                ' Any error from the SELECT is logged as a missing table.
                Log.gardar_log("2.0.41 -> 2.0.06 - Non existe a táboa datos_proyecto da base de datos P_00001")
                meuAD.cerrar_conexion()
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion

            End If

        Else

            Log.gardar_log("2.0.41 -> 2.0.06 - Non hai conexión coa base de datos P_000001")
            meuAD.cerrar_conexion()
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion

        End If

        ' Closed before recording the version, so actualizar_version_do_proxecto runs without this
        ' step's connection open.
        meuAD.cerrar_conexion()

        If actualizar_version_do_proxecto("2.0.06") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.07

    Private Function actualizacion_2_0_07() As mensaxe_actualizar_proxecto

        'Crear conexión coa base de datos do proxecto
        Dim conexion_proxecto As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        Dim meuAD As New Acceso_datos.Acceso_datos()

        Dim resultado_consulta As DataSet

        Dim error_sql As String
        Dim consulta_sql As String

        Dim error_consulta As Exception

        If Not conexion_proxecto Is Nothing Then
            meuAD.conexion = conexion_proxecto

            'Se non existe a columna bCumpre engadila na táboa DB_SI_Sectores
            consulta_sql = "SELECT * FROM DB_SI_Sectores"

            ' Same probe as in 2.0.04: bCumpre_as_condicions is added only if DB_SI_Sectores can
            ' be read, and an error from the probe is cleared rather than failing the step.
            resultado_consulta = meuAD.ejecuta_consulta(consulta_sql, error_sql)

            If error_sql = "" Then
                consulta_sql = "ALTER TABLE DB_SI_Sectores ADD COLUMN bCumpre_as_condicions BIT"
                Try
                    error_sql = meuAD.ejecuta_actualizacion(consulta_sql)
                Catch ex As Exception
                    error_consulta = ex
                End Try
            Else
                error_sql = ""
            End If

            meuAD.cerrar_conexion()

        Else
            Log.gardar_log("2.0.41 -> 2.0.07 - Non hai conexion coa base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        If actualizar_version_do_proxecto("2.0.07") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.08

    Private Function actualizacion_2_0_08() As mensaxe_actualizar_proxecto

        'Crear conexión coa base de datos do proxecto
        Dim conexion_proxecto As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        Dim meuAD As New Acceso_datos.Acceso_datos

        Dim resultado_consulta As DataSet

        Dim error_sql As String
        Dim consulta_sql As String

        If Not conexion_proxecto Is Nothing Then

            ' No SQL in this step: a map form is built on the catalogue, project and general
            ' connections and asked to recompute and save the location data, which is why only the
            ' project connection is checked before it.
            Dim meuFormMapa As New Mapas.form_mapa(conexionCat, conexion_proxecto, conexionG, False)
            meuFormMapa.calcular_e_gardar_datos_localizacion()

        Else
            Log.gardar_log("2.0.41 -> 2.0.08 - Non hai conexion coa base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        If actualizar_version_do_proxecto("2.0.08") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function


    '2.0.10

    Private Function actualizacion_2_0_10() As mensaxe_actualizar_proxecto

        'Crear conexión coa base de datos do proxecto
        Dim conexion_proxecto As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        Dim meuAD As New Acceso_datos.Acceso_datos

        Dim resultado_consulta As DataSet

        Dim error_sql As String
        Dim consulta_sql As String

        ' The probe statement is prepared before the connection check and run only when a
        ' connection exists.
        consulta_sql = "SELECT * FROM Est_Bas_Seg_Sal_Fas_Val"

        If Not conexion_proxecto Is Nothing Then
            meuAD.conexion = conexion_proxecto

            resultado_consulta = meuAD.ejecuta_consulta(consulta_sql, error_sql)

            If error_sql = "" Then

                ' valor becomes a nullable TEXT column. In this step a failed ALTER is checked,
                ' logged and fails the step, unlike the unchecked ALTERs earlier in the file.
                consulta_sql = "ALTER TABLE Est_Bas_Seg_Sal_Fas_Val ALTER COLUMN valor TEXT NULL"
                error_sql = meuAD.ejecuta_actualizacion(consulta_sql)

                If error_sql <> "" Then
                    Log.gardar_log("2.0.41 -> 2.0.10 - Non se puido definir a resistividade dos materiais para que admita valores valeiros na base de datos do proxecto")
                    meuAD.cerrar_conexion()
                    Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If

            Else
                Log.gardar_log("2.0.41 -> 2.0.10 - Non se puido acceder a táboa dos materiais da base de datos do proxecto")
                meuAD.cerrar_conexion()
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If

            ' The version is recorded while this step's connection is still open; it is closed on
            ' both the failure and success paths.
            If actualizar_version_do_proxecto("2.0.10") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                meuAD.cerrar_conexion()
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If

            meuAD.cerrar_conexion()

        Else
            Log.gardar_log("2.0.41 -> 2.0.10 - Non se puido acceder a base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.11

    Private Function actualizacion_2_0_11() As mensaxe_actualizar_proxecto

        'Crear conexión coa base de datos do proxecto
        Dim conexion_proxecto As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        Dim meuAD_proxecto As New Acceso_datos.Acceso_datos
        Dim meuAD_general As New Acceso_datos.Acceso_datos

        Dim consulta_sql As String
        Dim resultado_consulta As DataSet
        Dim error_sql As String

        consulta_sql = "SELECT * FROM Materiales_nuevos"

        ' Both the project connection and the general connection _conexionG are required. And, not
        ' AndAlso, is used, so both sides are evaluated.
        If Not conexion_proxecto Is Nothing And Not _conexionG Is Nothing Then
            meuAD_general.conexion = _conexionG
            meuAD_proxecto.conexion = conexion_proxecto


            ' Probe on the project's Materiales_nuevos. If it fails, the copy below is skipped
            ' with no log, and the step still records 2.0.11 because this If has no Else.
            resultado_consulta = meuAD_proxecto.ejecuta_consulta(consulta_sql, error_sql)

            If error_sql = "" Then

                'Buscar os materiales de Materiales_nuevos_especifique que sexan tipo = "cámaras de aire" e en_norma = True

                consulta_sql = "SELECT * FROM Materiales_nuevos WHERE tipo_material = 'cámaras de aire' AND en_norma = TRUE"

                ' Source rows come from the general database: air-gap materials marked en_norma.
                resultado_consulta = meuAD_general.ejecuta_consulta(consulta_sql, error_sql)

                If error_sql = "" Then
                    'Actualizar os valores da resistividade del material nos materiales_especifique da táboa do proxecto
                    Dim n_filas As Integer
                    n_filas = resultado_consulta.Tables(0).Rows.Count

                    For i As Integer = 0 To n_filas - 1
                        ' One UPDATE per source row copies conductividad into the project row with
                        ' the same nombre. conductividad goes inside single quotes with each '
                        ' doubled, and nombre inside double quotes with each " doubled, so a name
                        ' such as 10 " gap is written as "10 "" gap".
                        consulta_sql = "UPDATE materiales_nuevos SET conductividad = '" & _
                                      FixNull(resultado_consulta.Tables(0).Rows(i).Item("conductividad")).Replace("'", "''") _
                                      & "' WHERE nombre = """ & FixNull(resultado_consulta.Tables(0).Rows(i).Item("nombre")).Replace("""", """""") _
                                      & """ AND en_norma = TRUE"
                        ' Each row's error result is overwritten by the next iteration and never
                        ' checked, so one failed update does not stop the rest.
                        error_sql = meuAD_proxecto.ejecuta_actualizacion(consulta_sql)
                    Next

                Else
                    ' A failed read of the general table fails the step after closing only the
                    ' project wrapper.
                    Log.gardar_log("2.0.41 -> 2.0.11 - Non se puido acceder a táboa materiales_nuevos da base de datos general")
                    meuAD_proxecto.cerrar_conexion()
                    Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If

            End If

            If actualizar_version_do_proxecto("2.0.11") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                meuAD_proxecto.cerrar_conexion()
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If

            meuAD_proxecto.cerrar_conexion()

        Else
            Log.gardar_log("2.0.41 -> 2.0.11 - Non se puido acceder a base de datos do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.17

    Private Function actualizacion_2_0_17() As mensaxe_actualizar_proxecto

        ' Stays False unless some file in the project folder already ends in .prox.
        Dim bolProx As Boolean = False

        If System.IO.Directory.Exists(_ruta_proxecto) = True Then
            Dim str_ficheiros_proxecto() As String

            ' Directory.GetFiles without a pattern lists only the files directly in the folder,
            ' not in subfolders.
            str_ficheiros_proxecto = System.IO.Directory.GetFiles(_ruta_proxecto)

            If Not str_ficheiros_proxecto Is Nothing Then

                For Each str_Ficheiro As String In str_ficheiros_proxecto

                    ' EndsWith with a single string argument is case sensitive, so only the exact
                    ' lowercase extension .prox sets the flag.
                    If str_Ficheiro.EndsWith(".prox") Then
                        bolProx = True
                    End If

                Next

            End If

            If Not bolProx Then
                ' File.Create returns an open stream; Close releases it at once, leaving an empty
                ' inicio.prox so the folder contains a .prox file.
                System.IO.File.Create(_ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "inicio.prox").Close()
            End If

            ' The version is recorded whether or not a file had to be created; only a missing
            ' folder or a failed version update fails this step.
            If actualizar_version_do_proxecto("2.0.17") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
        Else
            Log.gardar_log("2.0.41 -> 2.0.17 - Non existe o directorio do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

    '2.0.22

    Private Function actualizacion_2_0_22() As mensaxe_actualizar_proxecto

        'Crear conexión coa base de datos do proxecto
        Dim conexion_proxecto As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        Dim meuAD As New Acceso_datos.Acceso_datos
        Dim meuAD_proxecto As New Acceso_datos.Acceso_datos

        Dim resultado_consulta As DataSet
        'Acceder a base de datos catalogogeneral da carpeta raiz da aplicación

        Dim error_sql As String

        ' The catalogue connection conexionCat supplies the list of states, and the project
        ' connection is where they are deleted; both must exist. And evaluates both sides.
        If Not conexionCat Is Nothing And Not conexion_proxecto Is Nothing Then
            meuAD.conexion = conexionCat
            meuAD_proxecto.conexion = conexion_proxecto
            'Consultar os estados que hai que eliminar (Estados_a_actualizar)
            resultado_consulta = meuAD.ejecuta_consulta("SELECT * FROM Estados_a_actualizar", error_sql)

            ' If the catalogue query fails or returns nothing, no states are deleted, and the step
            ' still records 2.0.22 below.
            If error_sql = "" Then

                If Not resultado_consulta Is Nothing Then

                    Dim numero_de_filas As Integer
                    Dim filas As DataRowCollection

                    numero_de_filas = resultado_consulta.Tables(0).Rows.Count
                    filas = resultado_consulta.Tables(0).Rows

                    If numero_de_filas > 0 Then
                        ' A catalogue row applies only when the project's version, lowercased,
                        ' sorts below that row's VERSION. Comparison is textual, character by
                        ' character: with project version 2.0.17 and VERSION 2.0.22, the first
                        ' difference is 1 against 2, so the row applies.
                        For i As Integer = 0 To numero_de_filas - 1
                            'Eliminar os estados cuxa VERSION on que FORM = os da taboa de estados_a_actualizar
                            If _version_proxecto.ToLower < FixNull(filas(i).Item("VERSION")).ToLower Then

                                Dim consultaSQLEliminar As String
                                ' Val turns ID_FORM and ID_IDIOMA into numbers before they are
                                ' concatenated into the DELETE, so non-numeric text becomes 0 and
                                ' no quotes are needed around them.
                                consultaSQLEliminar = "DELETE * FROM estados WHERE ID_FORM = " & Val(FixNull(filas(i).Item("ID_FORM"))) & " AND ID_IDIOMA = " & Val(FixNull(filas(i).Item("ID_IDIOMA")))
                                ' The delete result is overwritten on each pass and not checked,
                                ' so one failed delete does not stop the others.
                                error_sql = meuAD_proxecto.ejecuta_actualizacion(consultaSQLEliminar)

                            End If
                        Next
                    End If
                End If
            End If

            ' Recording 2.0.22 happens before both connections are closed, regardless of whether
            ' any rows were deleted.
            If actualizar_version_do_proxecto("2.0.22") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If

            meuAD.cerrar_conexion()
            meuAD_proxecto.cerrar_conexion()
        Else
            Log.gardar_log("2.0.41 -> 2.0.22 - Non hai conexion coa base de datos do catalogo ou do proxecto")
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If
        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

#End Region

#End Region

End Class
