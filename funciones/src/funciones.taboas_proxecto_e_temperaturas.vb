' Shared helpers for a project's Jet database (.mdb): some read and write rows, some probe tables
' and columns and change their structure, some classify a database file or project folder, and the
' rest map climate zone letters to temperatures and check typed values. Nearly every database
' routine builds a new Acceso_datos object, attaches the caller's connection, runs SQL built by
' string concatenation, and decides what to do from whether the returned error text is empty. Most
' routines call cerrar_conexion before returning, but the column and table helpers that only add,
' alter, create or copy do not. reencher_lista_axentes and gardar_lista_axentes are meant to be
' used as a pair on the same checklist.
Imports System.IO
Imports System.Drawing.Printing
Imports Tipos_de_datos.Tipos
Imports Tipos_de_datos.Enumerados
Imports Acceso_datos
Imports OleDb


Partial Public Class funciones

    ''' <summary>
    ''' Maps 1 to 5 onto Roman numerals by string comparison; any other value, including 0, 6 or a
    ''' negative such as "-1", gives an empty string.
    ''' </summary>
    Public Shared Function IntToRoman(ByVal numero As Integer) As String
        Dim devolver As String = ""
        Dim txtIn As String = Trim(numero.ToString)
        If txtIn <> "" Then
            Select Case txtIn
                Case "1"
                    devolver = "I"
                Case "2"
                    devolver = "II"
                Case "3"
                    devolver = "III"
                Case "4"
                    devolver = "IV"
                Case "5"
                    devolver = "V"
                Case Else
                    devolver = ""
            End Select
        End If
        Return devolver
    End Function

    ''' <summary>
    ''' Stores one state value per form and language pair: it updates the row if one exists, and
    ''' otherwise inserts it.
    ''' </summary>
    Public Shared Sub grabar_estado(ByVal id_form As Integer, ByVal id_idioma As Integer, ByVal tipo_estado As Integer, ByVal oConP As OleDbConnection)
        Dim oAD As New Acceso_datos.Acceso_datos
        oAD.conexion = oConP
        Dim txt_error As String
        Dim ds_comp As DataSet
        ' An error here is taken to mean the estados table is missing, and that leads to the
        ' create-then-insert branch below.
        ds_comp = oAD.ejecuta_consulta("select * from estados where id_form = " & id_form & " and id_idioma = " & id_idioma, txt_error)
        If txt_error = "" Then
            If ds_comp.Tables(0).Rows.Count > 0 Then
                txt_error = oAD.ejecuta_actualizacion("update estados set estado = " & tipo_estado & " where ID_FORM = " & id_form & " and ID_IDIOMA = " & id_idioma)
            Else
                txt_error = oAD.ejecuta_actualizacion("insert into estados (ID_FORM, ID_IDIOMA, ESTADO) values (" & id_form & ", " & id_idioma & ", " & tipo_estado & ")")
            End If
        Else
            ' The error from CREATE TABLE is ignored, so if the table existed and the query failed
            ' for another reason, the insert is still attempted.
            oAD.ejecuta_actualizacion("CREATE TABLE estados (ID_FORM integer, ID_IDIOMA integer, ESTADO integer)")
            txt_error = oAD.ejecuta_actualizacion("INSERT INTO estados (ID_FORM, ID_IDIOMA, ESTADO) VALUES (" & id_form & ", " & id_idioma & ", " & tipo_estado & ")")
        End If
        ' The connection passed in is handed to cerrar_conexion here, so callers should not expect
        ' it to stay in the same state afterwards.
        oAD.cerrar_conexion()
    End Sub


    ''' <summary>
    ''' Returns nom_archivo from the first row that matches the form and language, or Nothing when
    ''' no row matches or the query fails.
    ''' </summary>
    Public Shared Function get_fichero_rtf(ByVal id_form As Integer, ByVal id_idioma As Integer, ByVal oConexion As OleDbConnection, Optional ByVal nom_tabla As String = "documentos") As String
        Dim oAD As New Acceso_datos.Acceso_datos
        oAD.conexion = oConexion
        Dim txt_error As String
        Dim ds_comp As DataSet
        ' nom_tabla is placed into the SQL unquoted, so it must be a plain table name; the default
        ' matches the value returned by Get_Cte_PermisoDirectorioDocumentos.
        ds_comp = oAD.ejecuta_consulta("select * from " & nom_tabla & " where id_form = " & id_form & " and id_idioma = " & id_idioma, txt_error)
        Dim resultado As String
        If txt_error = "" Then
            If ds_comp.Tables(0).Rows.Count > 0 Then
                resultado = ds_comp.Tables(0).Rows(0).Item("nom_archivo")
            End If
        End If
        oAD.cerrar_conexion()
        Return resultado
    End Function

    ''' <summary>
    ''' Same lookup as get_fichero_rtf, but returns the dir_archivo column of the first matching
    ''' row, or Nothing when no row is found or the query fails.
    ''' </summary>
    Public Shared Function get_directorio_rtf(ByVal id_form As Integer, ByVal id_idioma As Integer, ByVal oConexion As OleDbConnection, Optional ByVal nom_tabla As String = "documentos") As String
        Dim oAD As New Acceso_datos.Acceso_datos
        oAD.conexion = oConexion
        Dim txt_error As String
        Dim ds_comp As DataSet
        ds_comp = oAD.ejecuta_consulta("select * from " & nom_tabla & " where id_form = " & id_form & " and id_idioma = " & id_idioma, txt_error)
        Dim resultado As String
        If txt_error = "" Then
            If ds_comp.Tables(0).Rows.Count > 0 Then
                resultado = ds_comp.Tables(0).Rows(0).Item("dir_archivo")
            End If
        End If
        oAD.cerrar_conexion()
        Return resultado
    End Function

    ''' <summary>
    ''' The catalogue table of document templates that get_fichero_rtf and get_directorio_rtf read
    ''' for a project's CTE documents: documentos, which every college's projects share.
    ''' </summary>
    Public Shared Function Get_Cte_PermisoDirectorioDocumentos(ByVal id_idioma As Integer, ByVal conexionP As OleDbConnection) As String
        ' The same table name is returned for every language and connection passed in.
        Return "documentos"
    End Function

    ''' <summary>
    ''' Fills ck_list with one entry per agent of the given type, in query order, and ticks an entry
    ''' when its agent is linked to nom_documento. The agent rows are also returned through ds.
    ''' Returns False when the query throws or finds no agents.
    ''' </summary>
    Public Shared Function reencher_lista_axentes(ByVal conexion As OleDb.OleDbConnection, ByVal nom_documento As String, ByVal id_tipo_axente As Integer, ByRef ck_list As System.Windows.Forms.CheckedListBox, ByRef ds As System.Data.DataSet) As Boolean

        Dim txt_error As String
        Dim oAD As New Acceso_datos.Acceso_datos
        ck_list.Items.Clear()
        'Carga os agentes deste tipo
        Dim ds_comp As System.Data.DataSet
        Dim consulta As String
        Try
            oAD.conexion = conexion
            ' An exception from the query returns False before any items are added, and the list
            ' has already been cleared.
            ds = oAD.ejecuta_consulta("SELECT * FROM Datos_Agentes where id_tipo = " & id_tipo_axente, txt_error)
        Catch e As Exception
            txt_error = e.Message
            oAD.cerrar_conexion()
            Return False
        End Try
        ' An empty result closes the connection and returns False with the list left empty.
        If ds.Tables(0).Rows.Count > 0 Then
            Dim cont_insp_i As Integer
            For cont_insp_i = 0 To ds.Tables(0).Rows.Count - 1
                ' Text values are wrapped in double quotes, and embedded quotes are doubled: Acta
                ' "final" becomes "Acta ""final""" in the SQL.
                consulta = "SELECT * FROM Agentes_Documentos WHERE id_agente = " & ds.Tables(0).Rows(cont_insp_i).Item("id") & " AND nom_documento = " & Chr(34) & Replace(nom_documento, Chr(34), Chr(34) & Chr(34)) & Chr(34)
                ds_comp = oAD.ejecuta_consulta(consulta, txt_error)
                If txt_error = "" Then
                    ' An entry is ticked only when exactly one link row exists; zero rows, several
                    ' rows, or a failed lookup all leave it unticked.
                    If ds_comp.Tables(0).Rows.Count = 1 Then
                        ck_list.Items.Add(ds.Tables(0).Rows(cont_insp_i).Item("Nombre") & "  " & ds.Tables(0).Rows(cont_insp_i).Item("Apellido"), True)
                    Else
                        ck_list.Items.Add(ds.Tables(0).Rows(cont_insp_i).Item("Nombre") & "  " & ds.Tables(0).Rows(cont_insp_i).Item("Apellido"), False)
                    End If
                Else
                    ck_list.Items.Add(ds.Tables(0).Rows(cont_insp_i).Item("Nombre") & "  " & ds.Tables(0).Rows(cont_insp_i).Item("Apellido"), False)
                End If
            Next cont_insp_i
            oAD.cerrar_conexion()
            Return True
        Else
            oAD.cerrar_conexion()
            Return False
        End If
    End Function
    ''' <summary>
    ''' Writes the ticks in ck_list back to Agentes_Documentos for nom_documento. Returns True if
    ''' any insert or delete was issued, whether or not it succeeded.
    ''' </summary>
    Public Shared Function gardar_lista_axentes(ByVal conexion As OleDb.OleDbConnection, ByVal nom_documento As String, ByVal id_tipo_axente As Integer, ByVal ck_list As System.Windows.Forms.CheckedListBox) As Boolean
        Dim txt_error As String
        Dim ds_comp As System.Data.DataSet
        Dim oAD As New Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim sn_modificado As Boolean = False
        oAD.conexion = conexion
        Dim ds As System.Data.DataSet
        ' Agents are queried again with the same filter as reencher_lista_axentes. Item i of the
        ' checklist is matched to row i here, so the list must still hold the same agents in the
        ' same order.
        ds = oAD.ejecuta_consulta("SELECT * FROM Datos_Agentes WHERE id_tipo = " & id_tipo_axente, txt_error)
        Dim cont_insp_i As Integer
        For cont_insp_i = 0 To ck_list.Items.Count - 1
            ds_comp = oAD.ejecuta_consulta("SELECT * FROM Agentes_Documentos WHERE id_agente = " & ds.Tables(0).Rows(cont_insp_i).Item("id") & " AND nom_documento = " & Chr(34) & Replace(nom_documento, Chr(34), Chr(34) & Chr(34)) & Chr(34), txt_error)
            If txt_error = "" Then
                ' A ticked item gets a link inserted only if none exists. An unticked item has its
                ' link deleted only when exactly one exists, so items that are already in the
                ' right state are left alone.
                If ck_list.GetItemChecked(cont_insp_i) Then
                    If ds_comp.Tables(0).Rows.Count = 0 Then
                        consulta = "INSERT INTO Agentes_Documentos  (id_agente , nom_documento) VALUES (" & ds.Tables(0).Rows(cont_insp_i).Item("id") & ", " & Chr(34) & Replace(nom_documento, Chr(34), Chr(34) & Chr(34)) & Chr(34) & " )"
                        txt_error = oAD.ejecuta_actualizacion(consulta)
                        sn_modificado = True
                    End If
                Else
                    If ds_comp.Tables(0).Rows.Count = 1 Then
                        consulta = "DELETE FROM Agentes_Documentos WHERE id_agente = " & ds.Tables(0).Rows(cont_insp_i).Item("id") & " AND nom_documento = " & Chr(34) & Replace(nom_documento, Chr(34), Chr(34) & Chr(34)) & Chr(34)
                        txt_error = oAD.ejecuta_actualizacion(consulta)
                        sn_modificado = True
                    End If
                End If
            Else
                ' When the link lookup fails, a delete is issued regardless of the tick, and the
                ' entry counts as a change.
                consulta = "DELETE FROM Agentes_Documentos WHERE id_agente = " & ds.Tables(0).Rows(cont_insp_i).Item("id") & " AND nom_documento = " & Chr(34) & Replace(nom_documento, Chr(34), Chr(34) & Chr(34)) & Chr(34)
                txt_error = oAD.ejecuta_actualizacion(consulta)
                sn_modificado = True
            End If
        Next cont_insp_i
        oAD.cerrar_conexion()
        Return sn_modificado
    End Function

    ''' <summary>
    ''' Opens P_000001.mdb inside the given folder and records that folder in Datos_Proyecto.
    ''' Returns True only when the update reports no error.
    ''' </summary>
    Public Shared Function actualizar_ruta_proxecto(ByVal ruta_proxecto As String) As Boolean

        Dim txt_error As String
        Dim conexionP As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")
        Dim oAD As New Acceso_datos.Acceso_datos

        ' The UPDATE has no WHERE clause, so every row of Datos_Proyecto receives the folder path.
        Dim consulta As String = "UPDATE Datos_Proyecto SET ruta_proyecto = " & Chr(34) & Replace(ruta_proxecto, Chr(34), Chr(34) & Chr(34)) & Chr(34)
        oAD.conexion = conexionP
        txt_error = oAD.ejecuta_actualizacion(consulta)
        oAD.cerrar_conexion()
        If txt_error = "" Then
            Return True
        Else
            Return False
        End If
    End Function
    'Función para añadir un campo a unha tabla, sempre que non exista xa
    Public Shared Sub FTabla_inserta_campo_tabla(ByVal tabla As String, ByVal campo As String, ByVal formato As String, ByVal oConn As OleDbConnection)
        ' Adds a column only when a probe query cannot select it. The result of the ALTER is not
        ' reported to the caller, and the connection is not closed.
        Dim oAD As Acceso_datos.Acceso_datos
        Dim ds_comp As System.Data.DataSet
        Dim txt_error As String
        Dim consulta As String = ""
        oAD = New Acceso_datos.Acceso_datos
        oAD.conexion = oConn
        consulta = "SELECT " & campo & " FROM " & tabla
        'verificamos que o campo non existe
        ds_comp = oAD.ejecuta_consulta(consulta, txt_error)
        ' Any probe failure counts as a missing column. If the table itself is absent, ALTER is
        ' still attempted and its error is discarded.
        If txt_error <> "" Then
            consulta = "ALTER TABLE " & tabla & " ADD COLUMN " & campo & " " & formato
            txt_error = oAD.ejecuta_actualizacion(consulta)
        End If
    End Sub

    'Función para eliminar un campo dunha Táboa, sempre que exista
    Public Shared Function FTabla_elimina_campo_tabla(ByVal tabla As String, ByVal campo As String, ByVal oConn As OleDbConnection) As String
        ' Drops a column only when a probe query can select it. Returns empty text on success, the
        ' probe error when the column or table is absent, or the DROP error.
        Dim oAD As Acceso_datos.Acceso_datos
        Dim ds_comp As System.Data.DataSet
        Dim txt_error As String
        Dim consulta As String = ""
        oAD = New Acceso_datos.Acceso_datos
        oAD.conexion = oConn
        consulta = "SELECT " & campo & " FROM " & tabla
        'verificamos que o campo existe
        ds_comp = oAD.ejecuta_consulta(consulta, txt_error)
        If txt_error = "" Then
            consulta = "ALTER TABLE " & tabla & " DROP COLUMN " & campo
            txt_error = oAD.ejecuta_actualizacion(consulta)
        End If
        ' Exceptions raised while closing are swallowed so that the error text can still be
        ' returned.
        Try
            oAD.cerrar_conexion()
        Catch e As Exception
        End Try
        Return txt_error
    End Function
    'Función para modificar un campo dunha Táboa, ou engadilo se non existe
    Public Shared Sub modifica_campo_tabla(ByVal tabla As String, ByVal campo As String, ByVal formato As String, ByVal oConn As OleDbConnection, Optional ByRef txt_error As String = "")
        ' Adds the column if the probe fails, otherwise changes its type with ALTER COLUMN.
        ' txt_error receives only the result of that DDL, never the probe error.
        Dim oAD As Acceso_datos.Acceso_datos
        Dim ds_comp As System.Data.DataSet
        Dim txt_error_consulta As String
        Dim consulta As String = ""
        oAD = New Acceso_datos.Acceso_datos
        oAD.conexion = oConn
        consulta = "select " & campo & " from " & tabla
        'verificamos que o campo existe
        ds_comp = oAD.ejecuta_consulta(consulta, txt_error_consulta)
        Dim modificacion As String
        If txt_error_consulta <> "" Then
            modificacion = "ALTER TABLE " & tabla & " ADD COLUMN " & campo & " " & formato

            txt_error_consulta = oAD.ejecuta_actualizacion(modificacion)
            txt_error = txt_error_consulta
        Else
            modificacion = "ALTER TABLE " & tabla & " ALTER COLUMN " & campo & " " & formato
            txt_error_consulta = oAD.ejecuta_actualizacion(modificacion)
            txt_error = txt_error_consulta
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when the table was missing and CREATE TABLE then succeeded. If the table
    ''' already exists, the result is False and nothing is changed.
    ''' </summary>
    Public Shared Function compruebaExisteTabla(ByVal tabla As String, ByVal oConn As OleDbConnection, Optional ByVal formato As String = "") As Boolean
        Dim oAD As Acceso_datos.Acceso_datos
        Dim ds_comp As System.Data.DataSet
        Dim txt_error As String
        Dim existe As Boolean = False
        Dim consulta As String = ""
        oAD = New Acceso_datos.Acceso_datos
        oAD.conexion = oConn
        consulta = "select * from " & tabla
        ' verificamos que existe la tabla
        ds_comp = oAD.ejecuta_consulta(consulta, txt_error)
        If txt_error <> "" Then
            txt_error = ""
            ' formato is appended directly after the name, so it must supply its own column list
            ' and spacing: tabla "t" with formato " (ID integer)" gives "CREATE TABLE t (ID
            ' integer)".
            consulta = "CREATE TABLE " & tabla & formato
            txt_error = oAD.ejecuta_actualizacion(consulta)
            If txt_error = "" Then
                existe = True
            End If
        End If
        Return existe
    End Function
    'Función para copiar a estructura dunha tabla a outra
    Public Shared Function copiarEstructuraTabla(ByVal tabla As String, ByVal tabla_nueva As String, ByVal oConn As OleDbConnection) As Boolean
        ' Creates tabla_nueva as a make-table copy of tabla, then deletes all its rows, leaving an
        ' empty table with the same columns.
        Dim oAD As Acceso_datos.Acceso_datos
        Dim ds_comp As System.Data.DataSet
        Dim txt_error As String
        Dim despuesBorrado As Boolean = False
        Dim consulta As String = ""
        oAD = New Acceso_datos.Acceso_datos
        oAD.conexion = oConn
        ' The SELECT ... INTO statement goes through ejecuta_consulta even though it writes a new
        ' table; only the error text is checked.
        consulta = "SELECT * INTO " & tabla_nueva & " FROM " & tabla
        'hacemos la consulta
        ds_comp = oAD.ejecuta_consulta(consulta, txt_error)
        If txt_error = "" Then
            consulta = "delete * from " & tabla_nueva
            txt_error = oAD.ejecuta_actualizacion(consulta)
            If txt_error = "" Then
                despuesBorrado = True
            End If
        End If
        ' Returns True only when both the copy and the delete succeeded.
        Return despuesBorrado
    End Function
    'Función para copiar una tabla a otra
    Public Shared Function FTabla_copiar_tabla(ByVal tabla As String, ByVal tabla_nueva As String, ByVal oConn As OleDbConnection) As Boolean
        ' Same make-table copy as copiarEstructuraTabla, but the copied rows are kept. Returns
        ' True when the copy reports no error.
        Dim oAD As Acceso_datos.Acceso_datos
        Dim ds_comp As System.Data.DataSet
        Dim txt_error As String
        Dim sn_copiado As Boolean = False
        Dim consulta As String = ""
        oAD = New Acceso_datos.Acceso_datos
        oAD.conexion = oConn
        consulta = "SELECT * INTO " & tabla_nueva & " FROM " & tabla
        'hacemos a consulta
        ds_comp = oAD.ejecuta_consulta(consulta, txt_error)
        If txt_error = "" Then
            sn_copiado = True
        End If
        Try
            oAD.cerrar_conexion()
        Catch e As Exception
        End Try

        Return sn_copiado
    End Function
    ''' <summary>
    ''' An instance method, unlike its neighbours. It counts rows by loading the whole table, and
    ''' returns 0 on a failed query or a missing connection.
    ''' </summary>
    Public Function Numero_Elementos_En_La_Tabla(ByVal tabla As String, ByVal oConn As OleDbConnection) As Integer
        Dim oAD As Acceso_datos.Acceso_datos
        Dim ds_comp As System.Data.DataSet
        Dim txt_error As String
        Dim elementos As Integer = 0
        Dim consulta As String = ""
        oAD = New Acceso_datos.Acceso_datos
        ' With no connection, no query is run, but cerrar_conexion is still called below on an
        ' Acceso_datos that has no connection assigned.
        If oConn Is Nothing Then

        Else
            oAD.conexion = oConn
            consulta = "select * from " & tabla
            ds_comp = oAD.ejecuta_consulta(consulta, txt_error)
            If txt_error = "" Then
                elementos = ds_comp.Tables(0).Rows.Count
            End If
        End If
        oAD.cerrar_conexion()

        Return elementos
    End Function
    ''' <summary>
    ''' Classifies a Jet database path: the file is missing; the connection object cannot be built;
    ''' a lock file sits next to it, so it is open; or it is closed.
    ''' </summary>
    Public Shared Function EstadoBD(ByVal ruta_bd As String) As Tipos_de_datos.Enumerados.tipo_estado_bd
        'Con esta función verificamos el estado de la base de datos
        If System.IO.File.Exists(ruta_bd) Then
            Dim oCon As OleDb.OleDbConnection
            Try
                oCon = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & ruta_bd)
            Catch ex As Exception
                Return Tipos_de_datos.Enumerados.tipo_estado_bd.C_bd_con_problemas
            End Try
            ' The lock file name replaces everything after the last dot: C:\p\P_000001.mdb is
            ' checked as C:\p\P_000001.ldb. Jet keeps such a file while the database is in use.
            Dim ruta_ldb As String = ruta_bd.Substring(0, ruta_bd.LastIndexOf(".")) & ".ldb"
            If System.IO.File.Exists(ruta_ldb) Then
                Return Tipos_de_datos.Enumerados.tipo_estado_bd.A_bd_aberta
            Else
                Return Tipos_de_datos.Enumerados.tipo_estado_bd.B_bd_pechada
            End If
        Else
            Return Tipos_de_datos.Enumerados.tipo_estado_bd.D_bd_non_existe
        End If


    End Function
    ''' <summary>
    ''' Returns the named column from the first row of Datos_Proyecto, passed through FixNull.
    ''' Returns Nothing when the table is empty or the query fails.
    ''' </summary>
    Public Shared Function dato_campo_proyecto(ByVal conexion As OleDb.OleDbConnection, ByVal campo As String) As String

        Dim oAD As New Acceso_datos.Acceso_datos
        oAD.conexion = conexion
        Dim txt_error As String
        Dim ds_comp As DataSet
        ds_comp = oAD.ejecuta_consulta("SELECT * FROM Datos_Proyecto", txt_error)
        Dim consulta As String

        Dim err_camp As System.Data.DataColumn
        Dim dato As String
        If txt_error = "" Then
            If ds_comp.Tables(0).Rows.Count > 0 Then
                dato = FixNull(ds_comp.Tables(0).Rows(0).Item(campo))
            End If
        End If
        oAD.cerrar_conexion()
        Return dato
    End Function
    ''' <summary>
    ''' Writes valor to column campo in every Datos_Proyecto row of the project database, then
    ''' copies it to the Proyectos row in conexionG whose ruta_proyecto matches. Returns valor once
    ''' that second update has been issued, and Nothing otherwise.
    ''' </summary>
    Public Shared Function actualiza_campo_proyecto(ByVal conexionP As OleDb.OleDbConnection, ByVal conexionG As OleDb.OleDbConnection, ByVal campo As String, ByVal valor As String) As String

        Dim oAD As New Acceso_datos.Acceso_datos
        oAD.conexion = conexionP
        Dim txt_error As String
        Dim ds_comp As DataSet
        ' Both databases must have a column with the same name campo, because the same name is
        ' used in both UPDATE statements.
        Dim consulta As String = "UPDATE Datos_Proyecto SET " & campo & " = " & Chr(34) & Replace(valor, Chr(34), Chr(34) & Chr(34)) & Chr(34)
        txt_error = oAD.ejecuta_actualizacion(consulta)
        ' The re-read runs only when the update succeeded. The Proyectos row is then updated
        ' whenever the re-read succeeds and returns a row.
        If txt_error = "" Then
            ds_comp = oAD.ejecuta_consulta("SELECT * FROM Datos_Proyecto", txt_error)
        End If
        Dim err_camp As System.Data.DataColumn
        Dim resultado As String
        If txt_error = "" AndAlso ds_comp.Tables(0).Rows.Count > 0 Then

            ' The Acceso_datos object is pointed at the general database from here on, so the
            ' final cerrar_conexion acts on conexionG.
            oAD.conexion = conexionG
            consulta = "UPDATE Proyectos SET " & campo & " = " & Chr(34) & Replace(valor, Chr(34), Chr(34) & Chr(34)) & Chr(34) & " WHERE ruta_proyecto = " & Chr(34) & ds_comp.Tables(0).Rows(0).Item("ruta_proyecto") & Chr(34)
            txt_error = oAD.ejecuta_actualizacion(consulta)
            ' valor is returned even if the Proyectos update reported an error, because txt_error
            ' is not checked after it.
            resultado = valor
        End If
        oAD.cerrar_conexion()
        Return resultado
    End Function
    ''' <summary>
    ''' Checks a project folder step by step and returns at the first failure: the folder does not
    ''' exist, it is a network path, it has doubled separators, or it fails the database checks.
    ''' </summary>
    Public Shared Function Verificar_ruta_Proxecto(ByVal ruta_proyecto As String) As Estado_ruta_proxecto

        If Not Directory.Exists(ruta_proyecto) Then
            Return Estado_ruta_proxecto.AB_NON_EXISTE_A_RUTA
        Else
            ' VB strings have no escapes, so "\\" here means two literal backslashes: a UNC path
            ' such as \\server\share is reported as a network path before the doubled-separator
            ' test runs.
            If ruta_proyecto.StartsWith("\\") Then
                Return Estado_ruta_proxecto.AC_RUTA_DE_REDE
            Else
                ' Past the network test, any doubled backslash or doubled forward slash anywhere
                ' in the path marks it as not valid.
                If ruta_proyecto.IndexOf("\\") > -1 Then 'Tiene doble secuencia de separadores
                    Return Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
                Else
                    If ruta_proyecto.IndexOf("//") > -1 Then 'Tiene doble secuencia de separadores
                        Return Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
                    Else
                        Dim ruta As String = ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb"
                        If File.Exists(ruta) Then
                            Dim cadena_conection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & ruta
                            Dim conexion As New OleDb.OleDbConnection(cadena_conection)
                            Dim oAD As New Acceso_datos.Acceso_datos
                            oAD.conexion = conexion
                            Dim ds_comp As DataSet
                            Dim txt_error As String
                            ' The folder counts as correct only when P_000001.mdb exists and
                            ' Datos_Proyecto, Datos_Agentes and a version column in Datos_Proyecto
                            ' can all be queried.
                            ds_comp = oAD.ejecuta_consulta("SELECT * FROM Datos_Proyecto", txt_error)
                            If txt_error = "" Then
                                ds_comp = oAD.ejecuta_consulta("SELECT * FROM Datos_Agentes", txt_error)
                                If txt_error = "" Then
                                    ds_comp = oAD.ejecuta_consulta("SELECT version FROM Datos_Proyecto", txt_error)
                                    If txt_error = "" Then
                                        oAD.cerrar_conexion()
                                        Return Estado_ruta_proxecto.AA_CORRECTO
                                    End If
                                End If
                            End If
                            oAD.cerrar_conexion()
                            If txt_error <> "" Then
                                Return Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
                            End If
                        Else

                            Return Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
                        End If
                    End If

                    Return Estado_ruta_proxecto.AA_CORRECTO

                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Returns the integer assigned to climate zone letter X, Y, Z, W or V, in any case: "x"
    ''' becomes "X" and gives 3. letra must not be Nothing, because ToUpper would throw.
    ''' </summary>
    Public Shared Function calcular_temperatura_minima_media(ByVal letra As String) As Integer

        letra = letra.ToUpper()

        Select Case letra

            Case "X"
                Return 3
            Case "Y"
                Return 0
            Case "Z"
                Return -2
            Case "W"
                Return 5
            Case "V"
                Return 10
            ' An unknown letter gives 0, the same value as Y, so callers cannot tell the two apart
            ' from the result.
            Case Else
                Return 0

        End Select
    End Function

    ''' <summary>
    ''' Same letter lookup as calcular_temperatura_minima_media, with a different table: "v" gives
    ''' 12, and an unknown letter gives 0.
    ''' </summary>
    Public Shared Function calcular_temperatura_terreo(ByVal letra As String) As Integer

        letra = letra.ToUpper()

        Select Case letra

            Case "X"
                Return 7
            Case "Y"
                Return 6
            Case "Z"
                Return 5
            Case "W"
                Return 8
            Case "V"
                Return 12
            Case Else
                Return 0

        End Select
    End Function

    ''' <summary>
    ''' Accepts whole numbers from -10 to 30 inclusive. "12.5" or "abc" fail to parse and give
    ''' False; "30" gives True and "31" gives False.
    ''' </summary>
    Public Shared Function validar_temperatura(ByVal temp As String) As Boolean

        Dim n As Integer

        Try
            ' Integer.Parse with default settings allows leading and trailing spaces and a sign,
            ' so " -5 " is accepted.
            n = Integer.Parse(temp)
        Catch ex As Exception
            Return False
        End Try

        If n < -10 Or n > 30 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Checks a whole number against the band for zone letter A to E, in any case. The bands are
    ''' contiguous: A up to 400, B 401–800, C 801–1300, D 1301–1800, E 1801–20000.
    ''' </summary>
    Public Shared Function validar_temperatura_grados_dia(ByVal temp As String, ByVal zona As String) As Boolean

        Dim limite_inf As Integer
        Dim limite_sup As Integer
        Dim temp_int As Integer

        Try
            temp_int = Integer.Parse(temp)
        Catch ex As Exception
            Return False
        End Try

        ' Buscar threshhold
        zona = zona.ToUpper()

        ' Example: zone "c" with "900" falls in 801–1300 and gives True; zone "B" with "801" is
        ' above 800 and gives False. zona must not be Nothing.
        Select Case zona

            Case "A"
                limite_sup = 400
                limite_inf = -1000

            Case "B"
                limite_sup = 800
                limite_inf = 401

            Case "C"
                limite_sup = 1300
                limite_inf = 801

            Case "D"
                limite_sup = 1800
                limite_inf = 1301

            Case "E"
                limite_sup = 20000
                limite_inf = 1801

            ' An unknown zone gets the band -1 to 0, so only "-1" and "0" pass.
            Case Else
                limite_sup = 0
                limite_inf = -1

        End Select


        ' Both limits are inclusive; And is evaluated in full here, which has no side effects with
        ' plain integers.
        If temp_int >= limite_inf And temp_int <= limite_sup Then
            Return True
        Else
            Return False
        End If


    End Function
End Class
