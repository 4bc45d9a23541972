' Maps one row of an `Agentes_LOE`-style table onto the `Agente` record and writes it back through
' `Acceso_datos` with SQL text built by concatenation. A record is created by one of three
' constructors or filled from a `DataSet` row by `cargar_dataset`, then `gardar_en_bd` inserts,
' updates or deletes it, and `actualizar_en_bd` rewrites its text fields over another record's id.
' Lookups match a record either by NIF alone (`existe_en`) or by every text field plus `fecha`
' (`obter_Axente_da_BD`, `insertar_Axente_de_G_a_P`). Each database method reports success as an
' empty string or a `True` flag rather than by throwing.
Imports funciones.funciones

Public Class Agente
    ''' <summary>
    ''' Key used by every UPDATE and DELETE WHERE clause. The parameterless constructor sets it to
    ''' -1, while the long constructor defaults it to 0, so the two give different "unsaved"
    ''' markers.
    ''' </summary>
    Public id As Integer
    Public dni_nif As String
    Public nombre As String
    Public apellidos As String
    Public direccion As String
    Public cp As String
    Public provincia As String
    Public municipio As String
    Public observaciones As String
    Public ccc As String
    Public colegio As String
    Public cod_colegiado As String
    Public tlf As String
    Public fax As String
    Public movil As String
    Public otros_tlfs As String
    Public correo_e As String
    Public titulacion As String
    ''' <summary>
    ''' Stored as a `DateTime` but written to and compared in SQL through `ToString`, so its text
    ''' form depends on the current culture.
    ''' </summary>
    Public fecha As DateTime

    ''' <summary>
    ''' Nine independent flags read and written as columns `AgenteLOE_1`…`AgenteLOE_9`.
    ''' `actualizar_en_bd` and the lookup queries leave them out.
    ''' </summary>
    Public AgenteLOE_1 As Boolean
    Public AgenteLOE_2 As Boolean
    Public AgenteLOE_3 As Boolean
    Public AgenteLOE_4 As Boolean
    Public AgenteLOE_5 As Boolean
    Public AgenteLOE_6 As Boolean
    Public AgenteLOE_7 As Boolean
    Public AgenteLOE_8 As Boolean
    Public AgenteLOE_9 As Boolean


    ''' <summary>
    ''' Selects the statement `gardar_en_bd` builds. A value outside these three builds nothing and
    ''' returns the preset connection-error text.
    ''' </summary>
    Public Enum tipo_sentencia_sql
        Insert
        Delete
        Update
    End Enum

    ''' <summary>
    ''' Gives every text field an empty string rather than `Nothing`, so the SQL builders and escape
    ''' helpers always receive a string, and stamps `fecha` with the creation time.
    ''' </summary>
    Sub New()
        id = -1
        dni_nif = ""
        nombre = ""
        apellidos = ""
        direccion = ""
        cp = ""
        provincia = ""
        municipio = ""
        observaciones = ""
        ccc = ""
        colegio = ""
        cod_colegiado = ""
        tlf = ""
        fax = ""
        movil = ""
        otros_tlfs = ""
        correo_e = ""
        titulacion = ""
        fecha = Date.Now

        AgenteLOE_1 = False
        AgenteLOE_2 = False
        AgenteLOE_3 = False
        AgenteLOE_4 = False
        AgenteLOE_5 = False
        AgenteLOE_6 = False
        AgenteLOE_7 = False
        AgenteLOE_8 = False
        AgenteLOE_9 = False

    End Sub


    ''' <summary>
    ''' Only NIF, name and surnames are required. `fecha` arrives as text so callers can pass a
    ''' stored value, and an empty or unparsable one falls back to the current time.
    ''' </summary>
    Sub New(ByVal dni_nif As String, ByVal nombre As String, ByVal apellidos As String, Optional ByVal id As Integer = 0, Optional ByVal direccion As String = "", Optional ByVal cp As String = "", Optional ByVal provincia As String = "", Optional ByVal municipio As String = "", Optional ByVal observaciones As String = "", Optional ByVal ccc As String = "", Optional ByVal colegio As String = "", Optional ByVal cod_colegiado As String = "", Optional ByVal tlf As String = "", Optional ByVal fax As String = "", Optional ByVal movil As String = "", Optional ByVal otros_tlfs As String = "", Optional ByVal correo_e As String = "", Optional ByVal titulacion As String = "", Optional ByVal fecha As String = "", Optional ByVal loe_1 As Boolean = False, Optional ByVal loe_2 As Boolean = False, Optional ByVal loe_3 As Boolean = False, Optional ByVal loe_4 As Boolean = False, Optional ByVal loe_5 As Boolean = False, Optional ByVal loe_6 As Boolean = False, Optional ByVal loe_7 As Boolean = False, Optional ByVal loe_8 As Boolean = False, Optional ByVal loe_9 As Boolean = False)


        Me.id = id
        Me.dni_nif = dni_nif
        Me.nombre = nombre
        Me.apellidos = apellidos
        Me.direccion = direccion
        Me.cp = cp
        Me.provincia = provincia
        Me.municipio = municipio
        Me.observaciones = observaciones
        Me.ccc = ccc
        Me.colegio = colegio
        Me.cod_colegiado = cod_colegiado
        Me.tlf = tlf
        Me.fax = fax
        Me.movil = movil
        Me.otros_tlfs = otros_tlfs
        Me.correo_e = correo_e
        Me.titulacion = titulacion
        AgenteLOE_1 = loe_1
        AgenteLOE_2 = loe_2
        AgenteLOE_3 = loe_3
        AgenteLOE_4 = loe_4
        AgenteLOE_5 = loe_5
        AgenteLOE_6 = loe_6
        AgenteLOE_7 = loe_7
        AgenteLOE_8 = loe_8
        AgenteLOE_9 = loe_9

        ' `Date.Parse` uses the current culture. For example, "31/12/2020" parses under a
        ' day-first culture but throws under a month-first one, and either failure silently yields
        ' `Date.Now` instead of an error.
        If fecha = "" Then
            Me.fecha = Date.Now
        Else
            Try
                Me.fecha = Date.Parse(fecha)
            Catch ex As Exception
                Me.fecha = Date.Now
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Copies every field, including `id`, flags and `fecha`, from `agnt`. Strings are immutable,
    ''' so later edits to either object do not affect the other.
    ''' </summary>
    Sub New(ByVal agnt As Agente)

        id = agnt.id
        dni_nif = agnt.dni_nif
        nombre = agnt.nombre
        apellidos = agnt.apellidos
        direccion = agnt.direccion
        cp = agnt.cp
        provincia = agnt.provincia
        municipio = agnt.municipio
        observaciones = agnt.observaciones
        ccc = agnt.ccc
        colegio = agnt.colegio
        cod_colegiado = agnt.cod_colegiado
        tlf = agnt.tlf
        fax = agnt.fax
        movil = agnt.movil
        otros_tlfs = agnt.otros_tlfs
        correo_e = agnt.correo_e
        titulacion = agnt.titulacion
        AgenteLOE_1 = agnt.AgenteLOE_1
        AgenteLOE_2 = agnt.AgenteLOE_2
        AgenteLOE_3 = agnt.AgenteLOE_3
        AgenteLOE_4 = agnt.AgenteLOE_4
        AgenteLOE_5 = agnt.AgenteLOE_5
        AgenteLOE_6 = agnt.AgenteLOE_6
        AgenteLOE_7 = agnt.AgenteLOE_7
        AgenteLOE_8 = agnt.AgenteLOE_8
        AgenteLOE_9 = agnt.AgenteLOE_9

        fecha = agnt.fecha

    End Sub


#Region "Funcions xerais"


    ''' <summary>
    ''' Fills this object from row `num_fila` of table `num_tabla` and returns "" on success. On
    ''' failure it returns the label of the field being read followed by the exception message.
    ''' Fields read before the failure keep their new values, so the object may be half loaded.
    ''' </summary>
    Public Function cargar_dataset(ByVal ds As DataSet, ByVal num_tabla As Integer, ByVal num_fila As Integer) As String

        Dim sresult As String
        Dim dato_actualizando As String = ""

        Try

            ' `dato_actualizando` is set before each read so the error text names the column that
            ' failed. Note the column names differ from field names, e.g. `apellidos` comes from
            ' "apellido" and `tlf` from "telefono".
            dato_actualizando = "ID"
            id = obten_entero(ds.Tables(num_tabla).Rows(num_fila).Item("id"))

            dato_actualizando = "DNI/NIF"
            dni_nif = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("NIF"))

            dato_actualizando = "nombre"
            nombre = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("nombre"))

            dato_actualizando = "apellidos"
            apellidos = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("apellido"))

            dato_actualizando = "dirección"
            direccion = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("direccion"))

            dato_actualizando = "CP"
            cp = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("cp"))

            dato_actualizando = "Provincia"
            provincia = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("provincia"))

            dato_actualizando = "Municipio"
            municipio = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("Municipio"))

            dato_actualizando = "Observaciones"
            observaciones = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("observaciones"))

            dato_actualizando = "ccc"
            ccc = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("ccc"))

            dato_actualizando = "colegio"
            colegio = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("colegio"))

            dato_actualizando = "cod_colegiado"
            cod_colegiado = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("colegiado_cod"))

            dato_actualizando = "tlf"
            tlf = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("telefono"))

            dato_actualizando = "fax"
            fax = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("fax"))

            dato_actualizando = "Movil"
            movil = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("movil"))

            dato_actualizando = "otros_tlfs"

            otros_tlfs = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("otro_telefono"))

            dato_actualizando = "correo_e"
            correo_e = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("correo_e"))

            dato_actualizando = "titulacion"
            titulacion = FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("titulacion"))

            ' These reads do not change `dato_actualizando`, so a missing or bad flag column is
            ' reported under the "titulacion" label.
            AgenteLOE_1 = Obten_boolean(ds.Tables(num_tabla).Rows(num_fila).Item("AgenteLOE_1")) '1
            AgenteLOE_2 = Obten_boolean(ds.Tables(num_tabla).Rows(num_fila).Item("AgenteLOE_2")) '2
            AgenteLOE_3 = Obten_boolean(ds.Tables(num_tabla).Rows(num_fila).Item("AgenteLOE_3")) '3
            AgenteLOE_4 = Obten_boolean(ds.Tables(num_tabla).Rows(num_fila).Item("AgenteLOE_4")) '4
            AgenteLOE_5 = Obten_boolean(ds.Tables(num_tabla).Rows(num_fila).Item("AgenteLOE_5")) '5
            AgenteLOE_6 = Obten_boolean(ds.Tables(num_tabla).Rows(num_fila).Item("AgenteLOE_6")) '6
            AgenteLOE_7 = Obten_boolean(ds.Tables(num_tabla).Rows(num_fila).Item("AgenteLOE_7")) '7
            AgenteLOE_8 = Obten_boolean(ds.Tables(num_tabla).Rows(num_fila).Item("AgenteLOE_8")) '8
            AgenteLOE_9 = Obten_boolean(ds.Tables(num_tabla).Rows(num_fila).Item("AgenteLOE_9")) '9

            dato_actualizando = "fecha"

            ' A null or empty `fecha` cell becomes the current time. Otherwise the cell is parsed
            ' with the current culture, and a parse failure goes to the Catch with the label
            ' "fecha".
            If FixNull(ds.Tables(num_tabla).Rows(num_fila).Item("fecha")) = "" Then
                fecha = Date.Now
            Else
                fecha = Date.Parse(ds.Tables(num_tabla).Rows(num_fila).Item("fecha"))
            End If

            sresult = ""

        Catch ex As Exception
            ' For example, a missing "cp" column returns "CP" immediately followed by the
            ' exception message, with no separator.
            sresult = dato_actualizando + ex.Message
        End Try

        Return sresult

    End Function


    ''' <summary>
    ''' Builds one INSERT, UPDATE or DELETE against table `taboa` from this object's fields and runs
    ''' it with `ejecuta_actualizacion`, whose return value is passed back. The existing caller
    ''' treats "" as success. Text values are wrapped in single quotes after `texto_sql` doubles any
    ''' embedded quote, e.g. D'Alba becomes 'D''Alba'.
    ''' </summary>
    Public Function gardar_en_bd(ByVal conexion As OleDb.OleDbConnection, ByVal tipo_operacion As Agente.tipo_sentencia_sql, ByVal taboa As String) As String

        Dim adAxendes As New Acceso_datos.Acceso_datos
        Dim sresult As String
        Dim sentencia_sql As String

        Try

            ' Preset so that an exception raised before `ejecuta_actualizacion` assigns a result
            ' returns this text followed by the exception message.
            sresult = "Error conectando con la base de datos"

            adAxendes.conexion = conexion

            ' Flags are concatenated with `&`, which writes the Boolean as its text, e.g.
            ' "AgenteLOE_1 = True". `fecha` is written with `ToString` in the current culture. The
            ' row is chosen by this object's `id`, so an unloaded object with -1 or 0 matches
            ' whatever row has that id, if any.
            If tipo_operacion = Agente.tipo_sentencia_sql.Update Then
                sentencia_sql = "UPDATE " + taboa + " SET " + _
                                " NIF = '" + texto_sql(dni_nif) + "', " + _
                                "Colegiado_Cod = '" + texto_sql(cod_colegiado) + "', " + _
                                "Colegio = '" + texto_sql(colegio) + "', " + _
                                "Nombre = '" + texto_sql(nombre) + "', " + _
                                "Apellido= '" + texto_sql(apellidos) + "', " + _
                                "CCC = '" + texto_sql(ccc) + "', " + _
                                "Direccion = '" + texto_sql(direccion) + "', " + _
                                "CP = '" + texto_sql(cp) + "', " + _
                                "Municipio = '" + texto_sql(municipio) + "', " + _
                                "Provincia = '" + texto_sql(provincia) + "', " + _
                                "Telefono = '" + texto_sql(tlf) + "', " + _
                                "Fax = '" + texto_sql(fax) + "', " + _
                                "Movil = '" + texto_sql(movil) + "', " + _
                                "Otro_Telefono = '" + texto_sql(otros_tlfs) + "', " + _
                                "correo_e = '" + texto_sql(correo_e) + "', " + _
                                "titulacion = '" + texto_sql(titulacion) + "', " + _
                                "Observaciones = '" + texto_sql(observaciones) + "', " + _
                                "fecha = '" + fecha.ToString + "', " + _
                                "AgenteLOE_1 = " & AgenteLOE_1 & ", " + _
                                "AgenteLOE_2 = " & AgenteLOE_2 & ", " + _
                                "AgenteLOE_3 = " & AgenteLOE_3 & ", " + _
                                "AgenteLOE_4 = " & AgenteLOE_4 & ", " + _
                                "AgenteLOE_5 = " & AgenteLOE_5 & ", " + _
                                "AgenteLOE_6 = " & AgenteLOE_6 & ", " + _
                                "AgenteLOE_7 = " & AgenteLOE_7 & ", " + _
                                "AgenteLOE_8 = " & AgenteLOE_8 & ", " + _
                                "AgenteLOE_9 = " & AgenteLOE_9 & _
                                " WHERE id = " + id.ToString()

                sresult = adAxendes.ejecuta_actualizacion(sentencia_sql)

            ElseIf tipo_operacion = Agente.tipo_sentencia_sql.Insert Then

                ' No id column is listed, so this object's `id` is not written, and the stored
                ' row's id stays whatever the table assigns. The column and value lists must stay
                ' in the same order, 26 entries each.
                sentencia_sql = "INSERT INTO " + taboa + " " + _
                        "(NIF, Colegiado_Cod, Colegio, Nombre, Apellido, " + _
                        "CCC, Direccion, CP, Municipio, Provincia, " + _
                        "Telefono, Fax, Movil, Otro_Telefono, " + _
                        "correo_e, titulacion, Observaciones, fecha, " + _
                        "AgenteLOE_1, AgenteLOE_2, AgenteLOE_3, AgenteLOE_4, " + _
                        "AgenteLOE_5, AgenteLOE_6, AgenteLOE_7, AgenteLOE_8, " + _
                        "AgenteLOE_9" + _
                        ") " + _
                        "VALUES (" + _
                        "'" + texto_sql(dni_nif) + "', " + _
                        "'" + texto_sql(cod_colegiado) + "', " + _
                        "'" + texto_sql(colegio) + "', " + _
                        "'" + texto_sql(nombre) + "', " + _
                        "'" + texto_sql(apellidos) + "', " + _
                        "'" + texto_sql(ccc) + "', " + _
                        "'" + texto_sql(direccion) + "', " + _
                        "'" + texto_sql(cp) + "', " + _
                        "'" + texto_sql(municipio) + "', " + _
                        "'" + texto_sql(provincia) + "', " + _
                        "'" + texto_sql(tlf) + "', " + _
                        "'" + texto_sql(fax) + "', " + _
                        "'" + texto_sql(movil) + "', " + _
                        "'" + texto_sql(otros_tlfs) + "', " + _
                        "'" + texto_sql(correo_e) + "', " + _
                        "'" + texto_sql(titulacion) + "', " + _
                        "'" + texto_sql(observaciones) + "', " + _
                        "'" + fecha.ToString + "', " + _
                        "" & AgenteLOE_1 & ", " + _
                        "" & AgenteLOE_2 & ", " + _
                        "" & AgenteLOE_3 & ", " + _
                        "" & AgenteLOE_4 & ", " + _
                        "" & AgenteLOE_5 & ", " + _
                        "" & AgenteLOE_6 & ", " + _
                        "" & AgenteLOE_7 & ", " + _
                        "" & AgenteLOE_8 & ", " + _
                        "" & AgenteLOE_9 & ")"


                sresult = adAxendes.ejecuta_actualizacion(sentencia_sql)

            ElseIf tipo_operacion = Agente.tipo_sentencia_sql.Delete Then

                ' Removes every row whose id equals this object's `id`. No other field is checked.
                sentencia_sql = "DELETE * FROM " + taboa + " WHERE id = " + id.ToString

                sresult = adAxendes.ejecuta_actualizacion(sentencia_sql)

            End If

            ' Runs on success and again in the Catch, so the data-access object is closed
            ' whichever path is taken.
            adAxendes.cerrar_conexion()

            Return sresult

        Catch ex As Exception
            adAxendes.cerrar_conexion()
            Return sresult + ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Ignores the current instance and searches `Agentes_LOE` for a row equal to `axente` in NIF,
    ''' every other text field and `fecha`, but not in `id` or the flags. It returns a new `Agente`
    ''' loaded from the first match, or `Nothing` when there is no match or the query reports an
    ''' error.
    ''' </summary>
    Public Function obter_Axente_da_BD(ByVal oConexion As OleDb.OleDbConnection, ByVal axente As Agente) As Agente
        Dim adAgntes As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim sresult As String
        Dim sentencia_sql As String
        Dim cx As Agente

        ' NIF is quoted with single quotes and escaped by `texto_sql`, while the other values use
        ' double-quote literals escaped by `texto_sql_comillas`. Each escape must match its
        ' delimiter. `fecha` is compared as its culture-formatted text, so a stored value written
        ' under another format will not match.
        sentencia_sql = "SELECT * FROM Agentes_LOE" + _
                               " WHERE NIF = '" + texto_sql(axente.dni_nif) + "'" + _
                               " AND Colegiado_Cod = """ + texto_sql_comillas(axente.cod_colegiado) + """" + _
                               " AND Colegio = """ + texto_sql_comillas(axente.colegio) + """" + _
                               " AND Nombre = """ + texto_sql_comillas(axente.nombre) + """" + _
                               " AND Apellido = """ + texto_sql_comillas(axente.apellidos) + """" + _
                               " AND CCC = """ + texto_sql_comillas(axente.ccc) + """" + _
                               " AND Direccion = """ + texto_sql_comillas(axente.direccion) + """" + _
                               " AND CP = """ + texto_sql_comillas(axente.cp) + """" + _
                               " AND Municipio = """ + texto_sql_comillas(axente.municipio) + """" + _
                               " AND Provincia = """ + texto_sql_comillas(axente.provincia) + """" + _
                               " AND Telefono = """ + texto_sql_comillas(axente.tlf) + """" + _
                               " AND Fax = """ + texto_sql_comillas(axente.fax) + """" + _
                               " AND Movil = """ + texto_sql_comillas(axente.movil) + """" + _
                               " AND Otro_Telefono = """ + texto_sql_comillas(axente.otros_tlfs) + """" + _
                               " AND correo_e = """ + texto_sql_comillas(axente.correo_e) + """" + _
                               " AND titulacion = """ + texto_sql_comillas(axente.titulacion) + """" + _
                               " AND Observaciones = """ + texto_sql_comillas(axente.observaciones) + """" + _
                               " AND fecha = """ + axente.fecha.ToString + """"

        adAgntes.conexion = oConexion

        ' `ejecuta_consulta` reports failure through `sresult`; only an empty value is treated as
        ' a usable `DataSet`.
        ds = adAgntes.ejecuta_consulta(sentencia_sql, sresult)

        If sresult = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                cx = New Agente
                ' The string returned by `cargar_dataset` is discarded, so a partially loaded
                ' `Agente` can be returned.
                cx.cargar_dataset(ds, 0, 0)
                Return cx
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

    End Function


    ''' <summary>
    ''' Overwrites the row whose id is `agnt_old.id` with this object's text fields and `fecha`.
    ''' This object's own `id` and the nine flags are not written. It returns the
    ''' `ejecuta_actualizacion` result, or the preset text plus the exception message on failure.
    ''' </summary>
    Public Function actualizar_en_bd(ByVal conexion As OleDb.OleDbConnection, ByVal agnt_old As Agente) As String

        Dim adAxendes As New Acceso_datos.Acceso_datos
        Dim sresult As String
        Dim sentencia_sql As String

        Try

            sresult = "Error conectando con la base de datos"

            adAxendes.conexion = conexion


            ' Every value uses double-quote literals escaped by `texto_sql_comillas`, e.g. 12"A
            ' becomes "12""A". The table name is fixed here, unlike `gardar_en_bd`.
            sentencia_sql = "UPDATE Agentes_LOE SET " + _
                                " NIF=""" + texto_sql_comillas(dni_nif) + """," + _
                                " Colegiado_Cod=""" + texto_sql_comillas(cod_colegiado) + """," + _
                                " Colegio=""" + texto_sql_comillas(colegio) + """," + _
                                " Nombre=""" + texto_sql_comillas(nombre) + """," + _
                                " Apellido=""" + texto_sql_comillas(apellidos) + """," + _
                                " CCC=""" + texto_sql_comillas(ccc) + """," + _
                                " Direccion=""" + texto_sql_comillas(direccion) + """," + _
                                " CP=""" + texto_sql_comillas(cp) + """," + _
                                " Municipio=""" + texto_sql_comillas(municipio) + """," + _
                                " Provincia=""" + texto_sql_comillas(provincia) + """," + _
                                " Telefono=""" + texto_sql_comillas(tlf) + """," + _
                                " Fax=""" + texto_sql_comillas(fax) + """," + _
                                " Movil=""" + texto_sql_comillas(movil) + """," + _
                                " Otro_Telefono=""" + texto_sql_comillas(otros_tlfs) + """," + _
                                " correo_e=""" + texto_sql_comillas(correo_e) + """," + _
                                " titulacion = """ + texto_sql_comillas(titulacion) + """," + _
                                " Observaciones=""" + texto_sql_comillas(observaciones) + """," + _
                                " fecha = """ + fecha.ToString + """" + _
                                " WHERE id =" + agnt_old.id.ToString()
            sresult = adAxendes.ejecuta_actualizacion(sentencia_sql)

            adAxendes.cerrar_conexion()

            Return sresult

        Catch ex As Exception
            adAxendes.cerrar_conexion()
            Return sresult + ex.Message
        End Try

    End Function


#End Region

    ''' <summary>
    ''' Copies the row with id `id_axente` from the `Agentes_LOE` table on `oConn_G` into the one on
    ''' `oConn_P`, unless an equal row is already there. It returns `True` only when an insert was
    ''' run and `gardar_en_bd` returned "". A missing source row, a duplicate, a query error or an
    ''' insert failure all give `False`.
    ''' </summary>
    Public Shared Function insertar_Axente_de_G_a_P(ByVal id_axente As Integer, ByVal oConn_G As OleDb.OleDbConnection, ByVal oConn_P As OleDb.OleDbConnection) As Boolean

        Dim adAGENTES_G As New Acceso_datos.Acceso_datos
        Dim adAGENTES_P As New Acceso_datos.Acceso_datos
        Dim ds_G, ds_P As DataSet
        Dim sresult As String
        Dim sentencia_sql As String
        Dim sentencia_busq As String
        Dim bInsertado As Boolean = False
        Dim Agente_G As New Agente

        adAGENTES_G.conexion = oConn_G

        sentencia_busq = "SELECT * FROM Agentes_LOE WHERE id = " + id_axente.ToString()
        ds_G = adAGENTES_G.ejecuta_consulta(sentencia_busq, sresult)

        If sresult = "" Then

            ' Exactly one source row is required; zero rows, or more than one with the same id,
            ' skip the copy.
            If ds_G.Tables(0).Rows.Count = 1 Then

                adAGENTES_P.conexion = oConn_P

                ' The duplicate test compares every text column plus Representante, Delegacion and
                ' `fecha`. Any difference, even in spacing or in the date's text form, makes the
                ' row count as new. Raw cell values are turned into text and escaped by
                ' `valor_sql_comillas`.
                sentencia_busq = "SELECT * FROM Agentes_LOE WHERE " + _
                                    " NIF = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("NIF")) & """" + _
                               " AND Colegiado_Cod = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Colegiado_Cod")) & """" + _
                               " AND Colegio = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Colegio")) & """" + _
                               " AND Nombre = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Nombre")) & """" + _
                               " AND Apellido = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Apellido")) & """" + _
                               " AND CCC = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("CCC")) & """" + _
                               " AND Direccion = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Direccion")) & """" + _
                               " AND CP = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("CP")) & """" + _
                               " AND Municipio = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Municipio")) & """" + _
                               " AND Provincia = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Provincia")) & """" + _
                               " AND Telefono = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Telefono")) & """" + _
                               " AND Fax = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Fax")) & """" + _
                               " AND Movil = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Movil")) & """" + _
                               " AND Otro_Telefono = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Otro_Telefono")) & """" + _
                               " AND correo_e = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("correo_e")) & """" + _
                               " AND titulacion = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("titulacion")) & """" + _
                               " AND Observaciones = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Observaciones")) & """" + _
                               " AND Representante = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Representante")) & """" + _
                               " AND Delegacion = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("Delegacion")) & """" + _
                               " AND fecha = """ & valor_sql_comillas(ds_G.Tables(0).Rows(0).Item("fecha")) & """"

                ds_P = adAGENTES_P.ejecuta_consulta(sentencia_busq, sresult)

                If sresult = "" Then

                    ' Representante and Delegacion take part in the comparison above, but `Agente`
                    ' has no fields for them, so the inserted copy leaves them out. The id on
                    ' `oConn_P` is the table's own, not `id_axente`.
                    If ds_P.Tables(0).Rows.Count = 0 Then

                        Agente_G.cargar_dataset(ds_G, 0, 0)
                        ' An empty string from gardar_en_bd means the insert succeeded.
                        bInsertado = (Agente_G.gardar_en_bd(oConn_P, Agente.tipo_sentencia_sql.Insert, "Agentes_LOE") = "")

                    End If

                End If


                ' Reached only when the source row was found. The `oConn_G` side is closed further
                ' down on every path.
                adAGENTES_P.cerrar_conexion()

            End If

        End If

        adAGENTES_G.cerrar_conexion()

        Return bInsertado

    End Function

    ''' <summary>
    ''' `True` when at least one row in `Agentes_LOE` has this object's NIF. No other field is
    ''' compared, so records that differ in everything but NIF still count.
    ''' </summary>
    Public Function existe_en(ByVal conexion As OleDb.OleDbConnection) As Boolean

        Dim adAgentes As New Acceso_datos.Acceso_datos
        Dim sresult As String
        Dim ds As DataSet
        Dim sentencia_sql As String

        adAgentes.conexion = conexion

        ' The NIF is in single quotes, so `texto_sql` doubles any quote inside it.
        sentencia_sql = "SELECT * FROM Agentes_LOE WHERE NIF = '" + texto_sql(dni_nif) + "'"
        ds = adAgentes.ejecuta_consulta(sentencia_sql, sresult)

        ' The data-access object is closed only when the query succeeds. On a query error the
        ' method returns `False` without calling `cerrar_conexion`.
        If sresult = "" Then
            adAgentes.cerrar_conexion()
            If ds.Tables(0).Rows.Count > 0 Then
                Return True
            End If
        End If

        Return False

    End Function

    ''' <summary>
    ''' Escapes a value for a single-quoted SQL literal by doubling each apostrophe, e.g. O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Shared Function texto_sql(ByVal texto As String) As String
        Return Replace(texto, "'", "''")
    End Function

    ''' <summary>
    ''' Escapes a value for a double-quoted SQL literal by doubling each double quote, e.g. 3"
    ''' becomes 3"".
    ''' </summary>
    Private Shared Function texto_sql_comillas(ByVal texto As String) As String
        Return Replace(texto, """", """""")
    End Function

    ''' <summary>
    ''' Converts any cell value to text by concatenating it with "", then applies
    ''' `texto_sql_comillas`. This lets raw `DataRow` items be placed into double-quoted literals.
    ''' </summary>
    Private Shared Function valor_sql_comillas(ByVal valor As Object) As String
        Return texto_sql_comillas(CStr("" & valor))
    End Function

End Class
