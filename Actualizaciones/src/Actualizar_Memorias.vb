' Brings the program's Jet databases in the current directory up to the schema and reference data
' of version 2.0.41, then deletes leftover files. iniciar_actualizacion compares the installed and
' new versions as text. In ascending order, it runs each actualizacion_* step whose threshold the
' installed version is below, and it stops at the first step that returns False. Most steps merge
' rows by material name from a shipped source database into General_bak.mdb, or into General.mdb
' when no backup exists. The steps share only the log, which collects failure messages. All file
' paths resolve against the process current directory.
Imports Acceso_datos.Acceso_datos
Imports OleDb
Imports System.Data
Imports funciones.funciones
Imports System.Net

Public Class Actualizar_Memorias

#Region "Variables"
    ''' <summary>
    ''' Name of the log file, which both constructors place in the current directory.
    ''' iniciar_actualizacion deletes it when a run reaches its end, so messages from non-fatal
    ''' failures are lost then. Messages from a run that stopped early remain.
    ''' </summary>
    Private Const NOME_ARQUIVO_LOG As String = "IncidenciasNaActualizacionMemorias.log"
    ''' <summary>
    ''' Version this updater brings the databases to. It is the threshold for the last step,
    ''' actualizacion_2_0_41, and it matches the "2.0.41 -&gt;" prefix of every log message below.
    ''' </summary>
    Private Const VERSION_ACTUAL As String = "2.0.41"
    ''' <summary>
    ''' Installed version. The two-argument constructor stores it lower-cased and trimmed, but a
    ''' value set through the property is stored as given. iniciar_actualizacion trims and
    ''' lower-cases it again for each threshold test except the first comparison.
    ''' </summary>
    Private _version_vella As String

    ''' <summary>
    ''' Propiedad en la que se guarda la información de la version de la instalacion del programa
    ''' </summary>
    ''' <returns>Un string con el número de la versión</returns>
    Public Property version_vella() As String
        Get
            Return _version_vella
        End Get
        Set(ByVal Value As String)
            _version_vella = Value
        End Set
    End Property

    ''' <summary>
    ''' New version being installed. It is only compared with _version_vella, to decide whether any
    ''' step runs at all.
    ''' </summary>
    Private _version_nova As String

    ''' <summary>
    ''' Propiedad en la que se guarda la información de la nueva versión del instalador
    ''' </summary>
    Public Property version_nova() As String
        Get
            Return _version_nova
        End Get
        Set(ByVal Value As String)
            _version_nova = Value
        End Set
    End Property


    ''' <summary>
    ''' Shared by every step to record failures. Both constructors create it with a path in the
    ''' current directory.
    ''' </summary>
    Private Log As Log.LogClase

#End Region

#Region "Constructor"
    ''' <summary>
    ''' El constructor de la clase
    ''' </summary>
    Public Sub New()
        ' Both versions stay Nothing here, so they have to be set through the properties before
        ' iniciar_actualizacion. VB compares Nothing as an empty string, so with both unset no
        ' step runs and the method returns True.
        Me.Log = New Log.LogClase(System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & NOME_ARQUIVO_LOG)
    End Sub

    ''' <summary>
    ''' Inicializa la clase con el numero de la versión
    ''' </summary>
    ''' <param name="version_old">Versión de instalación actual del programa</param>
    ''' <param name="version_new">Versión de instalación Nueva</param>
    Public Sub New(ByVal version_old As String, ByVal version_new As String)
        ' Normalising both values here matters because iniciar_actualizacion first compares them
        ' untrimmed. For example, a new version " 2.0.41" with a leading space sorts below
        ' "2.0.40", since a space is less than '2', and no step would run. Trimmed, "2.0.40" <
        ' "2.0.41" holds and the steps run.
        _version_nova = version_new.ToLower.Trim
        _version_vella = version_old.ToLower.Trim
        Me.Log = New Log.LogClase(System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & NOME_ARQUIVO_LOG)
    End Sub
#End Region

#Region "Metodos"

    ''' <summary>
    ''' Checks that a URL can be reached by sending a request and discarding the response. Failure
    ''' is reported only by letting exceptions propagate, so a caller must catch them.
    ''' </summary>
    Public Shared Sub comprobarConexion(ByVal url As String)

        Dim uriCheck As New Uri(url)   ' may cause an exception if address is bad

        Dim req As HttpWebRequest = CType(WebRequest.Create(uriCheck), HttpWebRequest)

        ' GetResponse throws WebException when the host cannot be reached or answers with an error
        ' status. Otherwise the response is closed at once, since only reachability is tested.
        Dim resp As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)
        resp.Close()

    End Sub

    ''' <summary>
    ''' Turns a database field into text for a quoted SQL literal. Nothing and DBNull become an
    ''' empty string, and each single quote is doubled so it cannot end the literal: d'aire becomes
    ''' d''aire. Names and text values go through here, but en_norma and numeric fields are
    ''' concatenated directly by the steps.
    ''' </summary>
    Private Shared Function texto_sql(ByVal valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then
            Return ""
        End If
        ' CStr formats numbers with the current culture, so under a culture with decimal commas
        ' 0.65 is written as 0,65 inside the literal.
        Return Replace(CStr(valor), "'", "''")
    End Function

    ''' <summary>
    ''' Función que se encarga de realizar todas las acciones necesarias para actualizar las bases de datos de las memorias
    ''' </summary>
    Public Function iniciar_actualizacion() As Boolean


        ' Runs the migration chain and returns its outcome. It returns True when the installed
        ' version is not older, or when every applicable step and the log deletion succeed. It
        ' returns False as soon as one step fails, leaving later steps and the file clean-up
        ' undone. Each step overwrites this flag.
        Dim respuMem_antigua As Boolean = True
        'son las variaciones del número de versión en el que se harán cambios en la base de datos
        If _version_vella < _version_nova Then
            ' This block and the other empty ones below do nothing, whatever the version.
            If _version_vella.ToLower().Trim() < "1" Then
            End If

            If _version_vella.ToLower().Trim() < "1.0.00" Then
            End If

            If _version_vella.ToLower().Trim() < "1.0.01" Then
            End If

            ' Steps run oldest first because later ones depend on earlier ones.
            ' actualizacion_2_0_11 queries the Materiales_nuevos table that actualizacion_2_0_08
            ' creates when missing. actualizacion_2_0_41 changes columns of that same table.
            If _version_vella.ToLower().Trim() < "1.0.03" Then
                respuMem_antigua = actualizacion_1_0_03()
                ' Returning here leaves the databases partly migrated. This class never records
                ' the installed version, so a later run with the same versions repeats the
                ' applicable steps from the start.
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            If _version_vella.ToLower().Trim() < "1.0.05" Then
                respuMem_antigua = actualizacion_1_0_05()
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            If _version_vella.ToLower().Trim() < "1.0.08" Then
                respuMem_antigua = actualizacion_1_0_08()
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            If _version_vella.ToLower().Trim() < "1.0.09" Then
            End If

            If _version_vella.ToLower().Trim() < "1.0.10" Then
            End If

            ' The jump from 1.0.10 to 2.0.08 works as text because '2' > '1' at the first
            ' character, so any 1.x version sorts below every 2.x threshold.
            If _version_vella.ToLower().Trim() < "2.0.08" Then
                respuMem_antigua = actualizacion_2_0_08()
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            If _version_vella.ToLower().Trim() < "2.0.09" Then
                respuMem_antigua = actualizacion_2_0_09()
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            If _version_vella.ToLower().Trim() < "2.0.11" Then
                respuMem_antigua = actualizacion_2_0_11()
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            If _version_vella.ToLower().Trim() < "2.0.16" Then
                respuMem_antigua = actualizacion_2_0_16()
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            If _version_vella.ToLower().Trim() < "2.0.18" Then
                respuMem_antigua = actualizacion_2_0_18()
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            If _version_vella.ToLower().Trim() < "2.0.20" Then
                respuMem_antigua = actualizacion_2_0_20()
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            If _version_vella.ToLower().Trim() < "2.0.21" Then

            End If


            If _version_vella.ToLower().Trim() < "2.0.22" Then


            End If

            If _version_vella.ToLower().Trim() < "2.0.23" Then


            End If

            If _version_vella.ToLower().Trim() < "2.0.24" Then

            End If

            If _version_vella.ToLower().Trim() < "2.0.40" Then
                respuMem_antigua = actualizacion_2_0_40()

                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            ' Uses VERSION_ACTUAL instead of a literal, so this last step runs for any installed
            ' version below 2.0.41, including "2.0.40".
            If _version_vella.ToLower().Trim() < VERSION_ACTUAL Then
                respuMem_antigua = actualizacion_2_0_41()
                If Not respuMem_antigua Then
                    Return (respuMem_antigua)
                End If
            End If

            ' File deletion comes after every database step because its list includes
            ' general_nueva.mdb and "General materiales.mdb", the sources those steps read. Its
            ' Boolean result is not checked.
            Actualizar_arquivos()

            ' A failure to delete the log turns a finished update into False, even though the
            ' databases and files have already been changed.
            Try
                Me.Log.Eliminar_Log()
            Catch p_excepcion As Log.LogClase.ExcepcionEliminandoLog
                Return (False)
            End Try

        End If


        ' Reached with True in two cases: the installed version is not older than the new one, and
        ' nothing was touched; or every applicable step succeeded.
        Return (respuMem_antigua)
    End Function

    ''' <summary>
    ''' Turns column resistividad of table material into a nullable TEXT(50), keeping its values, in
    ''' the general database and in P_000001.mdb. It also merges the materials of general_nueva.mdb
    ''' into the general database. For each database the table is read with SELECT * before the
    ''' column is dropped; the column is then re-added and each saved row's value is written back by
    ''' nombre. The first failed query is logged and returns False.
    ''' </summary>
    Private Function actualizacion_1_0_03() As Boolean
        Dim Material As DataSet
        Dim acceso_datos_gene As Acceso_datos.Acceso_datos
        Dim acceso_datos_P As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim consultaError As String

        Dim respuMem_antigua As Boolean = True

        'abrimos la conexion con la base de datos destino .....
        Dim conexion_gene As OleDbConnection
        ' General.mdb and P_000001.mdb must both exist even when General_bak.mdb is the file
        ' changed; otherwise the step logs and fails.
        If System.IO.File.Exists("General.mdb") Then
            conexion_gene = New OleDb.OleDbConnection( _
                   "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
        Else
            conexion_gene = Nothing
        End If

        Dim conexion_oledb_gene As OleDbConnection
        ' When a backup exists, it is the general database this step changes, and General.mdb is
        ' left as it was.
        If System.IO.File.Exists("General_bak.mdb") Then
            conexion_oledb_gene = New OleDb.OleDbConnection( _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            conexion_oledb_gene = Nothing
        End If


        'abrimos la conexion con la base de datos destino .....
        Dim conexion_oledb_proy As OleDbConnection
        If System.IO.File.Exists("P_000001.mdb") Then
            conexion_oledb_proy = New OleDb.OleDbConnection( _
                                 "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=P_000001.mdb")
        Else
            conexion_oledb_proy = Nothing
        End If


        acceso_datos_gene = New Acceso_datos.Acceso_datos()
        acceso_datos_P = New Acceso_datos.Acceso_datos()

        Dim struct As DataSet
        Dim error_consulta As String
        consulta = "SELECT * FROM Material"

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer

        If (Not conexion_gene Is Nothing) And (Not conexion_oledb_proy Is Nothing) Then
            ' General_bak.mdb takes precedence over General.mdb. The two branches below are
            ' identical apart from the connection and the database named in the messages.
            If Not conexion_oledb_gene Is Nothing Then

                acceso_datos_gene.conexion = conexion_oledb_gene
                ' This saved copy must be read before the DROP below, because dropping the column
                ' discards its values. The UPDATE loop restores them from this DataSet.
                struct = acceso_datos_gene.ejecuta_consulta(consulta, error_consulta)
                If error_consulta = "" Then

                    consulta = "ALTER TABLE material DROP COLUMN resistividad"
                    error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)
                    If error_consulta = "" Then

                        consulta = "ALTER TABLE material ADD COLUMN resistividad TEXT(50)"
                        ' The result of ADD is replaced by that of the ALTER below, so only the
                        ' ALTER decides whether the values are written back.
                        error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)

                        consulta = "ALTER TABLE material ALTER COLUMN resistividad TEXT(50) NULL"
                        error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)

                        If error_consulta = "" Then
                            For k = 0 To struct.Tables(0).Rows.Count - 1
                                ' Rows are matched by nombre, so rows sharing a name all end up
                                ' with the value of the last saved row of that name. A DBNull
                                ' value is written back as an empty string by texto_sql, not as
                                ' NULL.
                                consulta = "UPDATE material SET resistividad = '" & texto_sql(struct.Tables(0).Rows(k).Item("resistividad")) & _
                                "' WHERE nombre = '" & texto_sql(struct.Tables(0).Rows(k).Item("nombre")) & "'"
                                error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)

                                If error_consulta <> "" Then
                                    Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido actualizar a tabla material de General_bak cos valores que tiña antes")
                                    acceso_datos_gene.cerrar_conexion()
                                    Return (False)
                                End If
                            Next
                        Else
                            Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido añadir a columna resistividad a tabla materiais de General_bak")
                            acceso_datos_gene.cerrar_conexion()
                            Return (False)
                        End If
                    Else
                        Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido eliminar a columna resistividad da tabla materiais de General_bak")
                        acceso_datos_gene.cerrar_conexion()
                        Return (False)
                    End If
                Else
                    Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido facer a consulta sobre a tabla materiais de General_bak")
                    acceso_datos_gene.cerrar_conexion()
                    Return (False)
                End If

                ' Runs only after the general table was converted. Its Boolean result is ignored,
                ' so a failed merge is logged but does not stop this step.
                actualizar_general_v1_0_03(conexion_oledb_gene)
            Else

                acceso_datos_gene.conexion = conexion_gene
                struct = acceso_datos_gene.ejecuta_consulta(consulta, error_consulta)
                If error_consulta = "" Then

                    consulta = "ALTER TABLE material DROP COLUMN resistividad"
                    error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)
                    If error_consulta = "" Then

                        consulta = "ALTER TABLE material ADD COLUMN resistividad TEXT(50)"
                        error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)

                        consulta = "ALTER TABLE material ALTER COLUMN resistividad TEXT(50) NULL"
                        error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)

                        If error_consulta = "" Then
                            For l = 0 To struct.Tables(0).Rows.Count - 1
                                consulta = "UPDATE material SET resistividad = '" & texto_sql(struct.Tables(0).Rows(l).Item("resistividad")) & _
                                "' WHERE nombre = '" & texto_sql(struct.Tables(0).Rows(l).Item("nombre")) & "'"
                                error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)

                                If error_consulta <> "" Then
                                    Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido actualizar a tabla material de General cos valores que tiña antes")
                                    acceso_datos_gene.cerrar_conexion()
                                    Return (False)
                                End If
                            Next
                        Else
                            Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido añadir a columna resistividad a tabla materiais de General")
                            acceso_datos_gene.cerrar_conexion()
                            Return (False)
                        End If
                    Else
                        Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido eliminar a columna resistividad da tabla materiais de General")
                        acceso_datos_gene.cerrar_conexion()
                        Return (False)
                    End If
                Else
                    Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido facer a consulta sobre a tabla materiais de General")
                    acceso_datos_gene.cerrar_conexion()
                    Return (False)
                End If

                actualizar_general_v1_0_03(conexion_gene)
            End If


            ' P_000001.mdb gets the same save, drop, re-add and rewrite sequence. The general
            ' database has already been changed at this point, so a failure here leaves the two
            ' databases with different column definitions.
            consulta = "SELECT * FROM material"
            acceso_datos_P.conexion = conexion_oledb_proy
            Material = acceso_datos_P.ejecuta_consulta(consulta, error_consulta)
            If error_consulta = "" Then

                consulta = "ALTER TABLE material DROP COLUMN resistividad"
                error_consulta = acceso_datos_P.ejecuta_actualizacion(consulta)
                If error_consulta = "" Then

                    consulta = "ALTER TABLE material ADD COLUMN resistividad TEXT(50)"
                    error_consulta = acceso_datos_P.ejecuta_actualizacion(consulta)

                    consulta = "ALTER TABLE material ALTER COLUMN resistividad TEXT(50) NULL"
                    error_consulta = acceso_datos_P.ejecuta_actualizacion(consulta)

                    If error_consulta = "" Then
                        For j = 0 To Material.Tables(0).Rows.Count - 1

                            consulta = "UPDATE material SET resistividad = '" & texto_sql(Material.Tables(0).Rows(j).Item("resistividad")) & _
                            "' WHERE nombre = '" & texto_sql(Material.Tables(0).Rows(j).Item("nombre")) & "'"
                            error_consulta = acceso_datos_P.ejecuta_actualizacion(consulta)

                            If error_consulta <> "" Then
                                Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido actualizar a tabla material de P_000001 cos valores que tiña antes")
                                ' Failure here closes both access objects, because both have been
                                ' given a connection by this point.
                                acceso_datos_gene.cerrar_conexion()
                                acceso_datos_P.cerrar_conexion()
                                Return (False)
                            End If

                        Next
                    Else
                        Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido añadir a columna resistividad a tabla materiais de P_000001")
                        acceso_datos_gene.cerrar_conexion()
                        acceso_datos_P.cerrar_conexion()
                        Return (False)
                    End If
                Else
                    Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido eliminar a columna resistividad da tabla materiais de P_000001")
                    acceso_datos_gene.cerrar_conexion()
                    acceso_datos_P.cerrar_conexion()
                    Return (False)
                End If
            Else
                Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido facer a consulta sobre a tabla materiais de P_000001")
                acceso_datos_gene.cerrar_conexion()
                acceso_datos_P.cerrar_conexion()
                Return (False)
            End If
        Else
            ' Reached when General.mdb or P_000001.mdb is missing; no database has been changed
            ' yet.
            Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido facer a conexion coas bases de datos General ou P_000001")
            acceso_datos_gene.cerrar_conexion()
            acceso_datos_P.cerrar_conexion()
            Return (False)
        End If
        acceso_datos_gene.cerrar_conexion()
        acceso_datos_P.cerrar_conexion()
        ' Version.xml is removed only when every part of this step succeeded.
        eliminar_archivo_version_xml()
        Return (True)

    End Function

    ''' <summary>
    ''' Adds to the given general database each material of General_nueva.mdb whose nombre it lacks,
    ''' copying en_norma, conductividad, resistividad and color. Materials already present are left
    ''' unchanged. Returns False when General_nueva.mdb is missing or a query or insert fails; an
    ''' empty source table returns True without changes.
    ''' </summary>
    Private Function actualizar_general_v1_0_03(ByVal conexionG As OleDb.OleDbConnection) As Boolean

        Dim acceso_datos_gene As Acceso_datos.Acceso_datos
        Dim acceso_datos_other As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim conexion_oledb_proy As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_nueva.mdb")


        Dim struct As Data.DataSet
        Dim Material As Data.DataSet
        Dim error_consulta As String
        consulta = "SELECT * FROM Material"
        Dim cantidad As Integer
        Dim c As Integer
        Dim color_material As System.Drawing.Color

        ' The connection from the declaration above is replaced here, or set to Nothing when the
        ' file is missing, which the test below turns into a logged failure.
        If System.IO.File.Exists("General_nueva.mdb") Then
            conexion_oledb_proy = New OleDb.OleDbConnection( _
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_nueva.mdb")
        Else
            conexion_oledb_proy = Nothing
        End If

        acceso_datos_gene = New Acceso_datos.Acceso_datos()
        acceso_datos_other = New Acceso_datos.Acceso_datos()


        ' Is binds tighter than Not, and Not tighter than And, so this is true only when both
        ' connections exist.
        If Not conexion_oledb_proy Is Nothing And Not conexionG Is Nothing Then

            acceso_datos_other.conexion = conexion_oledb_proy

            acceso_datos_gene.conexion = conexionG
            struct = acceso_datos_other.ejecuta_consulta(consulta, error_consulta)
            If error_consulta = "" Then
                cantidad = struct.Tables(0).Rows.Count

                ' An empty source table skips the loop, and the method returns True.
                If cantidad > 0 Then
                    For m As Integer = 0 To cantidad - 1

                        ' One lookup per source row. texto_sql keeps a quote in a name, such as
                        ' d'aire, from ending the WHERE literal.
                        consulta = "SELECT * FROM material WHERE nombre = '" & texto_sql(struct.Tables(0).Rows(m).Item("nombre")) & "'"
                        Material = acceso_datos_gene.ejecuta_consulta(consulta, error_consulta)
                        If error_consulta = "" Then

                            If Material.Tables(0).Rows.Count = 0 Then

                                Try
                                    ' The color field is converted to a Color. When the value is
                                    ' DBNull or cannot be converted, the exception is caught and
                                    ' orange is used, so no row is skipped because of its color.
                                    color_material = System.Drawing.Color.FromArgb(struct.Tables(0).Rows(m).Item("color"))
                                Catch ex As Exception
                                    color_material = System.Drawing.Color.Orange
                                End Try

                                consulta = "INSERT INTO material (nombre,en_norma,conductividad,resistividad,color) "

                                consulta = consulta & " VALUES ('" & texto_sql(struct.Tables(0).Rows(m).Item("nombre")) & "',"

                                ' en_norma is concatenated without quotes, so a Boolean becomes
                                ' the word True or False, which Jet reads as a Boolean literal.
                                consulta = consulta & struct.Tables(0).Rows(m).Item("en_norma") & ",'" & _
                                                      texto_sql(struct.Tables(0).Rows(m).Item("conductividad")) & "','"

                                ' The color is stored as its ARGB integer, so even the orange
                                ' fallback is written as a number.
                                consulta = consulta & texto_sql(struct.Tables(0).Rows(m).Item("resistividad")) & "'," & color_material.ToArgb & ")"

                                error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)
                                If error_consulta <> "" Then
                                    Me.Log.gardar_log("2.0.41 -> 1.0.03 - Insertando un material na tabla material de General")
                                    acceso_datos_other.cerrar_conexion()
                                    acceso_datos_gene.cerrar_conexion()
                                    Return (False)
                                End If
                            End If
                        Else
                            Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido facer unha consulta sobre a tabla material de general_nueva")
                            acceso_datos_other.cerrar_conexion()
                            acceso_datos_gene.cerrar_conexion()
                            Return (False)
                        End If

                    Next


                End If
            Else
                Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido facer unha consulta sobre a tabla material de general")
                acceso_datos_other.cerrar_conexion()
                acceso_datos_gene.cerrar_conexion()
                Return (False)
            End If
        Else
            Me.Log.gardar_log("2.0.41 -> 1.0.03 - Non se puido facer a conexión coas bases de datos General ou General_nueva")
            Return (False)
        End If

        acceso_datos_gene.cerrar_conexion()
        acceso_datos_other.cerrar_conexion()

        Return (True)
    End Function

    ''' <summary>
    ''' Deletes Version.xml from the current directory when present. A failed delete is ignored, so
    ''' the caller cannot tell whether the file is gone.
    ''' </summary>
    Private Function eliminar_archivo_version_xml()
        If System.IO.File.Exists("Version.xml") Then

            Try
                System.IO.File.Delete("Version.xml")
            Catch ex As Exception

            End Try

        End If

    End Function

    ''' <summary>
    ''' Funcion que se ocupa de actualizar las tablas de memorias a la versión 1.0.05
    ''' </summary>
    Private Function actualizacion_1_0_05() As Boolean
        ' Changes Cerramientos_Materiales.espesor to DOUBLE in the general database
        ' (General_bak.mdb when present, else General.mdb) and in P_000001.mdb. Unlike the other
        ' steps, it does not stop at the first error: each failure is logged and makes the result
        ' False, and P_000001.mdb is still altered after a failure on the general database.
        Dim acceso_datos_gene As Acceso_datos.Acceso_datos
        Dim acceso_datos_P As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim errorConsulta As String

        Dim respuMem_antigua As Boolean = True

        'abrimos la conexion con la base de datos destino .....
        Dim conexion_gene As OleDbConnection
        If System.IO.File.Exists("General.mdb") Then
            conexion_gene = New OleDb.OleDbConnection( _
                   "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
        Else
            conexion_gene = Nothing
        End If

        Dim conexion_oledb_gene As OleDbConnection
        If System.IO.File.Exists("General_bak.mdb") Then
            conexion_oledb_gene = New OleDb.OleDbConnection( _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            conexion_oledb_gene = Nothing
        End If


        'abrimos la conexion con la base de datos destino .....
        Dim conexion_oledb_proy As OleDbConnection
        If System.IO.File.Exists("P_000001.mdb") Then
            conexion_oledb_proy = New OleDb.OleDbConnection( _
                                 "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=P_000001.mdb")
        Else
            conexion_oledb_proy = Nothing
        End If

        acceso_datos_gene = New Acceso_datos.Acceso_datos()
        acceso_datos_P = New Acceso_datos.Acceso_datos()


        ' The same statement runs against both databases, so they end with the same column type
        ' when both succeed.
        consulta = "ALTER TABLE Cerramientos_Materiales ALTER COLUMN espesor DOUBLE"

        ' Both General.mdb and P_000001.mdb must exist, even when only the backup is altered.
        If (Not conexion_gene Is Nothing) And (Not conexion_oledb_proy Is Nothing) Then
            If Not conexion_oledb_gene Is Nothing Then
                acceso_datos_gene.conexion = conexion_oledb_gene

                ' With a backup present, only General_bak.mdb is altered; General.mdb keeps its
                ' old column type.
                errorConsulta = acceso_datos_gene.ejecuta_actualizacion(consulta)
                If errorConsulta <> "" Then
                    Me.Log.gardar_log("2.0.41 -> 1.0.05 - Non se puido facer a actualizacion do campo espesor da tabla Cerramientos_Materiales de la base de datos General_bak")
                    respuMem_antigua = False
                End If
            Else
                acceso_datos_gene.conexion = conexion_gene

                errorConsulta = acceso_datos_gene.ejecuta_actualizacion(consulta)
                If errorConsulta <> "" Then
                    Me.Log.gardar_log("2.0.41 -> 1.0.05 - Non se puido facer a actualizacion do campo espesor da tabla Cerramientos_Materiales de la base de datos General")
                    respuMem_antigua = False
                End If
            End If

            acceso_datos_P.conexion = conexion_oledb_proy

            ' Runs whether or not the general database succeeded, so both failures can be logged
            ' in one run.
            errorConsulta = acceso_datos_P.ejecuta_actualizacion(consulta)
            If errorConsulta <> "" Then
                Me.Log.gardar_log("2.0.41 -> 1.0.05 - Non se puido facer a actualizacion do campo espesor da tabla Cerramientos_Materiales de la base de datos P_000001")
                respuMem_antigua = False
            End If

        Else
            ' A missing General.mdb or P_000001.mdb skips both alterations.
            Me.Log.gardar_log("2.0.41 -> 1.0.05 - Non se puido facer a conexion coas bases de datos General ou P_000001")
            respuMem_antigua = False
        End If

        acceso_datos_gene.cerrar_conexion()
        acceso_datos_P.cerrar_conexion()

        Return (respuMem_antigua)
    End Function

    ''' <summary>
    ''' Funcion que se ocupa de actualizar las tablas de memorias a la versión 1.0.08
    ''' </summary>
    Private Function actualizacion_1_0_08() As Boolean

        ' Brings table Material of the general database (General_bak.mdb, else General.mdb) in
        ' line with Material of general_nueva.mdb. If Material can be queried in the general
        ' database, each source row is matched by Nombre: a match has Conductividad, en_norma and
        ' tipo_material updated, and a non-match is inserted. If that query fails, the table is
        ' treated as missing, created, and filled with every source row. An empty source or a
        ' failed write returns False.
        Dim acceso_datos_vella As Acceso_datos.Acceso_datos
        Dim acceso_datos_nueva_base As Acceso_datos.Acceso_datos
        Dim data_set_nueva As DataSet
        Dim data_set_Material As DataSet
        Dim consulta As String
        Dim conexion_oledb As OleDbConnection
        Dim conexion_oledb_vella As OleDbConnection
        Dim consulta_error As String
        Dim encontrado As Boolean

        'abrimos la conexion con la base de datos destino .....

        If System.IO.File.Exists("General_bak.mdb") Then
            ' Backup first: when General_bak.mdb exists it is the database this step edits, and
            ' General.mdb is not checked.
            conexion_oledb_vella = New OleDb.OleDbConnection( _
               "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            If System.IO.File.Exists("General.mdb") Then
                conexion_oledb_vella = New OleDb.OleDbConnection( _
                              "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
            Else
                conexion_oledb_vella = Nothing
            End If
        End If

        ' The existence check and the connection string differ only in letter case, which the
        ' Windows file system ignores, so both name the same file.
        If System.IO.File.Exists("General_nueva.mdb") Then
            conexion_oledb = New OleDb.OleDbConnection( _
                          "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=general_nueva.mdb")
        Else
            conexion_oledb = Nothing
        End If


        acceso_datos_vella = New Acceso_datos.Acceso_datos()
        acceso_datos_nueva_base = New Acceso_datos.Acceso_datos()

        consulta = "SELECT * FROM Material"

        If Not conexion_oledb_vella Is Nothing And Not conexion_oledb Is Nothing Then
            acceso_datos_nueva_base.conexion = conexion_oledb
            data_set_Material = acceso_datos_nueva_base.ejecuta_consulta(consulta, consulta_error)

            Dim longitud As Integer

            If consulta_error = "" Then

                ' An empty Material table in the source counts as an error, so this step cannot
                ' succeed without reference data to copy.
                If data_set_Material.Tables(0).Rows.Count > 0 Then
                    longitud = data_set_Material.Tables(0).Rows.Count
                    acceso_datos_vella.conexion = conexion_oledb_vella

                    consulta = "SELECT * FROM Material"

                    ' This query only tests whether Material exists in the general database. Its
                    ' rows are not used, because each loop pass queries again by name.
                    data_set_nueva = acceso_datos_vella.ejecuta_consulta(consulta, consulta_error)
                    Dim nombre_del_material As String

                    Dim i As Integer
                    Dim j As Integer
                    Dim m As Integer
                    If consulta_error = "" Then
                        For i = 0 To longitud - 1
                            nombre_del_material = data_set_Material.Tables(0).Rows(i).Item("Nombre")

                            consulta = "SELECT * FROM Material WHERE nombre = '" & texto_sql(nombre_del_material) & "'"
                            ' A failed per-name lookup is logged and that material skipped,
                            ' without failing the step.
                            data_set_nueva = acceso_datos_vella.ejecuta_consulta(consulta, consulta_error)

                            If consulta_error = "" Then

                                If data_set_nueva.Tables(0).Rows.Count > 0 Then

                                    ' Only Conductividad, en_norma and tipo_material are updated
                                    ' for an existing material; its Resistividad, Color and
                                    ' Textura stay as they were.
                                    consulta = "UPDATE Material SET Conductividad = '" & _
                                            texto_sql(data_set_Material.Tables(0).Rows(i).Item("Conductividad")) & "', en_norma = " & _
                                            data_set_Material.Tables(0).Rows(i).Item("en_norma") & _
                                            ", tipo_material = '" & texto_sql(data_set_Material.Tables(0).Rows(i).Item("tipo_material")) & "'" & _
                                            " WHERE Nombre = '" & texto_sql(nombre_del_material) & "'"

                                    consulta_error = acceso_datos_vella.ejecuta_actualizacion(consulta)

                                    If consulta_error <> "" Then
                                        Me.Log.gardar_log("2.0.41 -> 1.0.08 - Non se puido actualizar o elemento " & _
                                                          data_set_Material.Tables(0).Rows(i).Item("Nombre") & _
                                                          " na táboa Material da base de datos General.mdb")
                                        acceso_datos_vella.cerrar_conexion()
                                        acceso_datos_nueva_base.cerrar_conexion()
                                        Return (False)
                                    End If

                                Else
                                    ' New rows get Nombre, en_norma, Tipo_Material, Conductividad
                                    ' and Resistividad; Color and Textura are left unset.
                                    consulta = "INSERT INTO Material (Nombre, en_norma, Tipo_Material, Conductividad, Resistividad) " & _
                                            " VALUES ('" & texto_sql(data_set_Material.Tables(0).Rows(i).Item("Nombre")) & "', " & _
                                            data_set_Material.Tables(0).Rows(i).Item("en_norma") & ", '" & _
                                            texto_sql(data_set_Material.Tables(0).Rows(i).Item("tipo_material")) & "', '" & _
                                            texto_sql(data_set_Material.Tables(0).Rows(i).Item("Conductividad")) & "', '" & _
                                            texto_sql(data_set_Material.Tables(0).Rows(i).Item("Resistividad")) & "')"

                                    consulta_error = acceso_datos_vella.ejecuta_actualizacion(consulta)

                                    If consulta_error <> "" Then
                                        Me.Log.gardar_log("2.0.41 -> 1.0.08 - Non se puido insertar o elemento " & _
                                                          data_set_Material.Tables(0).Rows(i).Item("Nombre") & _
                                                          " na táboa Material da base de datos General.mdb")
                                        acceso_datos_vella.cerrar_conexion()
                                        acceso_datos_nueva_base.cerrar_conexion()
                                        Return (False)
                                    End If
                                End If
                            Else
                                ' Unlike the write failures above, a failed lookup does not
                                ' return; the loop goes on with the next material.
                                Me.Log.gardar_log("2.0.41 -> 1.0.08 - Non se puido facer unha consulta na táboa Material na base de datos General.mdb")
                            End If
                        Next
                    Else
                        ' Reached when selecting from Material failed, which this code treats as
                        ' the table being absent. The created table has the columns the inserts
                        ' fill, plus Color and Textura.
                        consulta = "CREATE TABLE Material (Nombre TEXT, en_norma BIT, Tipo_Material TEXT, Conductividad DOUBLE, Color LONG, " & _
                                    "Textura TEXT, Resistividad TEXT(50))"

                        consulta_error = acceso_datos_vella.ejecuta_actualizacion(consulta)

                        If consulta_error = "" Then
                            ' Every source row is inserted without lookups, since the table was
                            ' just created empty.
                            For j = 0 To longitud - 1
                                consulta = "INSERT INTO Material (Nombre, en_norma, Tipo_Material, Conductividad, Resistividad) " & _
                                        " VALUES ('" & texto_sql(data_set_Material.Tables(0).Rows(j).Item("Nombre")) & "', " & _
                                        data_set_Material.Tables(0).Rows(j).Item("en_norma") & ", '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("tipo_material")) & "', '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("Conductividad")) & "', '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("Resistividad")) & "')"

                                consulta_error = acceso_datos_vella.ejecuta_actualizacion(consulta)

                                If consulta_error <> "" Then
                                    Me.Log.gardar_log("2.0.41 -> 1.0.08 - Non se puido insertar o elemento " & _
                                                      data_set_Material.Tables(0).Rows(j).Item("Nombre") & _
                                                      " na táboa Material da base de datos General.mdb")
                                    acceso_datos_vella.cerrar_conexion()
                                    acceso_datos_nueva_base.cerrar_conexion()
                                    Return (False)
                                End If

                            Next
                        Else
                            Me.Log.gardar_log("2.0.41 -> 1.0.08 - Non se puido crear a táboa Material na base de datos General.mdb")
                            acceso_datos_vella.cerrar_conexion()
                            acceso_datos_nueva_base.cerrar_conexion()
                            Return (False)
                        End If

                    End If

                Else
                    Me.Log.gardar_log("2.0.41 -> 1.0.08 - A táboa material da base de datos General_nueva está valeira")
                    acceso_datos_vella.cerrar_conexion()
                    acceso_datos_nueva_base.cerrar_conexion()
                    Return (False)
                End If
            Else
                Me.Log.gardar_log("2.0.41 -> 1.0.08 - Non se puido facer a consulta sobre a base de datos General_nueva")
                acceso_datos_vella.cerrar_conexion()
                acceso_datos_nueva_base.cerrar_conexion()
                Return (False)
            End If

            ' Both the access objects and the underlying OleDbConnection objects are closed.
            acceso_datos_vella.cerrar_conexion()
            acceso_datos_nueva_base.cerrar_conexion()
            conexion_oledb_vella.Close()
            conexion_oledb.Close()
        Else
            Me.Log.gardar_log("2.0.41 -> 1.0.08 - Non se puido facer a conexion coas bases de datos General ou general_nueva")
            Return (False)
        End If
        Return (True)
    End Function

    ''' <summary>
    ''' Creates table Materiales_nuevos in the general database (General_bak.mdb, else General.mdb)
    ''' and fills it from Materiales_nuevos of general_nueva.mdb. This happens only when selecting
    ''' from it fails, which is taken to mean the table does not exist. When the table already
    ''' exists, nothing is copied and the step returns True. An empty source table, a failed create
    ''' or a failed insert returns False.
    ''' </summary>
    Private Function actualizacion_2_0_08() As Boolean

        Dim acceso_datos_vella As Acceso_datos.Acceso_datos
        Dim acceso_datos_nueva_base As Acceso_datos.Acceso_datos
        Dim data_set_nueva As DataSet
        Dim data_set_Material As DataSet
        Dim consulta As String
        Dim conexion_oledb As OleDbConnection
        Dim conexion_oledb_vella As OleDbConnection
        Dim consulta_error As String
        Dim encontrado As Boolean

        'abrimos la conexion con la base de datos destino .....

        If System.IO.File.Exists("General_bak.mdb") Then
            conexion_oledb_vella = New OleDb.OleDbConnection( _
               "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            If System.IO.File.Exists("General.mdb") Then
                conexion_oledb_vella = New OleDb.OleDbConnection( _
                              "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
            Else
                conexion_oledb_vella = Nothing
            End If
        End If

        If System.IO.File.Exists("General_nueva.mdb") Then
            conexion_oledb = New OleDb.OleDbConnection( _
                          "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=general_nueva.mdb")
        Else
            conexion_oledb = Nothing
        End If


        acceso_datos_vella = New Acceso_datos.Acceso_datos()
        acceso_datos_nueva_base = New Acceso_datos.Acceso_datos()

        consulta = "SELECT * FROM Materiales_nuevos"

        ' Both a general database and General_nueva.mdb must exist; otherwise the step logs and
        ' returns False.
        If Not conexion_oledb_vella Is Nothing And Not conexion_oledb Is Nothing Then
            acceso_datos_nueva_base.conexion = conexion_oledb
            data_set_Material = acceso_datos_nueva_base.ejecuta_consulta(consulta, consulta_error)

            Dim longitud As Integer

            If consulta_error = "" Then

                If data_set_Material.Tables(0).Rows.Count > 0 Then
                    longitud = data_set_Material.Tables(0).Rows.Count
                    acceso_datos_vella.conexion = conexion_oledb_vella

                    consulta = "SELECT * FROM Materiales_nuevos"

                    data_set_nueva = acceso_datos_vella.ejecuta_consulta(consulta, consulta_error)

                    ' The reverse of actualizacion_1_0_08: a successful query means the table is
                    ' already there, and the whole copy is skipped.
                    If consulta_error <> "" Then
                        ' Conductividad and Resistividad are declared NULL, so rows without a
                        ' conductivity can be inserted with that column left empty.
                        consulta = "CREATE TABLE Materiales_nuevos (Nombre TEXT, en_norma BIT, Tipo_Material TEXT, Conductividad DOUBLE NULL, Color LONG, " & _
                                    "Textura TEXT, Resistividad TEXT(50) NULL)"

                        consulta_error = acceso_datos_vella.ejecuta_actualizacion(consulta)

                        If consulta_error = "" Then
                            Dim conductividad As String
                            For j As Integer = 0 To longitud - 1
                                ' FixNull's result only chooses between the two INSERT forms; the
                                ' value actually inserted still goes through texto_sql.
                                conductividad = funciones.funciones.FixNull(data_set_Material.Tables(0).Rows(j).Item("Conductividad"))

                                If conductividad <> "" Then
                                    consulta = "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Conductividad, Resistividad) " & _
                                        " VALUES ('" & texto_sql(data_set_Material.Tables(0).Rows(j).Item("Nombre")) & "', " & _
                                        data_set_Material.Tables(0).Rows(j).Item("en_norma") & ", '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("tipo_material")) & "', '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("Conductividad")) & "', '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("Resistividad")) & "')"
                                Else
                                    ' With an empty conductivity, the column is left out of the
                                    ' INSERT, so the row stores NULL there instead of an empty
                                    ' string.
                                    consulta = "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Resistividad) " & _
                                        " VALUES ('" & texto_sql(data_set_Material.Tables(0).Rows(j).Item("Nombre")) & "', " & _
                                        data_set_Material.Tables(0).Rows(j).Item("en_norma") & ", '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("tipo_material")) & "', '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("Resistividad")) & "')"
                                End If


                                consulta_error = acceso_datos_vella.ejecuta_actualizacion(consulta)

                                If consulta_error <> "" Then
                                    ' The message carries the driver's error text and the full
                                    ' statement, so a failed row can be reproduced from the log.
                                    Me.Log.gardar_log("2.0.41 -> 2.0.08 - Non se puido insertar o elemento " & _
                                                      data_set_Material.Tables(0).Rows(j).Item("Nombre") & _
                                                      " na táboa Material da base de datos General.mdb.   " & _
                                                      consulta_error & ". Sentencia:  " & consulta)

                                    acceso_datos_vella.cerrar_conexion()
                                    acceso_datos_nueva_base.cerrar_conexion()
                                    Return (False)
                                End If

                            Next
                        Else
                            Me.Log.gardar_log("2.0.41 -> 2.0.08 - Non se puido crear a táboa Material na base de datos General.mdb")
                            acceso_datos_vella.cerrar_conexion()
                            acceso_datos_nueva_base.cerrar_conexion()
                            Return (False)
                        End If
                    End If
                Else
                    Me.Log.gardar_log("2.0.41 -> 2.0.08 - A táboa material da base de datos General_nueva está valeira")
                    acceso_datos_vella.cerrar_conexion()
                    acceso_datos_nueva_base.cerrar_conexion()
                    Return (False)
                End If
            Else
                Me.Log.gardar_log("2.0.41 -> 2.0.08 - Non se puido facer a consulta sobre a base de datos General_nueva")
                acceso_datos_vella.cerrar_conexion()
                acceso_datos_nueva_base.cerrar_conexion()
                Return (False)
            End If

            acceso_datos_vella.cerrar_conexion()
            acceso_datos_nueva_base.cerrar_conexion()
            conexion_oledb_vella.Close()
            conexion_oledb.Close()
        Else
            Me.Log.gardar_log("2.0.41 -> 2.0.08 - Non se puido facer a conexion coas bases de datos General ou general_nueva")
            Return (False)
        End If
        Return (True)
    End Function

    ''' <summary>
    ''' Same logic as actualizacion_2_0_08 on the same tables. After that step has created
    ''' Materiales_nuevos, this one finds the table, copies nothing and returns True. It copies only
    ''' when the table is still missing, for example when an installed "2.0.08" skips
    ''' actualizacion_2_0_08 and runs only this step.
    ''' </summary>
    Private Function actualizacion_2_0_09() As Boolean

        Dim acceso_datos_vella As Acceso_datos.Acceso_datos
        Dim acceso_datos_nueva_base As Acceso_datos.Acceso_datos
        Dim data_set_nueva As DataSet
        Dim data_set_Material As DataSet
        Dim consulta As String
        Dim conexion_oledb As OleDbConnection
        Dim conexion_oledb_vella As OleDbConnection
        Dim consulta_error As String
        Dim encontrado As Boolean

        'abrimos la conexion con la base de datos destino .....

        If System.IO.File.Exists("General_bak.mdb") Then
            conexion_oledb_vella = New OleDb.OleDbConnection( _
               "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            If System.IO.File.Exists("General.mdb") Then
                conexion_oledb_vella = New OleDb.OleDbConnection( _
                              "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
            Else
                conexion_oledb_vella = Nothing
            End If
        End If

        If System.IO.File.Exists("General_nueva.mdb") Then
            conexion_oledb = New OleDb.OleDbConnection( _
                          "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=general_nueva.mdb")
        Else
            conexion_oledb = Nothing
        End If


        acceso_datos_vella = New Acceso_datos.Acceso_datos()
        acceso_datos_nueva_base = New Acceso_datos.Acceso_datos()

        consulta = "SELECT * FROM Materiales_nuevos"

        If Not conexion_oledb_vella Is Nothing And Not conexion_oledb Is Nothing Then
            acceso_datos_nueva_base.conexion = conexion_oledb
            data_set_Material = acceso_datos_nueva_base.ejecuta_consulta(consulta, consulta_error)

            Dim longitud As Integer

            If consulta_error = "" Then

                If data_set_Material.Tables(0).Rows.Count > 0 Then
                    longitud = data_set_Material.Tables(0).Rows.Count
                    acceso_datos_vella.conexion = conexion_oledb_vella

                    consulta = "SELECT * FROM Materiales_nuevos"

                    data_set_nueva = acceso_datos_vella.ejecuta_consulta(consulta, consulta_error)

                    If consulta_error <> "" Then
                        consulta = "CREATE TABLE Materiales_nuevos (Nombre TEXT, en_norma BIT, Tipo_Material TEXT, Conductividad DOUBLE NULL, Color LONG, " & _
                                    "Textura TEXT, Resistividad TEXT(50) NULL)"

                        consulta_error = acceso_datos_vella.ejecuta_actualizacion(consulta)

                        If consulta_error = "" Then
                            Dim conductividad As String
                            For j As Integer = 0 To longitud - 1
                                conductividad = funciones.funciones.FixNull(data_set_Material.Tables(0).Rows(j).Item("Conductividad"))

                                If conductividad <> "" Then
                                    consulta = "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Conductividad, Resistividad) " & _
                                        " VALUES ('" & texto_sql(data_set_Material.Tables(0).Rows(j).Item("Nombre")) & "', " & _
                                        data_set_Material.Tables(0).Rows(j).Item("en_norma") & ", '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("tipo_material")) & "', '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("Conductividad")) & "', '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("Resistividad")) & "')"
                                Else
                                    consulta = "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Resistividad) " & _
                                        " VALUES ('" & texto_sql(data_set_Material.Tables(0).Rows(j).Item("Nombre")) & "', " & _
                                        data_set_Material.Tables(0).Rows(j).Item("en_norma") & ", '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("tipo_material")) & "', '" & _
                                        texto_sql(data_set_Material.Tables(0).Rows(j).Item("Resistividad")) & "')"
                                End If


                                consulta_error = acceso_datos_vella.ejecuta_actualizacion(consulta)

                                If consulta_error <> "" Then
                                    Me.Log.gardar_log("2.0.41 -> 2.0.09 - Non se puido insertar o elemento " & _
                                                      data_set_Material.Tables(0).Rows(j).Item("Nombre") & _
                                                      " na táboa Material da base de datos General.mdb.   " & _
                                                      consulta_error & ". Sentencia:  " & consulta)

                                    acceso_datos_vella.cerrar_conexion()
                                    acceso_datos_nueva_base.cerrar_conexion()
                                    Return (False)
                                End If

                            Next
                        Else
                            Me.Log.gardar_log("2.0.41 -> 2.0.09 - Non se puido crear a táboa Material na base de datos General.mdb")
                            acceso_datos_vella.cerrar_conexion()
                            acceso_datos_nueva_base.cerrar_conexion()
                            Return (False)
                        End If
                    End If
                Else
                    Me.Log.gardar_log("2.0.41 -> 2.0.09 - A táboa material da base de datos General_nueva está valeira")
                    acceso_datos_vella.cerrar_conexion()
                    acceso_datos_nueva_base.cerrar_conexion()
                    Return (False)
                End If
            Else
                Me.Log.gardar_log("2.0.41 -> 2.0.09 - Non se puido facer a consulta sobre a base de datos General_nueva")
                acceso_datos_vella.cerrar_conexion()
                acceso_datos_nueva_base.cerrar_conexion()
                Return (False)
            End If

            acceso_datos_vella.cerrar_conexion()
            acceso_datos_nueva_base.cerrar_conexion()
            conexion_oledb_vella.Close()
            conexion_oledb.Close()
        Else
            Me.Log.gardar_log("2.0.41 -> 2.0.09 - Non se puido facer a conexion coas bases de datos General ou general_nueva")
            Return (False)
        End If
        Return (True)
    End Function

    ''' <summary>
    ''' Función que se ocupa de actualizar las tablas de memorias a la versión 2.0.11
    ''' </summary>
    Private Function actualizacion_2_0_11() As Boolean

        ' Merges Materiales_nuevos of General_nueva.mdb into Materiales_nuevos of the general
        ' database (General_bak.mdb, else General.mdb), matching by nombre. A missing material is
        ' inserted with en_norma, conductividad, resistividad, color and tipo_material; an
        ' existing one has only conductividad overwritten. Returns False on a missing database or
        ' any failed query or write; an empty source returns True.
        Dim conexion_oledb As OleDbConnection
        Dim conexion_oledb_vella As OleDbConnection
        Dim acceso_datos_gene As Acceso_datos.Acceso_datos
        Dim acceso_datos_other As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim conexion_oledb_proy As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_nueva.mdb")


        Dim struct As Data.DataSet
        Dim Material As Data.DataSet
        Dim error_consulta As String
        consulta = "SELECT * FROM Materiales_nuevos"
        Dim cantidad As Integer
        Dim i As Integer
        Dim color_material As System.Drawing.Color

        If System.IO.File.Exists("General_bak.mdb") Then
            conexion_oledb_vella = New OleDb.OleDbConnection( _
               "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            If System.IO.File.Exists("General.mdb") Then
                conexion_oledb_vella = New OleDb.OleDbConnection( _
                              "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")

            Else
                conexion_oledb_vella = Nothing
            End If
        End If

        If System.IO.File.Exists("General_nueva.mdb") Then
            conexion_oledb_proy = New OleDb.OleDbConnection( _
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_nueva.mdb")
        Else
            conexion_oledb_proy = Nothing
        End If

        acceso_datos_gene = New Acceso_datos.Acceso_datos()
        acceso_datos_other = New Acceso_datos.Acceso_datos()


        ' Both databases must exist. The target table must already exist too, or the first lookup
        ' fails and the step returns False.
        If Not conexion_oledb_proy Is Nothing And Not conexion_oledb_vella Is Nothing Then

            acceso_datos_other.conexion = conexion_oledb_proy

            acceso_datos_gene.conexion = conexion_oledb_vella
            struct = acceso_datos_other.ejecuta_consulta(consulta, error_consulta)
            If error_consulta = "" Then
                ' An empty source table skips the loop, and the step returns True.
                cantidad = struct.Tables(0).Rows.Count

                If cantidad > 0 Then
                    For m As Integer = 0 To cantidad - 1

                        consulta = "SELECT * FROM materiales_nuevos WHERE nombre = '" & texto_sql(struct.Tables(0).Rows(m).Item("nombre")) & "'"
                        Material = acceso_datos_gene.ejecuta_consulta(consulta, error_consulta)
                        If error_consulta = "" Then

                            If Material.Tables(0).Rows.Count = 0 Then

                                Try
                                    ' Same fallback as in actualizar_general_v1_0_03: a missing or
                                    ' unconvertible color becomes orange.
                                    color_material = System.Drawing.Color.FromArgb(struct.Tables(0).Rows(m).Item("color"))
                                Catch ex As Exception
                                    color_material = System.Drawing.Color.Orange
                                End Try

                                ' Unlike actualizar_general_v1_0_03, the insert also copies
                                ' tipo_material.
                                consulta = "INSERT INTO materiales_nuevos (nombre,en_norma,conductividad,resistividad,color, tipo_material) "

                                consulta = consulta & " VALUES ('" & texto_sql(struct.Tables(0).Rows(m).Item("nombre")) & "',"

                                consulta = consulta & struct.Tables(0).Rows(m).Item("en_norma") & ",'" & _
                                                      texto_sql(struct.Tables(0).Rows(m).Item("conductividad")) & "','"

                                consulta = consulta & texto_sql(struct.Tables(0).Rows(m).Item("resistividad")) & "'," & color_material.ToArgb & ",'" & _
                                            texto_sql(struct.Tables(0).Rows(m).Item("tipo_material")) & "')"

                                error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)
                                If error_consulta <> "" Then
                                    Me.Log.gardar_log("2.0.41 -> 2.0.11 - Insertando un material na tabla materiales_nuevos de General")
                                    acceso_datos_other.cerrar_conexion()
                                    acceso_datos_gene.cerrar_conexion()
                                    Return (False)
                                End If
                            Else
                                ' For an existing material, only conductividad is refreshed; the
                                ' other columns keep the values already stored.
                                consulta = "UPDATE materiales_nuevos SET conductividad = '" & _
                                            texto_sql(struct.Tables(0).Rows(m).Item("conductividad")) & "' WHERE nombre = '" & _
                                            texto_sql(struct.Tables(0).Rows(m).Item("nombre")) & "'"

                                error_consulta = acceso_datos_gene.ejecuta_actualizacion(consulta)

                                If error_consulta <> "" Then
                                    Me.Log.gardar_log("2.0.41 -> 2.0.11 - Non se puido actualizar a tabla materiales_nuevos de General cos valores da taboa materiales_nuevos de General_nueva")
                                    acceso_datos_gene.cerrar_conexion()
                                    acceso_datos_other.cerrar_conexion()
                                    Return (False)
                                End If
                            End If
                        Else
                            Me.Log.gardar_log("2.0.41 -> 2.0.11 - Non se puido facer unha consulta sobre a tabla materiales_nuevos de general_nueva")
                            acceso_datos_other.cerrar_conexion()
                            acceso_datos_gene.cerrar_conexion()
                            Return (False)
                        End If

                    Next
                End If
            Else
                Me.Log.gardar_log("2.0.41 -> 2.0.11 - Non se puido facer unha consulta sobre a tabla materiales_nuevos de general")
                acceso_datos_other.cerrar_conexion()
                acceso_datos_gene.cerrar_conexion()
                Return (False)
            End If
        Else
            Me.Log.gardar_log("2.0.41 -> 2.0.11 - Non se puido facer a conexión coas bases de datos General ou General_nueva")
            Return (False)
        End If

        acceso_datos_gene.cerrar_conexion()
        acceso_datos_other.cerrar_conexion()
        Return (True)
    End Function

    ''' <summary>
    ''' Drops table agentes_old from the general database (General_bak.mdb, else General.mdb) if a
    ''' SELECT on it succeeds. The DROP result is not checked, so the step fails only when neither
    ''' database file exists.
    ''' </summary>
    Private Function actualizacion_2_0_16() As Boolean
        Dim acceso_datos_aux As New Acceso_datos.Acceso_datos

        Dim conexion As OleDbConnection
        Dim data_set As DataSet
        Dim resultado As String
        Dim consulta As String = "SELECT * FROM agentes_old"

        If System.IO.File.Exists("General_bak.mdb") Then
            conexion = New OleDb.OleDbConnection( _
                 "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            If System.IO.File.Exists("General.mdb") Then
                conexion = New OleDb.OleDbConnection( _
                     "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
            Else
                conexion = Nothing
            End If
        End If

        If Not conexion Is Nothing Then
            acceso_datos_aux.conexion = conexion

            'miro a ver se existe a táboa agentes_old na base de datos Xerais

            data_set = acceso_datos_aux.ejecuta_consulta(consulta, resultado)

            ' A failed SELECT is taken to mean the table is already gone, and nothing is done.
            If resultado = "" Then
                'borro a taboa agentes_old
                consulta = "DROP TABLE agentes_old"
                ' The DROP result replaces the SELECT result but is not examined.
                resultado = acceso_datos_aux.ejecuta_actualizacion(consulta)

            End If

        Else
            Me.Log.gardar_log("2.0.41 -> 2.0.16 - Non se puido facer a conexión coas bases de datos General")
            Return (False)
        End If

        acceso_datos_aux.cerrar_conexion()

        Return (True)
    End Function

    ''' <summary>
    ''' No database change for this version; returns True so the chain continues.
    ''' </summary>
    Private Function actualizacion_2_0_18() As Boolean

        Return (True)
    End Function

    ''' <summary>
    ''' Runs three independent changes. It deletes one brand's rows from radiadores in
    ''' bd\bd_radiadores.mdb if that file exists. It deletes materials of the ACRISTALAMIENTO and
    ''' CARPINTERÍA types from Materiales_nuevos of the general database. It copies every
    ''' cerramiento_CTE row of General_nueva.mdb into the general database. Only the copy can make
    ''' the step fail; both deletes ignore their results.
    ''' </summary>
    Public Function actualizacion_2_0_20() As Boolean

        ' acceso_datosXerais works on the general database and acceso_datosXerais2 on
        ' General_nueva.mdb.
        Dim acceso_datosXerais As New Acceso_datos.Acceso_datos
        Dim acceso_datosXerais2 As New Acceso_datos.Acceso_datos
        Dim acceso_datosRadiadores As Acceso_datos.Acceso_datos
        Dim conexionX_bak As OleDbConnection
        Dim conexion_RadiadoresBD As OleDbConnection
        Dim conexionX_nueva As OleDbConnection
        Dim consulta As DataSet
        Dim consulta_bak As DataSet
        Dim error_consulta As String
        Dim sql As String = "SELECT * FROM materiales_nuevos where tipo_material = 'ACRISTALAMIENTO'  AND en_norma = TRUE"

        If System.IO.File.Exists("General_bak.mdb") Then
            conexionX_bak = New OleDb.OleDbConnection( _
                 "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            If System.IO.File.Exists("General.mdb") Then
                conexionX_bak = New OleDb.OleDbConnection( _
                     "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
            Else
                conexionX_bak = Nothing
            End If
        End If

        ' The existence check uses the platform separator, while the connection string uses a
        ' backslash; on Windows both name bd\bd_radiadores.mdb under the current directory.
        If System.IO.File.Exists("bd" & System.IO.Path.DirectorySeparatorChar & "bd_radiadores.mdb") Then
            conexion_RadiadoresBD = New OleDb.OleDbConnection( _
                 "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=bd\bd_radiadores.mdb")
            ' Deletes by the brand value in marca. The error text is stored but never checked, so
            ' a failure here does not stop the step.
            sql = "DELETE * FROM radiadores WHERE marca = 'roca'"

            acceso_datosRadiadores = New Acceso_datos.Acceso_datos
            acceso_datosRadiadores.conexion = conexion_RadiadoresBD
            error_consulta = acceso_datosRadiadores.ejecuta_actualizacion(sql)
            acceso_datosRadiadores.cerrar_conexion()
        End If


        If System.IO.File.Exists("General_nueva.mdb") Then
            conexionX_nueva = New OleDb.OleDbConnection( _
                 "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_nueva.mdb")
        Else
            conexionX_nueva = Nothing
        End If
        'BORRAR LOS DEL TIPO_MATERIAL = 'ACRISTALAMIENTO' PORQUE AHORA LOS MUROS CORTINA SERAN 
        'SOLO DE FABRICANTE Y EL SISTEMA TENDRA SUS PROPIAS PROPIEDADES
        If Not conexionX_bak Is Nothing Then
            acceso_datosXerais.conexion = conexionX_bak
            ' In Jet SQL, AND binds tighter than OR, so en_norma = TRUE restricts only the
            ' CARPINTERÍA PVC rows. ACRISTALAMIENTO, CARPINTERÍA MADERA and CARPINTERÍA METÁLICOS
            ' rows are deleted whatever their en_norma. The result is not checked.
            sql = "DELETE * FROM materiales_nuevos where tipo_material = 'ACRISTALAMIENTO' OR tipo_material ='CARPINTERÍA MADERA' OR tipo_material ='CARPINTERÍA METÁLICOS' OR tipo_material ='CARPINTERÍA PVC' AND en_norma = TRUE "
            error_consulta = acceso_datosXerais.ejecuta_actualizacion(sql)
            acceso_datosXerais.cerrar_conexion()
        End If
        Dim obj_funciones As funciones.funciones
        Dim cantidad_elementos As Integer

        ' The copy needs both a general database and General_nueva.mdb. Without either, the step
        ' logs and fails, although the deletes above may already have run.
        If Not conexionX_bak Is Nothing And Not conexionX_nueva Is Nothing Then
            acceso_datosXerais2.conexion = conexionX_nueva

            sql = "SELECT * FROM cerramiento_CTE"

            ' If this source query fails, the copy is skipped without a log entry and the step
            ' still returns True.
            consulta = acceso_datosXerais2.ejecuta_consulta(sql, error_consulta)

            If error_consulta = "" Then

                cantidad_elementos = consulta.Tables(0).Rows.Count
                obj_funciones = New funciones.funciones
                ' compruebaExisteTabla is given the general database connection and a column
                ' definition for Cerramiento_CTE before that table is queried below.
                funciones.funciones.compruebaExisteTabla("Cerramiento_CTE", conexionX_bak, " (nombre text(255) NOT NULL , num_materiales int , Kc double, sRutaimaxe text NULL,he double, hi double, creacionK  int, espesor double, densidad double, decibelios double, tipo text(50))")
                acceso_datosXerais.conexion = conexionX_bak
                sql = "SELECT * FROM cerramiento_CTE"
                ' This query on the general database only serves as a check. Its rows are not
                ' compared, so source rows are inserted even when a row with the same nombre is
                ' already there.
                consulta_bak = acceso_datosXerais.ejecuta_consulta(sql, error_consulta)

                If error_consulta = "" Then

                    cantidad_elementos = consulta.Tables(0).Rows.Count

                    For i As Integer = 0 To cantidad_elementos - 1

                        ' Seven columns are filled; the others in the definition above, such as
                        ' espesor, densidad and tipo, are left unset.
                        sql = "INSERT INTO cerramiento_CTE (nombre, kc, num_materiales, srutaimaxe, he, hi, creacionK) "
                        sql = sql & " VALUES ('" & texto_sql(consulta.Tables(0).Rows(i).Item("nombre")) & "',"
                        ' Kc may come out with a decimal comma under the current culture.
                        ' Replacing it gives the dot Jet SQL expects, so 0,65 becomes 0.65. He and
                        ' hi get the same replacement.
                        sql = sql & Replace(consulta.Tables(0).Rows(i).Item("kc"), ",", ".") & "," & consulta.Tables(0).Rows(i).Item("num_materiales") _
                                         & ",'"
                        ' With the quote opened on the line above, this produces ' ' as the value,
                        ' so srutaimaxe is stored as a single space instead of being copied from
                        ' the source.
                        sql = sql & " ',"
                        sql = sql & Replace(consulta.Tables(0).Rows(i).Item("he"), ",", ".") & "," & Replace(consulta.Tables(0).Rows(i).Item("hi"), ",", ".") & ","
                        ' num_materiales and creacionK, integer columns in the definition above,
                        ' are concatenated without the comma replacement.
                        sql = sql & consulta.Tables(0).Rows(i).Item("creacionK") & ")"

                        ' A failed insert stops the loop at that row; rows inserted before it stay
                        ' in the table.
                        error_consulta = acceso_datosXerais.ejecuta_actualizacion(sql)

                        If error_consulta <> "" Then
                            Me.Log.gardar_log("2.0.41 -> 2.0.20 - Insertando un peche na tabla cerramiento_CTE de General  error: " & error_consulta)
                            acceso_datosXerais2.cerrar_conexion()
                            acceso_datosXerais.cerrar_conexion()
                            Return (False)
                        End If

                    Next

                Else
                    Me.Log.gardar_log("2.0.41 -> 2.0.20 - Erro seleccionando os peches na tabla cerramiento_CTE de General_nueva")
                    acceso_datosXerais2.cerrar_conexion()
                    acceso_datosXerais.cerrar_conexion()
                    Return (False)
                End If

            End If
        Else
            ' Closing is wrapped in Try because on this path the access objects may have no
            ' connection assigned.
            Me.Log.gardar_log("2.0.41 -> 2.0.20 - Non se puido facer a conexión coas bases de datos General o a la base de datos general_nueva")
            Try
                acceso_datosXerais.cerrar_conexion()
                acceso_datosXerais2.cerrar_conexion()
            Catch ex As Exception

            End Try

            Return (False)
        End If

        Try
            acceso_datosXerais.cerrar_conexion()
            acceso_datosXerais2.cerrar_conexion()
        Catch ex As Exception

        End Try

        Return (True)
    End Function

    ''' <summary>
    ''' Its result is that of Func_2_0_40_Crear_taboa_Agentes_LOE, which returns True in every case,
    ''' so this step never stops the chain.
    ''' </summary>
    Private Function actualizacion_2_0_40() As Boolean
        Dim resultado As Boolean

        resultado = Func_2_0_40_Crear_taboa_Agentes_LOE()

        Return (resultado)
    End Function

    ''' <summary>
    ''' Builds table Agentes_LOE in the general database (General_bak.mdb, else General.mdb) from
    ''' Datos_Agentes. It copies the table and drops id_Tipo, sexo, delegacion and representante. It
    ''' then adds titulacion and nine bit columns, AgenteLOE_1 to AgenteLOE_9, and sets AgenteLOE_9
    ''' on every row. The helper calls return no status here, and a failed UPDATE is only logged.
    ''' </summary>
    Private Function Func_2_0_40_Crear_taboa_Agentes_LOE() As Boolean
        Dim acceso_datos_de_familia As New Acceso_datos.Acceso_datos
        Dim conexion_agentes_LOE As OleDbConnection
        Dim en_norma As String

        If System.IO.File.Exists("General_bak.mdb") Then
            conexion_agentes_LOE = New OleDb.OleDbConnection( _
               "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            If System.IO.File.Exists("General.mdb") Then
                conexion_agentes_LOE = New OleDb.OleDbConnection( _
                              "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
            Else
                conexion_agentes_LOE = Nothing
            End If
        End If

        ' Order matters: the columns are removed from and added to Agentes_LOE only after the
        ' copy, and AgenteLOE_9 has to be added before the UPDATE below sets it.
        If Not conexion_agentes_LOE Is Nothing Then
            'copiar la tabla Datos_Agentes en la tabla Agentes_LOE
            FTabla_copiar_tabla("Datos_Agentes", "Agentes_LOE", conexion_agentes_LOE)
            'quitar el id tipo
            FTabla_elimina_campo_tabla("Agentes_LOE", "id_Tipo", conexion_agentes_LOE)
            'quitar campos innecesarios
            FTabla_elimina_campo_tabla("Agentes_LOE", "sexo", conexion_agentes_LOE)
            FTabla_elimina_campo_tabla("Agentes_LOE", "delegacion", conexion_agentes_LOE)
            FTabla_elimina_campo_tabla("Agentes_LOE", "representante", conexion_agentes_LOE)

            'añadir campos en la tabla
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " titulacion ", " TEXT(255) ", conexion_agentes_LOE)
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_1 ", " bit ", conexion_agentes_LOE)
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_2 ", " bit ", conexion_agentes_LOE)
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_3 ", " bit ", conexion_agentes_LOE)
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_4 ", " bit ", conexion_agentes_LOE)
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_5 ", " bit ", conexion_agentes_LOE)
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_6 ", " bit ", conexion_agentes_LOE)
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_7 ", " bit ", conexion_agentes_LOE)
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_8 ", " bit ", conexion_agentes_LOE)
            FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_9 ", " bit ", conexion_agentes_LOE)

            If Not conexion_agentes_LOE Is Nothing Then

                acceso_datos_de_familia.conexion = conexion_agentes_LOE
                Dim sql As String
                'INICIALIZAR EN EL CAMPO AgenteLOE_9 CON TODOS LOS AGENTES DE LA TABLA Agentes_LOE PORQUE SON DE MEMORIA ANTIGUa
                sql = "UPDATE Agentes_LOE SET AgenteLOE_9 = true"
                ' en_norma holds the error text returned by ejecuta_actualizacion; empty means the
                ' UPDATE succeeded.
                en_norma = acceso_datos_de_familia.ejecuta_actualizacion(sql)
                If en_norma <> "" Then
                    Me.Log.gardar_log("2.0.41 -> Non se puido modificar o campo AgenteLOE_9 na taboa Agentes_LOE na base de datos General")
                End If

                Try
                    acceso_datos_de_familia.cerrar_conexion()
                Catch ex As Exception

                End Try
            End If
        End If
        Return (True)
    End Function

    ''' <summary>
    ''' Result of Func_2_0_41_Modificar_Materiais; False stops the chain before the file clean-up.
    ''' </summary>
    Private Function actualizacion_2_0_41() As Boolean
        Dim resultado As Boolean

        resultado = Func_2_0_41_Modificar_Materiais()

        Return (resultado)
    End Function

    ''' <summary>
    ''' Función que hace actualizaciones sobre la base de datos General de xerais
    ''' </summary>
    ''' <returns>True si fue satisfactoria o False en caso contrario</returns>
    ''' <remarks>tambien llama a una función para actualizar los elementos de la tabla de materiales</remarks>
    Private Function Func_2_0_41_Modificar_Materiais() As Boolean
        ' Reshapes Materiales_nuevos in the general database (General_bak.mdb, else General.mdb),
        ' then loads the reference materials. Each modifica_campo_tabla call reports through
        ' error_consulta. The value is checked after each call, so the first failure returns False
        ' before later columns or the data load are attempted.
        Dim conexion_oledb_proyecto As OleDb.OleDbConnection
        Dim resultado As Boolean
        Dim error_consulta As String = ""

        If System.IO.File.Exists("General_bak.mdb") Then
            conexion_oledb_proyecto = New OleDb.OleDbConnection( _
                        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General_bak.mdb")
        Else
            conexion_oledb_proyecto = Nothing
            If System.IO.File.Exists("General.mdb") Then
                conexion_oledb_proyecto = New OleDb.OleDbConnection( _
                            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
            Else
                conexion_oledb_proyecto = Nothing
            End If
        End If

        If Not conexion_oledb_proyecto Is Nothing Then

            ' textura is dropped first and then given its new definition by modifica_campo_tabla,
            ' so its earlier contents are not kept. The drop itself has no error check.
            funciones.funciones.FTabla_elimina_campo_tabla("Materiales_nuevos", "textura", conexion_oledb_proyecto)

            funciones.funciones.modifica_campo_tabla("Materiales_nuevos", "textura", " text(255) NULL ", conexion_oledb_proyecto, error_consulta)

            ' error_consulta starts empty, so only an error reported by modifica_campo_tabla makes
            ' this test fail.
            If error_consulta <> "" Then
                Me.Log.gardar_log("2.0.41 -> 2.0.41 - Non se puido modificar o tipo do campo 'textura' da táboa Materiales_nuevos da base de datos Xerais")
                Return (False)
            End If

            funciones.funciones.modifica_campo_tabla("Materiales_nuevos", "subtipo_material", " text(255) NULL ", conexion_oledb_proyecto, error_consulta)

            If error_consulta <> "" Then
                Me.Log.gardar_log("2.0.41 -> 2.0.41 - Non se puido modificar o tipo do campo 'subtipo_material' da táboa Materiales_nuevos da base de datos Xerais")
                Return (False)
            End If

            ' densidad and cp become text(50) columns, matching the quoted values
            ' Func_2_0_41_Actualizar_Taboa_Materiales writes into them.
            funciones.funciones.modifica_campo_tabla("Materiales_nuevos", "densidad", " text(50) NULL ", conexion_oledb_proyecto, error_consulta)

            If error_consulta <> "" Then
                Me.Log.gardar_log("2.0.41 -> 2.0.41 - Non se puido modificar o tipo do campo 'densidad' da táboa Materiales_nuevos da base de datos Xerais")
                Return (False)
            End If

            funciones.funciones.modifica_campo_tabla("Materiales_nuevos", "cp", " text(50) NULL ", conexion_oledb_proyecto, error_consulta)

            If error_consulta <> "" Then
                Me.Log.gardar_log("2.0.41 -> 2.0.41 - Non se puido modificar o tipo do campo 'cp' da táboa Materiales_nuevos da base de datos Xerais")
                Return (False)
            End If

            ' Runs only after every column change succeeded, because the statements it builds name
            ' textura, subtipo_material, densidad and cp.
            resultado = Func_2_0_41_Actualizar_Taboa_Materiales(conexion_oledb_proyecto)
            If resultado = False Then
                Me.Log.gardar_log("2.0.41 -> 2.0.41 - Houbo un problema durante a actualización dos materiais de General")
                Return (False)
            End If

        Else
            Me.Log.gardar_log("2.0.41 -> 2.0.41 - Non se puido acceder a base de datos do proxecto")
            Return (False)
        End If

        Return (True)

    End Function

    ''' <summary>
    ''' Loads Materiales_nuevos of "General materiales.mdb" into the general database on the given
    ''' connection. For each source row it looks up the name in the target and queues either an
    ''' UPDATE of every copied column or an INSERT. It then runs all queued statements in one
    ''' ejecuta_multiples_actualizaciones call. Returns False only when that batch reports an error;
    ''' a missing source file or a failed source query returns True without changes.
    ''' </summary>
    Public Function Func_2_0_41_Actualizar_Taboa_Materiales(ByVal conexion_general As OleDb.OleDbConnection) As Boolean
        Dim acceso_datos_aux_1 As Acceso_datos.Acceso_datos
        Dim acceso_datos_aux_2 As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim conexion_oledb_proy As OleDbConnection
        Dim consultaError As String
        Dim dsElemnto As DataSet
        Dim respuMem_nueva As Boolean = True
        Dim dsFiltro As DataSet
        Dim nombre As String
        Dim vector_sql() As String
        Dim error_sql As String


        ' Without this source file, the method returns True and changes nothing.
        If System.IO.File.Exists("General materiales.mdb") Then
            conexion_oledb_proy = New OleDb.OleDbConnection( _
                                 "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General materiales.mdb")
        Else
            conexion_oledb_proy = Nothing
        End If

        acceso_datos_aux_1 = New Acceso_datos.Acceso_datos()
        acceso_datos_aux_2 = New Acceso_datos.Acceso_datos()

        consulta = ""

        ' Starts as an empty array of length 0, so the growth below can use Length as the next
        ' upper bound.
        ReDim vector_sql(-1)
        If Not conexion_oledb_proy Is Nothing Then

            ' acceso_datos_aux_1 writes through the caller's general connection, and
            ' acceso_datos_aux_2 reads the source file.
            acceso_datos_aux_1.conexion = conexion_general
            consulta = "Select * from Materiales_nuevos"

            acceso_datos_aux_2.conexion = conexion_oledb_proy

            dsElemnto = acceso_datos_aux_2.ejecuta_consulta(consulta, consultaError)
            If consultaError = "" Then
                For j As Integer = 0 To dsElemnto.Tables(0).Rows.Count - 1
                    ' Nombre is read into a String for the lookup and the WHERE clause. Every
                    ' other value is quoted through texto_sql, except en_norma.
                    nombre = dsElemnto.Tables(0).Rows(j).Item("Nombre")

                    consulta = "SELECT * FROM Materiales_nuevos WHERE nombre = '" & texto_sql(nombre) & "'"
                    dsFiltro = acceso_datos_aux_1.ejecuta_consulta(consulta, consultaError)

                    If consultaError = "" Then
                        ' Grows the array by one before each statement. With Length 2, ReDim
                        ' Preserve to upper bound 2 gives three slots, and the new statement goes
                        ' in slot 2. A row whose lookup failed adds no slot, so no empty entry
                        ' reaches the batch.
                        ReDim Preserve vector_sql(vector_sql.Length)

                        ' The choice depends only on whether the target has any row with this
                        ' name; if several do, they all receive the UPDATE.
                        If dsFiltro.Tables(0).Rows.Count > 0 Then
                            'actualizo los datos dun material que xa existe
                            vector_sql(vector_sql.Length - 1) = "UPDATE Materiales_nuevos SET Conductividad = '" & texto_sql(dsElemnto.Tables(0).Rows(j).Item("Conductividad")) & _
                                           "', en_norma = " & dsElemnto.Tables(0).Rows(j).Item("en_norma") & _
                                           ", tipo_material = '" & texto_sql(dsElemnto.Tables(0).Rows(j).Item("tipo_material")) & "'" & _
                                           ", color = '" & texto_sql(dsElemnto.Tables(0).Rows(j).Item("color")) & "'" & _
                                           ", textura = '" & texto_sql(dsElemnto.Tables(0).Rows(j).Item("textura")) & "'" & _
                                           ", resistividad = '" & texto_sql(dsElemnto.Tables(0).Rows(j).Item("resistividad")) & "'" & _
                                           ", subtipo_material = '" & texto_sql(dsElemnto.Tables(0).Rows(j).Item("subtipo_material")) & "'" & _
                                           ", densidad = '" & texto_sql(dsElemnto.Tables(0).Rows(j).Item("densidad")) & "'" & _
                                           ", cp = '" & texto_sql(dsElemnto.Tables(0).Rows(j).Item("cp")) & "'" & _
                                           " WHERE Nombre = '" & texto_sql(nombre) & "'"

                        Else

                            'engádese un material novo
                            vector_sql(vector_sql.Length - 1) = "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Conductividad, Resistividad,color,textura,subtipo_material,densidad,cp) " & _
                                    " VALUES ('" & texto_sql(dsElemnto.Tables(0).Rows(j).Item("Nombre")) & "', " & _
                                    dsElemnto.Tables(0).Rows(j).Item("en_norma") & ", '" & _
                                    texto_sql(dsElemnto.Tables(0).Rows(j).Item("tipo_material")) & "', '" & _
                                    texto_sql(dsElemnto.Tables(0).Rows(j).Item("Conductividad")) & "', '" & _
                                    texto_sql(dsElemnto.Tables(0).Rows(j).Item("Resistividad")) & "', '" & _
                                    texto_sql(dsElemnto.Tables(0).Rows(j).Item("color")) & "', '" & _
                                    texto_sql(dsElemnto.Tables(0).Rows(j).Item("textura")) & "', '" & _
                                    texto_sql(dsElemnto.Tables(0).Rows(j).Item("subtipo_material")) & "', '" & _
                                    texto_sql(dsElemnto.Tables(0).Rows(j).Item("densidad")) & "', '" & _
                                    texto_sql(dsElemnto.Tables(0).Rows(j).Item("cp")) & "')"

                        End If
                    Else
                        ' A failed lookup is logged and the material skipped; the batch still runs
                        ' for the remaining rows.
                        Me.Log.gardar_log("2.0.41 -> 2.0.41 - Non se puido facer unha consulta na táboa Materiales_nuevos na base de datos GeneralAUX.mdb")
                    End If

                Next

                ' All writes happen in this one call after every lookup, so each lookup saw the
                ' target before any of this method's changes. A name appearing twice in the
                ' source, and absent from the target, is therefore inserted twice.
                error_sql = acceso_datos_aux_1.ejecuta_multiples_actualizaciones(vector_sql)
                If error_sql <> "" Then

                    Me.Log.gardar_log("2.0.41 -> 2.0.41 - Non se puido insertar algun elemento na táboa Material da base de datos General.mdb")
                    acceso_datos_aux_1.cerrar_conexion()
                    acceso_datos_aux_2.cerrar_conexion()
                    Return (False)
                End If

            End If
            ' Each close is attempted separately, so an exception closing one does not prevent
            ' closing the other.
            Try
                acceso_datos_aux_1.cerrar_conexion()
            Catch ex As Exception

            End Try
            Try
                acceso_datos_aux_2.cerrar_conexion()
            Catch ex As Exception

            End Try

        End If
        Return (respuMem_nueva)

    End Function

    ''' <summary>
    ''' Deletes a fixed list of obsolete program files, documents and libraries, then every *.pdb
    ''' and *.flt file in the current directory. Each delete is tried only when the file exists, and
    ''' any error is ignored, so the function always returns True.
    ''' </summary>
    Private Function Actualizar_arquivos() As Boolean
        Dim i As Integer
        ' New String(35) creates 36 elements, indices 0 to 35, one for each entry below; adding a
        ' file means raising this bound as well.
        Dim str_array() As String = New String(35) {}
        Dim vector_ficherosD As String()

        str_array(0) = "general_nueva.mdb"
        str_array(1) = "General materiales.mdb"
        str_array(2) = "Memorias 1.dll"
        ' Entries with a folder part resolve against the current directory, like the plain names.
        str_array(3) = "01 Memoria\Justificativa\mDB_SU_esp.rtf"
        str_array(4) = "01 Memoria\Justificativa\mDB_SU_gal.rtf"
        str_array(5) = "01 Memoria\Justificativa\justificacion_normativa_urbanistica_esp.rtf"
        str_array(6) = "01 Memoria\Justificativa\justificacion_normativa_urbanistica_gal.rtf"
        str_array(7) = "01 Memoria\Expositiva y descriptiva\volumen_editado_esp.rtf"
        str_array(8) = "01 Memoria\Expositiva y descriptiva\volumen_editado_gal.rtf"
        str_array(9) = "WordXPDll.dll"
        str_array(10) = "WordXP.dll"
        str_array(11) = "Memorias 1.exe.lnk"
        str_array(12) = "Desinstalar Memorias.bat"
        str_array(13) = "inst.bat"
        str_array(14) = "español.resx"
        str_array(15) = "galego.resx"
        str_array(16) = "españa.jpg"
        str_array(17) = "galicia.jpg"
        str_array(18) = "peche.JPG"
        str_array(19) = "suma.jpg"
        str_array(20) = "Memorias.exe.config"
        str_array(21) = "Memorias.exe.ini"
        str_array(22) = "Office.dll"
        str_array(23) = "ExcepcionesProgramaMemorias.dll"
        str_array(24) = "Microsoft.Office.Interop.Word.dll"
        str_array(25) = "visor_imagenes.dll"
        str_array(26) = "Interop.Word.dll"
        str_array(27) = "Interop.VBIDE.dll"
        str_array(28) = "Interop.Office.dll"
        str_array(29) = "Syncfusion.Tools.dll"
        str_array(30) = "Crear_Memoria_97.dll"
        str_array(31) = "Crear_Memoria_2000.dll"
        str_array(32) = "Crear_memoria_XP.dll"
        str_array(33) = "Gui.dll"
        str_array(34) = "Gui.Forms.dll"
        str_array(35) = "espa¤ol.resx"


        'BORRAR ARQUIVOS SOBRANTES, EDITOR E LIBRERIAS
        vector_ficherosD = str_array

        If Not vector_ficherosD Is Nothing Then

            For i = 0 To vector_ficherosD.Length - 1
                If System.IO.File.Exists(vector_ficherosD(i)) Then
                    Try
                        System.IO.File.Delete(vector_ficherosD(i))
                    Catch ex As Exception
                    End Try
                End If
            Next

        End If

        ' GetFiles returns full paths of matching files directly in the current directory, not in
        ' its subfolders.
        vector_ficherosD = System.IO.Directory.GetFiles(System.Environment.CurrentDirectory, "*.pdb")

        If Not vector_ficherosD Is Nothing Then

            For i = 0 To vector_ficherosD.Length - 1
                If System.IO.File.Exists(vector_ficherosD(i)) Then
                    Try
                        System.IO.File.Delete(vector_ficherosD(i))
                    Catch ex As Exception
                    End Try
                End If
            Next

        End If

        ' *.flt files are removed the same way as the *.pdb files above.
        vector_ficherosD = System.IO.Directory.GetFiles(System.Environment.CurrentDirectory, "*.flt")

        If Not vector_ficherosD Is Nothing Then

            For i = 0 To vector_ficherosD.Length - 1
                If System.IO.File.Exists(vector_ficherosD(i)) Then
                    Try
                        System.IO.File.Delete(vector_ficherosD(i))
                    Catch ex As Exception
                    End Try
                End If
            Next

        End If

        Return (True)
    End Function

#End Region


End Class
