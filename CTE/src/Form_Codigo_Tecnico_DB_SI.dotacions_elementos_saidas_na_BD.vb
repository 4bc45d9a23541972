' Saves and reloads three sets of fire-safety form data (dotacions, evacuation elements and the
' exits of each recinto) in database tables reached through _conexionP with Acceso_datos. Each
' save method probes its table with a SELECT and, when that reports an error, creates the table;
' it then queues a DELETE followed by one INSERT per named item and runs the queue in order, so
' every save replaces the whole table. Each load method reads the rows back into structure arrays
' and hands them to a form control or to the caller's recintos. The dotacion loader also reads a
' flag from the form's own "_datos" table, which Crear_taboa_datos_DB_SI creates when it is
' absent.
Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Rewrites DB_SI_Dotacions from dos. The statements are collected in actualizacion and then
    ''' run one at a time, so each starts from the same connection.
    ''' </summary>
    Private Sub Gardar_Dotacions_na_BD(ByVal dos() As Tipos_de_datos.Estructuras.Dotacion)

        Dim acceso As New Acceso_datos.Acceso_datos
        Dim ds As New DataSet
        Dim sError, sSQL As String
        ' Holds the statement queue. Index 0 is always the DELETE, and INSERTs are appended after
        ' it.
        Dim actualizacion(0) As String

        sSQL = "SELECT * FROM DB_SI_Dotacions"
        ' Cleared first so that, once the probe has run, sError holds only the probe's result.
        ' That result decides whether the table is created.
        sError = ""


        acceso.conexion = _conexionP

        'Comprobamos que existe a táboa
        ds = acceso.ejecuta_consulta(sSQL, sError)

        'Si non existe a táboa créase
        If sError <> "" Then
            ' Only runs when the probe SELECT failed, which is taken to mean the table does not
            ' exist. ID_dotacion is the key, so two dotacions with the same ID cannot both be
            ' stored.
            sSQL = "CREATE TABLE DB_SI_Dotacions (ID_dotacion INTEGER, " & _
                "sNome_dotacion TEXT(255), " & _
                "dAltura_de_evacuacion_ascendente DOUBLE, " & _
                "dAltura_de_evacuacion_descendente DOUBLE, " & _
                "dSuperficie DOUBLE, " & _
                "eAscensor_de_emergencia INTEGER, " & _
                "eBocas_de_incendio INTEGER, " & _
                "eColumna_seca INTEGER, " & _
                "eExtintor_portatil INTEGER, " & _
                "eHidrantes_exteriores INTEGER, " & _
                "eInstalacion_automatica_extincion INTEGER, " & _
                "eSistema_alarma INTEGER, " & _
                "eSistema_deteccion INTEGER, " & _
                "eSistema_deteccion_y_alarma INTEGER, " & _
                "eTipo_dotacion INTEGER, " & _
                "eUso_previsto INTEGER, " & _
                "sTipo_dotacion TEXT(255), " & _
                "sUso_previsto TEXT(255), " & _
                "ID_recinto INTEGER, " & _
                "ID_local INTEGER, " & _
                "PRIMARY KEY (ID_dotacion))"

            ' If creation fails, sError stays non-empty. The INSERTs below are then skipped, and
            ' this error is the one reported at the end.
            sError = acceso.ejecuta_actualizacion(sSQL)

        End If

        sSQL = "DELETE * FROM DB_SI_Dotacions"
        ' Resets the queue to a single slot so the DELETE always runs before any INSERT and clears
        ' the rows from the previous save.
        ReDim actualizacion(0)
        actualizacion(0) = sSQL

        ' With And, both sides are evaluated, but the Nothing test on its own never throws. A null
        ' dos, or an earlier error, leaves only the DELETE in the queue.
        If (Not dos Is Nothing) And sError = "" Then

            Dim aux As Tipos_de_datos.Estructuras.Dotacion
            For Each aux In dos

                ' Unnamed dotacions are dropped. For example, three entries where one has an empty
                ' name give a queue of the DELETE plus two INSERTs, so UBound is 2.
                If aux.sNome_dotacion <> "" Then

                    'Insercion
                    ReDim Preserve actualizacion(UBound(actualizacion) + 1)

                    ' Text values have each single quote doubled so they stay inside their SQL
                    ' string literals. The three Double values are concatenated inside quotes, so
                    ' their text form follows the current culture's number formatting. The enum
                    ' and ID fields are written bare, as numbers.
                    actualizacion(UBound(actualizacion)) = "INSERT INTO DB_SI_Dotacions " & _
                    "(ID_dotacion, " & _
                    "sNome_dotacion, " & _
                    "dAltura_de_evacuacion_ascendente, " & _
                    "dAltura_de_evacuacion_descendente, " & _
                    "dSuperficie, " & _
                    "eAscensor_de_emergencia, " & _
                    "eBocas_de_incendio, " & _
                    "eColumna_seca, " & _
                    "eExtintor_portatil, " & _
                    "eHidrantes_exteriores, " & _
                    "eInstalacion_automatica_extincion, " & _
                    "eSistema_alarma, " & _
                    "eSistema_deteccion, " & _
                    "eSistema_deteccion_y_alarma, " & _
                    "eTipo_dotacion, " & _
                    "eUso_previsto, " & _
                    "sTipo_dotacion, " & _
                    "sUso_previsto, " & _
                    "ID_recinto, " & _
                    "ID_local) " & _
                    "VALUES (" & _
                    aux.ID_dotacion & ", '" & _
                    Replace(aux.sNome_dotacion, "'", "''") & "', '" & _
                    aux.dAltura_de_evacuacion_ascendente & "', '" & _
                    aux.dAltura_de_evacuacion_descendente & "', '" & _
                    aux.dSuperficie & "', " & _
                    aux.eAscensor_de_emergencia & ", " & _
                    aux.eBocas_de_incendio & ", " & _
                    aux.eColumna_seca & ", " & _
                    aux.eExtintor_portatil & ", " & _
                    aux.eHidrantes_exteriores & ", " & _
                    aux.eInstalacion_automatica_extincion & ", " & _
                    aux.eSistema_alarma & ", " & _
                    aux.eSistema_deteccion & ", " & _
                    aux.eSistema_deteccion_y_alarma & ", " & _
                    aux.eTipo_dotacion & ", " & _
                    aux.eUso_previsto & ", '" & _
                    Replace(aux.sTipo_dotacion, "'", "''") & "', '" & _
                    Replace(aux.sUso_previsto, "'", "''") & "', " & _
                    aux.ID_recinto & ", " & _
                    aux.ID_local & ")"
                End If

            Next


        End If

        ' The queue always holds at least the DELETE here, so the loop runs at least once.
        If Not actualizacion Is Nothing Then
            Dim i As Integer
            Dim sResultado As String
            ' Each statement runs on its own. A failing statement does not stop the loop, and
            ' sError keeps the first error, which is shown once the loop ends.
            For i = 0 To UBound(actualizacion)
                sResultado = acceso.ejecuta_actualizacion(actualizacion(i))
                If sError = "" Then sError = sResultado
            Next
            If sError <> "" Then MsgBox(sError)
        End If

    End Sub


    ''' <summary>
    ''' Loads DB_SI_Dotacions into Ctrl_dotacions. When the query fails or returns no rows, the
    ''' control keeps whatever it already held.
    ''' </summary>
    Private Sub Cargar_os_dotacions_da_BD()

        Dim acceso As New Acceso_datos.Acceso_datos
        Dim dotacions() As Tipos_de_datos.Estructuras.Dotacion
        Dim i, nRexistros As Integer
        Dim ds As DataSet
        Dim sError, sSQL As String
        Dim dr As DataRow


        nRexistros = 0
        i = 0


        acceso.conexion = _conexionP

        sSQL = "SELECT * FROM  DB_SI_Dotacions"
        ' sError is filled by ejecuta_consulta. Only an empty result lets the rows be read.
        ds = acceso.ejecuta_consulta(sSQL, sError)

        If sError = "" Then
            nRexistros = ds.Tables(0).Rows.Count

            If nRexistros > 0 Then

                ' The array is sized to the row count so that i, which advances once per row, ends
                ' at nRexistros.
                ReDim dotacions(nRexistros - 1)

                i = 0
                For Each dr In ds.Tables(0).Rows

                    ' Values are assigned straight from the row, relying on late-bound conversion
                    ' to the field types. This differs from the evacuation loader, which goes
                    ' through the obten_* and FixNull helpers.
                    dotacions(i).ID_local = dr.Item("ID_local")
                    dotacions(i).ID_recinto = dr.Item("ID_recinto")
                    dotacions(i).ID_dotacion = dr.Item("ID_dotacion")
                    dotacions(i).sNome_dotacion = dr.Item("sNome_dotacion")
                    dotacions(i).dAltura_de_evacuacion_ascendente = dr.Item("dAltura_de_evacuacion_ascendente")
                    dotacions(i).dAltura_de_evacuacion_descendente = dr.Item("dAltura_de_evacuacion_descendente")
                    dotacions(i).dSuperficie = dr.Item("dSuperficie")
                    dotacions(i).eAscensor_de_emergencia = dr.Item("eAscensor_de_emergencia")
                    dotacions(i).eBocas_de_incendio = dr.Item("eBocas_de_incendio")
                    dotacions(i).eColumna_seca = dr.Item("eColumna_seca")
                    dotacions(i).eExtintor_portatil = dr.Item("eExtintor_portatil")
                    dotacions(i).eHidrantes_exteriores = dr.Item("eHidrantes_exteriores")
                    dotacions(i).eInstalacion_automatica_extincion = dr.Item("eInstalacion_automatica_extincion")
                    dotacions(i).eSistema_alarma = dr.Item("eSistema_alarma")
                    dotacions(i).eSistema_deteccion = dr.Item("eSistema_deteccion")
                    dotacions(i).eSistema_deteccion_y_alarma = dr.Item("eSistema_deteccion_y_alarma")
                    dotacions(i).eTipo_dotacion = dr.Item("eTipo_dotacion")
                    dotacions(i).eUso_previsto = dr.Item("eUso_previsto")
                    dotacions(i).sTipo_dotacion = dr.Item("sTipo_dotacion")
                    dotacions(i).sUso_previsto = dr.Item("sUso_previsto")

                    i += 1

                Next

                ' The whole array replaces the control's elements in one assignment after every
                ' row has been read.
                Ctrl_dotacions.Elementos = dotacions

                '*************************************************
                'Carga dos datos xerais do modulo de dotacions
                sSQL = "SELECT * FROM " & Me.Name & "_datos"
                ' The table name is built from the form's Name plus "_datos", the same name
                ' Crear_taboa_datos_DB_SI creates. It is only read when at least one dotacion row
                ' exists.
                ds = acceso.ejecuta_consulta(sSQL, sError)

                i = -1

                If sError = "" Then

                    If ds.Tables(0).Rows.Count > 0 Then

                        ' Only the first row of the _datos table is read. Hai_xeral is left
                        ' untouched when that table is empty or the query fails.
                        Ctrl_dotacions.Hai_xeral = ds.Tables(0).Rows(0).Item("Hai_dotacion_xeral")

                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Rewrites DB_SI_Elementos_de_evacuacion from the current contents of
    ''' Ctrl_Elementos_de_evacuacion rather than from a parameter. It follows the same probe,
    ''' create, DELETE and INSERT sequence as the dotacion save.
    ''' </summary>
    Private Sub Gardar_Elementos_de_evacuacion_na_BD()

        Dim acceso As New Acceso_datos.Acceso_datos
        Dim ds As New DataSet
        Dim sError, sSQL As String
        Dim actualizacion(0) As String

        sSQL = "SELECT * FROM DB_SI_Elementos_de_evacuacion"
        sError = ""

        acceso.conexion = _conexionP

        'Comprobamos que existe a táboa
        ds = acceso.ejecuta_consulta(sSQL, sError)

        'Si non existe a táboa créase
        If sError <> "" Then
            ' iPosicion is the primary key, so each element's position must be unique for all
            ' INSERTs to succeed.
            sSQL = "CREATE TABLE DB_SI_Elementos_de_evacuacion (iPosicion INTEGER, " & _
                "sNome_elemento_de_evacucion TEXT(255), " & _
                "iID_porta INTEGER, " & _
                "iID_escaleira INTEGER," & _
                "eTipo_elemento_de_evacuacion INTEGER, " & _
                "dH_elemento_de_evacuacion DOUBLE, " & _
                "iP_elemento_de_evacuacion INTEGER, " & _
                "iE_elemento_de_evacuacion INTEGER, " & _
                "dS_elemento_de_evacuacion DOUBLE, " & _
                "DAnchura DOUBLE, " & _
                "bCumpre_criterios_de_dimensionado BIT, " & _
                "dAnchura_proxecto DOUBLE, " & _
                "sFormula TEXT, " & _
                "sOutros_criterios TEXT, " & _
                "sTipo_elemento_de_evacuacion TEXT, " & _
                "sDefinicions TEXT, " & _
                "PRIMARY KEY (iPosicion))"

            ' A failed creation leaves sError non-empty. Unlike the dotacion save, the INSERTs are
            ' still queued below, and the creation error is the one shown.
            sError = acceso.ejecuta_actualizacion(sSQL)

        End If

        sSQL = "DELETE * FROM DB_SI_Elementos_de_evacuacion"
        ReDim actualizacion(0)
        actualizacion(0) = sSQL

        ' When the control holds no element array, only the DELETE is queued, so saving empties
        ' the table.
        If Not Ctrl_Elementos_de_evacuacion.Elementos_de_evacuacion.Elementos_de_evacuacion Is Nothing Then

            Dim aux As Tipos_de_datos.Estructuras.Elemento_de_evacuacion
            Dim evacuacion As Tipos_de_datos.Estructuras.Elementos_de_evacuacion = Ctrl_Elementos_de_evacuacion.Elementos_de_evacuacion
            For Each aux In evacuacion.Elementos_de_evacuacion

                ' Elements with an empty name are not written. A later load therefore returns only
                ' the named ones.
                If aux.sNome_elemento_de_evacucion <> "" Then

                    'Inserimos os datos
                    ReDim Preserve actualizacion(UBound(actualizacion) + 1)

                    ' iPosicion comes from the element itself and is not renumbered here. Most
                    ' numeric values are written inside quotes, while the Boolean is concatenated
                    ' bare, giving True or False as literals.
                    actualizacion(UBound(actualizacion)) = "INSERT INTO DB_SI_Elementos_de_evacuacion " & _
                    "(sNome_elemento_de_evacucion, " & _
                    "eTipo_elemento_de_evacuacion, " & _
                    "dH_elemento_de_evacuacion, " & _
                    "iP_elemento_de_evacuacion, " & _
                    "iE_elemento_de_evacuacion, " & _
                    "dS_elemento_de_evacuacion, " & _
                    "dAnchura, " & _
                    "bCumpre_criterios_de_dimensionado, " & _
                    "dAnchura_proxecto, " & _
                    "iPosicion, " & _
                    "sFormula, " & _
                    "sOutros_criterios, " & _
                    "sTipo_elemento_de_evacuacion," & _
                    "sDefinicions, " & _
                    "iID_porta, " & _
                    "iID_escaleira) " & _
                    "VALUES ('" & _
                    Replace(aux.sNome_elemento_de_evacucion, "'", "''") & "', '" & _
                    aux.eTipo_elemento_de_evacuacion & "', '" & _
                    aux.dH_elemento_de_evacuacion & "', '" & _
                    aux.iP_elemento_de_evacuacion & "', '" & _
                    aux.iE_elemento_de_evacuacion & "', '" & _
                    aux.dS_elemento_de_evacuacion & "', '" & _
                    aux.dAnchura & "', " & _
                    aux.bCumpre_criterios_de_dimensionado & ", '" & _
                    aux.dAnchura_proxecto & "', '" & _
                    aux.iPosicion & "', '" & _
                    Replace(aux.sFormula, "'", "''") & "', '" & _
                    Replace(aux.sOutros_criterios, "'", "''") & "', '" & _
                    Replace(aux.sTipo_elemento_de_evacuacion, "'", "''") & "', '" & _
                    Replace(aux.sDefinicions, "'", "''") & "', '" & _
                    aux.iID_porta & "', '" & _
                    aux.iID_escaleira & "')"
                End If

            Next

        End If

        If Not actualizacion Is Nothing Then
            Dim i As Integer
            Dim sResultado As String
            ' Each queued statement runs regardless of earlier failures. Only the first non-empty
            ' result is kept and shown once at the end.
            For i = 0 To UBound(actualizacion)
                sResultado = acceso.ejecuta_actualizacion(actualizacion(i))
                If sError = "" Then sError = sResultado
            Next
            If sError <> "" Then MsgBox(sError)
        End If

    End Sub


    ''' <summary>
    ''' Fills a local Elementos_de_evacuacion structure from the table and assigns it to
    ''' Ctrl_Elementos_de_evacuacion. An empty table or a failed query leaves the control unchanged.
    ''' </summary>
    Private Sub Cargar_os_elementos_de_evacuacion_da_BD()

        Dim acceso As New Acceso_datos.Acceso_datos

        Dim i, nRexistros As Integer
        Dim elementos_de_evacuacion As Tipos_de_datos.Estructuras.Elementos_de_evacuacion
        Dim ds As DataSet
        Dim sError, sSQL As String
        Dim dr As DataRow

        nRexistros = 0
        i = 0

        acceso.conexion = _conexionP

        ' Runs before the SELECT, passing the table name, a column name, its type and the
        ' connection.
        funciones.funciones.FTabla_inserta_campo_tabla("DB_SI_Elementos_de_evacuacion", "S_elemento_de_evacuacion", "DOUBLE", _conexionP)

        sSQL = "SELECT * FROM  DB_SI_Elementos_de_evacuacion"
        ds = acceso.ejecuta_consulta(sSQL, sError)

        If sError = "" Then
            nRexistros = ds.Tables(0).Rows.Count

            If nRexistros > 0 Then

                ' ReDim sizes the structure's inner array to the row count, so index i stays in
                ' range for every row.
                ReDim elementos_de_evacuacion.Elementos_de_evacuacion(nRexistros - 1)

                i = 0
                For Each dr In ds.Tables(0).Rows
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).iID_escaleira = dr.Item("iID_escaleira")
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).iID_porta = dr.Item("iID_porta")
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).dAnchura = dr.Item("dAnchura")
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).dAnchura_proxecto = dr.Item("dAnchura_proxecto")
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).bCumpre_criterios_de_dimensionado = dr.Item("bCumpre_criterios_de_dimensionado")
                    ' Numeric columns go through obten_entero or obten_doble and text columns
                    ' through FixNull. The first four fields above are assigned directly from the
                    ' row.
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).iE_elemento_de_evacuacion = funciones.funciones.obten_entero(dr.Item("iE_elemento_de_evacuacion"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).dS_elemento_de_evacuacion = funciones.funciones.obten_doble(dr.Item("dS_elemento_de_evacuacion"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).dH_elemento_de_evacuacion = funciones.funciones.obten_doble(dr.Item("dH_elemento_de_evacuacion"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).sNome_elemento_de_evacucion = funciones.funciones.FixNull(dr.Item("sNome_elemento_de_evacucion"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).iP_elemento_de_evacuacion = funciones.funciones.obten_entero(dr.Item("iP_elemento_de_evacuacion"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).iPosicion = funciones.funciones.obten_entero(dr.Item("iPosicion"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).sFormula = funciones.funciones.FixNull(dr.Item("sFormula"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).sOutros_criterios = funciones.funciones.FixNull(dr.Item("sOutros_criterios"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).eTipo_elemento_de_evacuacion = funciones.funciones.obten_entero(dr.Item("eTipo_elemento_de_evacuacion"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).sTipo_elemento_de_evacuacion = funciones.funciones.FixNull(dr.Item("sTipo_elemento_de_evacuacion"))
                    elementos_de_evacuacion.Elementos_de_evacuacion(i).sDefinicions = funciones.funciones.FixNull(dr.Item("sDefinicions"))

                    i += 1

                Next

                'Actualizamos o control de elementos de evacuación
                Ctrl_Elementos_de_evacuacion.Elementos_de_evacuacion = elementos_de_evacuacion

            End If
        End If

    End Sub

    ''' <summary>
    ''' Rewrites DB_SI_Saidas_dos_recintos from the exits held in each recinto of rs. The IDs are
    ''' generated from positions rather than read from the structures.
    ''' </summary>
    Private Sub Gardar_as_saidas_dos_recintos_BD(ByVal rs As Tipos_de_datos.Estructuras.Recintos_novos)

        Dim acceso As New Acceso_datos.Acceso_datos
        Dim ds As New DataSet
        Dim sError, sSQL As String
        Dim actualizacion(0) As String
        Dim iIdSalida, iIdRecinto As Integer

        sSQL = "SELECT * FROM DB_SI_Saidas_dos_recintos"
        sError = ""

        acceso.conexion = _conexionP

        'Comprobamos que existe a táboa
        ds = acceso.ejecuta_consulta(sSQL, sError)

        'Si non existe a táboa créase
        If sError <> "" Then
            ' The key is the pair (ID_saida, ID_recinto), so exit numbers only need to be unique
            ' within one recinto.
            sSQL = "CREATE TABLE DB_SI_Saidas_dos_recintos (ID_saida INTEGER, ID_Recinto INTEGER, sSaida_nome TEXT(255), eSaida_tipo INTEGER, iSaida_ocupacion_prevista INTEGER, iSaida_ocupantes INTEGER, sSaida_tipo TEXT(255), bE_porta BIT, PRIMARY KEY (ID_saida, ID_recinto))"
            sError = acceso.ejecuta_actualizacion(sSQL)

        End If

        sSQL = "DELETE * FROM DB_SI_Saidas_dos_recintos"
        ReDim actualizacion(0)
        actualizacion(0) = sSQL


        ' A null recinto array, or an error from table creation, leaves only the DELETE, which
        ' still empties the table.
        If (Not rs.Recintos Is Nothing) And sError = "" Then

            iIdSalida = -1
            iIdRecinto = -1

            Dim aux As Tipos_de_datos.Estructuras.Recinto_novo
            Dim saida As Tipos_de_datos.Estructuras.Recinto_saida
            For Each aux In rs.Recintos

                If aux.Nome_recinto <> "" Then

                    ' Counts only named recintos, from 0. Loading matches rows against
                    ' rs.Recintos(j).ID_recinto, so the two line up only when those IDs equal this
                    ' position.
                    iIdRecinto += 1

                    If Not aux.Saidas.saidas Is Nothing Then

                        ' Exit numbering restarts for each recinto. For example, recinto A with
                        ' exits "x" and "y", an unnamed recinto, and recinto B with exits "" and
                        ' "z" give the pairs (0,0), (1,0) and (0,1).
                        iIdSalida = -1

                        For Each saida In aux.Saidas.saidas

                            If saida.sSaida_nome <> "" Then

                                iIdSalida += 1

                                'Insercion
                                ReDim Preserve actualizacion(UBound(actualizacion) + 1)

                                ' bE_porta is concatenated bare as True or False, while the two
                                ' text fields have their quotes doubled.
                                actualizacion(UBound(actualizacion)) = "INSERT INTO DB_SI_Saidas_dos_recintos (Id_saida, Id_Recinto, " & _
                                                                        "sSaida_nome, " & _
                                                                        "eSaida_tipo, " & _
                                                                        "iSaida_ocupacion_prevista, " & _
                                                                        "iSaida_ocupantes, " & _
                                                                        "bE_porta, " & _
                                                                        "sSaida_tipo) " & _
                                                                        "VALUES (" & _
                                                                        iIdSalida & "," & _
                                                                        iIdRecinto & ",'" & _
                                                                        Replace(saida.sSaida_nome, "'", "''") & "', " & _
                                                                        saida.eSaida_tipo & ", " & _
                                                                        saida.iSaida_ocupacion_prevista & ", " & _
                                                                        saida.iSaida_ocupantes & ", " & _
                                                                        saida.bE_porta & ", '" & _
                                                                        Replace(saida.sSaida_tipo, "'", "''") & _
                                                                        "')"
                            End If

                        Next

                    End If
                End If

            Next

        End If

        If Not actualizacion Is Nothing Then
            Dim i As Integer
            Dim sResultado As String
            For i = 0 To UBound(actualizacion)
                sResultado = acceso.ejecuta_actualizacion(actualizacion(i))
                If sError = "" Then sError = sResultado
            Next
            If sError <> "" Then MsgBox(sError)
        End If

    End Sub

    ''' <summary>
    ''' Fills the Saidas of each recinto in rs from the table. rs is ByRef, so the updated recintos
    ''' reach the caller.
    ''' </summary>
    Private Sub Cargar_as_saidas_dos_recintos_da_BD(ByRef rs As Tipos_de_datos.Estructuras.Recintos_novos)

        Dim acceso As New Acceso_datos.Acceso_datos

        Dim i, j, nRexistros As Integer
        Dim saidas As Tipos_de_datos.Estructuras.Recinto_saidas
        Dim ds As DataSet
        Dim sError, sSQL As String
        Dim dr As DataRow


        nRexistros = 0
        i = 0


        acceso.conexion = _conexionP

        sSQL = "SELECT * FROM DB_SI_Saidas_dos_recintos"
        ' This first query only checks that the table can be read and has rows; the per-recinto
        ' queries below do the actual loading.
        ds = acceso.ejecuta_consulta(sSQL, sError)

        If sError = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                'primeiro consulto ds recintos
                If rs.Recintos Is Nothing = False Then

                    For j = 0 To rs.Recintos.Length - 1

                        ' One query per recinto, filtered by its ID_recinto and ordered by
                        ' Id_saida, so exits come back in the order they were numbered when saved.
                        sSQL = "SELECT * FROM DB_SI_Saidas_dos_recintos " & _
                               "WHERE Id_recinto = " & rs.Recintos(j).ID_recinto & _
                               " ORDER BY Id_saida"

                        ds = acceso.ejecuta_consulta(sSQL, sError)

                        If sError = "" Then
                            nRexistros = ds.Tables(0).Rows.Count

                            If nRexistros > 0 Then

                                ' ReDim without Preserve creates a new array for each recinto. The
                                ' array assigned to the previous recinto is therefore not
                                ' overwritten by this one.
                                ReDim saidas.saidas(nRexistros - 1)

                                i = 0
                                For Each dr In ds.Tables(0).Rows
                                    saidas.saidas(i).Id_recinto = funciones.funciones.obten_entero(dr.Item("Id_recinto"))
                                    saidas.saidas(i).Id_saida = funciones.funciones.obten_entero(dr.Item("Id_saida"))
                                    saidas.saidas(i).eSaida_tipo = funciones.funciones.obten_entero(dr.Item("eSaida_tipo"))
                                    saidas.saidas(i).iSaida_ocupacion_prevista = funciones.funciones.obten_entero(dr.Item("iSaida_ocupacion_prevista"))
                                    saidas.saidas(i).iSaida_ocupantes = funciones.funciones.obten_entero(dr.Item("iSaida_ocupantes"))
                                    ' The text fields and bE_porta go through fixNothing, and the
                                    ' numeric fields through obten_entero.
                                    saidas.saidas(i).sSaida_nome = funciones.funciones.fixNothing(dr.Item("sSaida_nome"))
                                    saidas.saidas(i).sSaida_tipo = funciones.funciones.fixNothing(dr.Item("sSaida_tipo"))
                                    saidas.saidas(i).bE_porta = funciones.funciones.fixNothing(dr.Item("bE_porta"))

                                    i += 1
                                Next

                                rs.Recintos(j).Saidas = saidas
                                ' After the loop, i equals the number of rows read, for example 2
                                ' for a recinto with two stored exits. Recintos without rows keep
                                ' their previous Saidas and count.
                                rs.Recintos(j).iNumero_de_salidas = i

                            End If
                        End If

                    Next

                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Ensures the form's "_datos" table exists. The table is named after Me.Name, so each form
    ''' using this code gets its own table.
    ''' </summary>
    Private Sub Crear_taboa_datos_DB_SI()

        Dim acceso As New Acceso_datos.Acceso_datos
        Dim ds As New DataSet
        Dim sError, sSQL As String

        acceso.conexion = _conexionP

        'Comprobase que existe o campo "Hai_dotacion_xeral". Se non, créase
        sSQL = "SELECT * FROM " & Me.Name & "_datos"

        ' A failed SELECT is taken as meaning the table is absent. In that case the whole table is
        ' created, not just the one column.
        ds = acceso.ejecuta_consulta(sSQL, sError)

        If sError <> "" Then

            'Hai que crear o campo "Hai_dotacion_xeral"
            sSQL = "CREATE TABLE " & Me.Name & "_datos (Numero_total_persoas_sectores INTEGER, Pos_sector_seleccionado INTEGER, Pos_sector_listado_seleccionado INTEGER, Posicion_porta_seleccionada INTEGER, Posicion_local_seleccionado INTEGER, Posicion_porta_de_evacuacion_seleccionada INTEGER, Posicion_escaleira_seleccionada INTEGER, Posicion_recinto_seleccionado INTEGER, Posicion_recinto_seleccionado2 INTEGER, Hai_dotacion_xeral BIT,  PRIMARY KEY (Numero_total_persoas_sectores))"
            sError = acceso.ejecuta_actualizacion(sSQL)

        End If
    End Sub
End Class
