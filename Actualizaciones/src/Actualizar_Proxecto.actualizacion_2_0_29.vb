Imports System.IO
Imports OleDb


Partial Public Class Actualizar_Proxecto

#Region "Declaracions"
#End Region

#Region "Actualizacions"

    ''' <summary>
    ''' Rebuilds the rooms, room exits, premises and equipment tables, then refills them from copies
    ''' read beforehand. Rows get ids numbered by their read order, and equipment is re-linked to
    ''' the new room or premises ids. Finally it records project version 2.0.29.
    ''' </summary>
    Private Function actualizacion_2_0_29() As mensaxe_actualizar_proxecto

        ' After each DROP TABLE, these DataSets hold the only copy of the old rows, so every
        ' re-insert and every name lookup below reads from them.
        Dim DS_rec As DataSet, DS_sai_rec As DataSet, DS_loc As DataSet
        Dim DS_dot As DataSet, DS_dot_xeral As DataSet
        Dim consulta As String, texto_erro As String, nome As String
        Dim texto_erro_sai As String, texto_erro_loc As String, texto_erro_dot As String
        Dim Drw_rec As DataRow, Drw_loc As DataRow
        Dim Drw_dot As DataRow
        Dim numero_rexistros_rec As Integer, numero_rexistros_sai_rec As Integer
        Dim numero_rexistros_loc As Integer, numero_rexistros_dot As Integer
        Dim i As Integer

        Dim resultado As mensaxe_actualizar_proxecto
        resultado = mensaxe_actualizar_proxecto.actualizacion_exitosa


        'Creando acceso a BD
        Dim conex_bd As OleDb.OleDbConnection

        ' Jet 4.0 opens the project file P_000001.mdb in the _ruta_proxecto folder. The folder and
        ' file name are joined with the platform separator.
        conex_bd = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" _
                                                                & "Data Source = " _
                                                                & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar _
                                                                & "P_000001.mdb")

        ' Every return path below passes acceso_bd to Cerrar_acceso_a_bd, so any new exit path
        ' must close it as well.
        Dim acceso_bd As New Acceso_datos.Acceso_datos()


        'Iniciando a -1 o número de rexistros en cada unha das táboas a actualizar
        numero_rexistros_rec = -1
        ' -1 marks a table that could not be read and was created empty. 0 marks a table that
        ' existed with no rows. The re-insert loops run only when the count is above 0.
        numero_rexistros_sai_rec = -1
        numero_rexistros_dot = -1

        'Comprobando que se realizou a consulta a BD sen problemas
        If Not conex_bd Is Nothing Then
            'Asignamos o acceso ao acceso a datos
            acceso_bd.conexion = conex_bd
            'Facemos a consulta de recintos existentes
            DS_rec = acceso_bd.ejecuta_consulta("SELECT * FROM DB_SI_recintos", texto_erro)

            'Comprobamos que non hubera erro  
            If texto_erro <> "" Then

                'Asumimos que a táboa non se creou e a creamos
                texto_erro = Func_2_0_29_Crear_taboa_DB_SI_Recintos(acceso_bd)

                'Comprobamos si se creou correctamente
                If texto_erro <> "" Then
                    Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_recintos en la base de datos P_0000001")
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion

                End If

            Else

                'A táboa de recintos existe, a version correcta dela terán todos os campos, así que obtemos número de rexistros e borramos a táboa
                numero_rexistros_rec = DS_rec.Tables(0).Rows.Count()

                'Borramos a táboa
                texto_erro = acceso_bd.ejecuta_actualizacion("DROP TABLE DB_SI_recintos")

                'Crea de novo a táboa
                If texto_erro = "" Then
                    texto_erro = Func_2_0_29_Crear_taboa_DB_SI_Recintos(acceso_bd)

                    'Comprobamos si se creou correctamente
                    If texto_erro <> "" Then
                        Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_recintos en la base de datos P_0000001")
                        resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion

                    End If
                Else
                    Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_recintos en la base de datos P_0000001")
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion

                End If

            End If


            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Facemos a consulta de saidas de recintos
            DS_sai_rec = acceso_bd.ejecuta_consulta("SELECT * FROM DB_SI_Saidas_dos_recintos", texto_erro_sai)

            'Comprobamos que non hubera erro  
            If texto_erro_sai <> "" Then

                'Asumimos que a táboa non se creou e a creamos
                texto_erro_sai = Func_2_0_29_Crear_taboa_DB_SI_saidas_dos_recintos(acceso_bd)

                'Comprobamos si se creou correctamente
                If texto_erro_sai <> "" Then
                    Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Saidas_dos_recintos en la base de datos P_0000001")
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion

                End If

            Else

                'A táboa de saidas de recintos existe, a version correcta dela terán todos os campos, así que obtemos número de rexistros e borramos a táboa
                numero_rexistros_sai_rec = DS_sai_rec.Tables(0).Rows.Count()

                'Borramos a táboa
                texto_erro_sai = acceso_bd.ejecuta_actualizacion("DROP TABLE DB_SI_Saidas_dos_recintos")

                ' The table is recreated only after the drop succeeds. If the drop fails, the old
                ' table stays in place and the failure is logged.
                If texto_erro_sai = "" Then

                    'Crea de novo a táboa
                    texto_erro_sai = Func_2_0_29_Crear_taboa_DB_SI_saidas_dos_recintos(acceso_bd)

                    'Comprobamos si se creou correctamente
                    If texto_erro_sai <> "" Then
                        Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Saidas_dos_recintos en la base de datos P_0000001")
                        resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion

                    End If
                Else
                    Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Saidas_dos_recintos en la base de datos P_0000001")
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion

                End If

            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Inserción de datos a las destas tablas
            nome = ""
            ' Rooms are re-inserted before their exits, because each exit row takes the new room
            ' id i that its room got in this pass.
            If numero_rexistros_rec > 0 Then

                'Pasamos por todos os rexistros obtidos na consulta ao recinto antigo recuperando da táboa de salidas os datos 
                'O primeiro bucle percorre o número de rexistros totais
                For i = 0 To numero_rexistros_rec - 1

                    'Obter datos para cubrir a consulta en recintos
                    Drw_rec = DS_rec.Tables(0).Rows(i)

                    'Guardamos o recinto de referencia
                    nome = funciones.funciones.FixNull(Drw_rec("Nome_recinto"))

                    'insercion a nova táboa de recintos
                    consulta = "INSERT INTO DB_SI_Recintos (Nome_recinto, bAltura_de_evacuacion, bSalvar_altura_de_2_m, dRecinto_lonxitude_max_DBSI, dRecinto_lonxitude_max_dos_recorridos_DBSI, dRecinto_lonxitude_max_dos_recorridos_proxecto, dRecinto_lonxitude_max_proxecto, dRecinto_m2_persoas, dRecinto_superficie, eRecinto_uso, eRecinto_zona_de_actividade, iNumero_de_salidas, iRecinto_mini_uso, iRecinto_num_persoas, sRecinto_mini_uso, sRecinto_uso, sRecinto_zona_de_actividade, ID_recinto, bChequeado) VALUES ('" & Replace(nome, "'", "''") & "', " _
                                    & Drw_rec("bAltura_de_evacuacion") & ", " _
                                    & Drw_rec("bSalvar_altura_de_2_m") & ", '" _
                                    & Drw_rec("dRecinto_lonxitude_max_DBSI") & "', '" _
                                    & Drw_rec("dRecinto_lonxitude_max_dos_recorridos_DBSI") & "', '" _
                                    & Drw_rec("dRecinto_lonxitude_max_dos_recorridos_proxecto") & "', '" _
                                    & Drw_rec("dRecinto_lonxitude_max_proxecto") & "', '" _
                                    & Drw_rec("dRecinto_m2_persoas") & "', '" _
                                    & Drw_rec("dRecinto_superficie") & "', " _
                                    & Drw_rec("eRecinto_uso") & ", " _
                                    & Drw_rec("eRecinto_zona_de_actividade") & ", " _
                                    & Drw_rec("iNumero_de_salidas") & ", " _
                                    & Drw_rec("iRecinto_mini_uso") & ", " _
                                    & Drw_rec("iRecinto_num_persoas") & ", '" _
                                    & Replace(Drw_rec("sRecinto_mini_uso").ToString(), "'", "''") & "', '" _
                                    & Replace(Drw_rec("sRecinto_uso").ToString(), "'", "''") & "', '" _
                                    & Replace(Drw_rec("sRecinto_zona_de_actividade").ToString(), "'", "''") & "', " _
                                    & i & ", " _
                                    & Drw_rec("bChequeado") & ")"


                    ' New ID_recinto is the row position in the old table, not the old id. With
                    ' three old rooms read in order, the new ids are 0, 1 and 2.
                    texto_erro = acceso_bd.ejecuta_actualizacion(consulta)
                    If texto_erro <> "" Then
                        Log.gardar_log("2.0.41 -> No se pudo guardar el recinto (" & nome & ") en la tabla DB_SI_Recintos da base de datos P_0000001")
                    End If

                    'Buscamos la salida asociada a este recinto
                    consulta = "SELECT * FROM DB_SI_Saidas_dos_recintos WHERE Nome_recinto = '" & Replace(nome, "'", "''") & "'"

                    'SAlidas de recintos
                    Dim Salidas_rec() As DataRow

                    ' Exits are matched to their room by name in the in-memory copy, because the
                    ' old exits table is already dropped. Quotes in the name are doubled because
                    ' the Select filter uses single-quoted literals. If two rooms share a name,
                    ' each room gets its own copy of every exit with that name.
                    Salidas_rec = DS_sai_rec.Tables(0).Select("Nome_recinto = '" & Replace(nome, "'", "''") & "'")

                    ' Select returns an empty array when a room has no exits, so the inner loop
                    ' then runs zero times.
                    If Not Salidas_rec Is Nothing Then

                        'Pasamos todos las salidas del recinto actual en el bucle anterior
                        For x As Integer = 0 To Salidas_rec.Length - 1

                            ' Id_saida restarts at 0 for every room. For example, room 1 with two
                            ' exits produces the pairs (Id_saida, Id_Recinto) = (0, 1) and (1, 1).
                            consulta = "INSERT INTO DB_SI_Saidas_dos_recintos (Id_saida, Id_Recinto, sSaida_nome, eSaida_tipo, iSaida_ocupacion_prevista, iSaida_ocupantes, sSaida_tipo) VALUES (" _
                                                & x & "," & i & ", '" _
                                                & Replace(Salidas_rec(x)("sSaida_nome").ToString(), "'", "''") & "', " _
                                                & Salidas_rec(x)("eSaida_tipo") & ", " _
                                                & Salidas_rec(x)("iSaida_ocupacion_prevista") & ", " _
                                                & Salidas_rec(x)("iSaida_ocupantes") & ", '" _
                                                & Replace(Salidas_rec(x)("sSaida_tipo").ToString(), "'", "''") & "')"

                            texto_erro_sai = acceso_bd.ejecuta_actualizacion(consulta)
                            If texto_erro_sai <> "" Then
                                Log.gardar_log("2.0.41 -> No se pudo guardar la salida (" & Salidas_rec(x)("sSaida_nome").ToString() & ") en la tabla DB_SI_Saidas_dos_recintos da base de datos P_0000001")
                            End If

                        Next

                    End If


                Next

            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Consulta a locais
            numero_rexistros_loc = -1
            ' The premises table gets the same read, drop and recreate sequence as rooms, with its
            ' own -1 marker.
            DS_loc = acceso_bd.ejecuta_consulta("SELECT * FROM DB_SI_locais", texto_erro_loc)

            'Comprobamos que non hubera erro  
            If texto_erro_loc <> "" Then

                'Asumimos que a táboa non se creou e a creamos
                texto_erro_loc = Func_2_0_29_Crear_taboa_DB_SI_locais(acceso_bd)

                'Comprobamos si se creou correctamente
                If texto_erro_loc <> "" Then
                    Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_locais en la base de datos P_0000001")
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If

            Else
                'A táboa de locais existe, a version correcta dela terán todos os campos, así que obtemos número de rexistros e borramos a táboa
                numero_rexistros_loc = DS_loc.Tables(0).Rows.Count()

                'Borramos a táboa
                texto_erro_loc = acceso_bd.ejecuta_actualizacion("DROP TABLE DB_SI_locais")

                If texto_erro_loc = "" Then
                    'Crea de novo a táboa
                    texto_erro_loc = Func_2_0_29_Crear_taboa_DB_SI_locais(acceso_bd)

                    'Comprobamos si se creou correctamente
                    If texto_erro_loc <> "" Then
                        Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_locais en la base de datos P_0000001")
                        resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                    End If
                Else
                    Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_locais en la base de datos P_0000001")
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If

            End If

            ' New ID_local is also the row position, starting at 0. Equipment is re-linked later
            ' by name against these same rows.
            If texto_erro_loc = "" AndAlso numero_rexistros_loc > 0 Then

                'Inserción de locais
                For i = 0 To numero_rexistros_loc - 1

                    'Obter datos para cubrir a consulta en locais
                    Drw_loc = DS_loc.Tables(0).Rows(i)

                    'insercion
                    consulta = "INSERT INTO DB_SI_Locais (Nome_local, Cumpre_condicions_local, eClasificacion_local," & _
                               "eResistencia_local, eTamano_local, eUso_local, posicion_local, sClasificacion_local," & _
                               " sResistencia_local, sTamano_local, sUso_local, Tempo_local, ID_local, bChequeado)" & _
                               " VALUES ('" & Replace(Drw_loc("Nome_local").ToString(), "'", "''") & "', " _
                                & Drw_loc("Cumpre_condicions_local") & ", " _
                                & Drw_loc("eClasificacion_local") & ", " _
                                & Drw_loc("eResistencia_local") & ", " _
                                & Drw_loc("eTamano_local") & ", " _
                                & Drw_loc("eUso_local") & ", " _
                                & Drw_loc("posicion_local") & ", '" _
                                & Replace(Drw_loc("sClasificacion_local").ToString(), "'", "''") & "'," _
                                & " '" & Replace(Drw_loc("sResistencia_local").ToString(), "'", "''") & "'," _
                                & " '" & Replace(Drw_loc("sTamano_local").ToString(), "'", "''") & "'," _
                                & " '" & Replace(Drw_loc("sUso_local").ToString(), "'", "''") & "'," _
                                & " '" & Drw_loc("Tempo_local") & "', " _
                                & i & ", " _
                                & Drw_loc("bChequeado") & ")"


                    texto_erro_loc = acceso_bd.ejecuta_actualizacion(consulta)
                    If texto_erro_loc <> "" Then
                        Log.gardar_log("2.0.41 -> No se pudo guardar el local (" & Drw_loc("Nome_local").ToString() & ") en la tabla DB_SI_Locais da base de datos P_0000001")
                    End If

                Next

            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Consultas e inserción de dotacions
            'Consulta as dotacions
            consulta = "SELECT * FROM DB_SI_Dotacions WHERE sNome_dotacion <> 'Xeral'"
            ' The Xeral equipment row is read apart from the others, because it is re-inserted
            ' with the fixed ID_dotacion 0.
            DS_dot = acceso_bd.ejecuta_consulta(consulta, texto_erro_dot)

            'Consulta a dotación Xeral
            consulta = "SELECT * FROM DB_SI_Dotacions WHERE sNome_dotacion = 'Xeral'"
            ' Both queries write texto_erro_dot, so the check below sees the result of this second
            ' query.
            DS_dot_xeral = acceso_bd.ejecuta_consulta(consulta, texto_erro_dot)

            'Comprobamos que non hubera erro  
            If texto_erro_dot <> "" Then

                'Asumimos que a táboa non se creou e a creamos
                texto_erro_dot = Func_2_0_29_Crear_taboa_DB_SI_dotacions(acceso_bd)

                'Comprobamos si se creou correctamente
                If texto_erro_dot <> "" Then
                    Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Dotacions en la base de datos P_0000001")
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion

                End If

            Else

                'A táboa de dotacións existe, a version correcta dela terá todos os campos, así que obtemos número de rexistros e borramos a táboa
                numero_rexistros_dot = DS_dot.Tables(0).Rows.Count()

                'Borramos a táboa
                consulta = "DROP TABLE DB_SI_Dotacions"
                texto_erro_dot = acceso_bd.ejecuta_actualizacion(consulta)

                'Crea de novo a táboa
                texto_erro_dot = Func_2_0_29_Crear_taboa_DB_SI_dotacions(acceso_bd)

                'Comprobamos si se creou correctamente
                If texto_erro_dot = "" Then
                    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    'Inserción da dotación xeral
                    'Comprobamos si a dotación xeral existe
                    If DS_dot_xeral.Tables(0).Rows.Count() > 0 Then
                        'Escribimos as instruccions
                        Drw_dot = DS_dot_xeral.Tables(0).Rows(0)

                        'Insercion de dotacions
                        consulta = "INSERT INTO DB_SI_Dotacions (ID_dotacion, sNome_dotacion, dAltura_de_evacuacion_ascendente, dAltura_de_evacuacion_descendente, dSuperficie, eAscensor_de_emergencia, eBocas_de_incendio, eColumna_seca, eExtintor_portatil, eHidrantes_exteriores, eInstalacion_automatica_extincion, eSistema_alarma, eSistema_deteccion, eSistema_deteccion_y_alarma, eTipo_dotacion, eUso_previsto, sTipo_dotacion, sUso_previsto, ID_recinto, ID_local) VALUES (0, '" _
                                    & Replace(Drw_dot("sNome_dotacion").ToString(), "'", "''") & "', '" _
                                    & Drw_dot("dAltura_de_evacuacion_ascendente") & "', '" _
                                    & Drw_dot("dAltura_de_evacuacion_descendente") & "', '" _
                                    & Drw_dot("dSuperficie") & "', " _
                                    & Drw_dot("eAscensor_de_emergencia") & ", " _
                                    & Drw_dot("eBocas_de_incendio") & ", " _
                                    & Drw_dot("eColumna_seca") & ", " _
                                    & Drw_dot("eExtintor_portatil") & ", " _
                                    & Drw_dot("eHidrantes_exteriores") & ", " _
                                    & Drw_dot("eInstalacion_automatica_extincion") & ", " _
                                    & Drw_dot("eSistema_alarma") & ", " _
                                    & Drw_dot("eSistema_deteccion") & ", " _
                                    & Drw_dot("eSistema_deteccion_y_alarma") & ", " _
                                    & Drw_dot("eTipo_dotacion") & ", " _
                                    & Drw_dot("eUso_previsto") & ", '" _
                                    & Replace(Drw_dot("sTipo_dotacion").ToString(), "'", "''") & "', '" _
                                    & Replace(Drw_dot("sUso_previsto").ToString(), "'", "''") & "', " _
                                    & Drw_dot("ID_recinto") & ", " _
                                    & Drw_dot("ID_local") & ")"

                        ' Xeral keeps its stored ID_recinto and ID_local as they are. Only the
                        ' other equipment rows are re-linked.
                        texto_erro_dot = acceso_bd.ejecuta_actualizacion(consulta)

                    End If

                    Dim id_recinto As Integer, id_local As Integer
                    Dim nome_dotacion As String

                    ' -1 means not linked. The room link is checked first, and the premises link
                    ' is checked only when the room id is -1.
                    id_recinto = -1
                    id_local = -1
                    nome_dotacion = ""

                    'Facemos o resto das dotacions
                    'Avisa indica si se atopou o recinto ou local ao que está asociada a dotación
                    Dim avisa As Boolean = False
                    ' avisa is set to False before each search and turns True only when a matching
                    ' name is found.
                    Dim nome_recinto As String = "", nome_local As String = ""

                    'Pasamos por todos os rexistros obtidos
                    For i = 0 To numero_rexistros_dot - 1

                        'Obter datos para cubrir a consulta en Dotacions
                        Drw_dot = DS_dot.Tables(0).Rows(i)

                        'Registramos si está asociado a un recinto ou a un local
                        id_recinto = funciones.funciones.obten_entero(Drw_dot("ID_recinto"))
                        id_local = funciones.funciones.obten_entero(Drw_dot("ID_local"))

                        'Guardamos o nome da dotacións para sua posterior obtencion de id
                        nome_dotacion = funciones.funciones.FixNull(Drw_dot("sNome_dotacion"))

                        'Si o id de recinto é distinto de menos un, indicamos que está agregado a un recinto
                        If id_recinto <> -1 Then

                            'Imos comprobar si o ID do recinto é correcto
                            avisa = False
                            'Pasamos por todos os rexistros de recinto obtendo o anterior id e buscando o novo
                            For j As Integer = 0 To numero_rexistros_rec - 1
                                'Obter o nome a partir da ID
                                nome_recinto = funciones.funciones.FixNull(DS_rec.Tables(0).Rows(j)("Nome_recinto"))

                                'Comprobamos si se trata do mesmo recinto
                                If nome_dotacion = nome_recinto Then
                                    'Buscamos a nova ID do recinto
                                    avisa = True
                                    ' An equipment row stays linked to a room only if its own name
                                    ' equals the name of a room in the old data. The new id is
                                    ' then looked up by that name in the rebuilt table. For
                                    ' example, equipment "Cociña" with old ID_recinto 7 gets the
                                    ' new id of the room "Cociña".
                                    id_recinto = Func_2_0_29_Obtener_Id_recinto(acceso_bd, nome_dotacion)
                                    Exit For
                                End If

                            Next

                            'Si non se atopou acción resetear id_recinto
                            If avisa = False Then
                                ' If no room has the equipment's name, the link is cleared. This
                                ' also happens for every row when the rooms table was missing,
                                ' because its count of -1 makes the search loop run zero times.
                                id_recinto = -1
                            End If

                        ElseIf id_local <> -1 Then

                            'Imos comprobar si o ID do local é correcto
                            avisa = False
                            'Pasamos por todos os rexistros de local obtendo o anterior id e buscando o novo
                            For j As Integer = 0 To numero_rexistros_loc - 1
                                'Obter o nome a partir da ID
                                nome_local = funciones.funciones.FixNull(DS_loc.Tables(0).Rows(j)("Nome_local"))

                                'Comprobamos si se trata do mesmo local
                                If nome_dotacion = nome_local Then
                                    'Buscamos a nova ID do local
                                    avisa = True
                                    ' Same name rule as rooms: the equipment name must equal a
                                    ' premises name in the old data.
                                    id_local = Func_2_0_29_Obtener_Id_local(acceso_bd, nome_dotacion)
                                    Exit For
                                End If

                            Next

                            'Si non se atopou acción resetear id_local
                            If avisa = False Then
                                ' If no premises has the name, or the premises table was missing
                                ' (count -1), the link is cleared.
                                id_local = -1
                            End If

                        End If

                        'insercion
                        consulta = "INSERT INTO DB_SI_Dotacions (ID_dotacion, sNome_dotacion, dAltura_de_evacuacion_ascendente, dAltura_de_evacuacion_descendente, dSuperficie, eAscensor_de_emergencia, eBocas_de_incendio, eColumna_seca, eExtintor_portatil, eHidrantes_exteriores, eInstalacion_automatica_extincion, eSistema_alarma, eSistema_deteccion, eSistema_deteccion_y_alarma, eTipo_dotacion, eUso_previsto, sTipo_dotacion, sUso_previsto, ID_recinto, ID_local) VALUES (" _
                                & i + 1 & ", '" _
                                & Replace(Drw_dot("sNome_dotacion").ToString(), "'", "''") & "', '" _
                                & Drw_dot("dAltura_de_evacuacion_ascendente") & "', '" _
                                & Drw_dot("dAltura_de_evacuacion_descendente") & "', '" _
                                & Drw_dot("dSuperficie") & "', " _
                                & Drw_dot("eAscensor_de_emergencia") & ", " _
                                & Drw_dot("eBocas_de_incendio") & ", " _
                                & Drw_dot("eColumna_seca") & ", " _
                                & Drw_dot("eExtintor_portatil") & ", " _
                                & Drw_dot("eHidrantes_exteriores") & ", " _
                                & Drw_dot("eInstalacion_automatica_extincion") & ", " _
                                & Drw_dot("eSistema_alarma") & ", " _
                                & Drw_dot("eSistema_deteccion") & ", " _
                                & Drw_dot("eSistema_deteccion_y_alarma") & ", " _
                                & Drw_dot("eTipo_dotacion") & ", " _
                                & Drw_dot("eUso_previsto") & ", '" _
                                & Replace(Drw_dot("sTipo_dotacion").ToString(), "'", "''") & "', '" _
                                & Replace(Drw_dot("sUso_previsto").ToString(), "'", "''") & "', " _
                                & id_recinto & ", " _
                                & id_local & ")"

                        ' Non-Xeral equipment gets ID_dotacion i + 1, so it never collides with
                        ' Xeral's 0. Three rows become 1, 2 and 3.
                        texto_erro_dot = acceso_bd.ejecuta_actualizacion(consulta)

                        'Xeramos unha entrada no log para indicar os erros
                        If Not texto_erro_dot = "" Then
                            ' A failed equipment insert is logged with its name, and the loop goes
                            ' on with the next row.
                            Log.gardar_log("2.0.41 -> No se pudo guardar la dotacion (" _
                            & Drw_dot("sNome_dotacion") & ") en la tabla DB_SI_Dotacions da base de datos P_0000001")
                        End If

                    Next

                Else
                    ' Reached when recreating DB_SI_Dotacions returns an error. None of the old
                    ' equipment rows are re-inserted in that case.
                    Log.gardar_log("2.0.41 -> No se pudo borrar la tabla DB_SI_Dotacions en la base de datos P_0000001")
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion

                End If

            End If

        Else
            Log.gardar_log("2.0.41 -> 2.0.29 - Non se puido acceder a base de datos do proxecto")
            Cerrar_acceso_a_bd(acceso_bd)
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        ' The version is written only after all four tables have been processed. If writing it
        ' fails, the connection is closed before returning failure.
        If actualizar_version_do_proxecto("2.0.29") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Cerrar_acceso_a_bd(acceso_bd)
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Cerrar_acceso_a_bd(acceso_bd)

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa

    End Function

#End Region '/#Region "Actualizacions"

End Class
