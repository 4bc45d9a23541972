' Upgrades a project database to version 2.0.30 by rewriting five tables of the Jet file
' P_000001.mdb in place. Each table is read into a DataSet, emptied or dropped and recreated, and
' its rows are inserted again with remapped values. The HS3 ventilated-openings table gets its
' local-use code and text remapped, and the stair and evacuation-door tables are renumbered so
' Posicion runs 0, 1, 2 in their old order. The evacuation-elements table is then split into
' stair-linked, door-linked and unlinked rows, deduplicated by name, relinked by name to the new
' stair and door positions, and rebuilt with renamed columns. The stair and door steps must run
' before the element step, because the element links read the renumbered Posicion values.
Imports OleDb
Imports funciones.funciones
Imports Log
Imports Acceso_datos

Partial Public Class Actualizar_Proxecto
#Region "creando nova version"
#Region "VERSION 2.0.30"
    ''' <summary>
    ''' Each step checks the error text returned by Acceso_datos, where an empty string means
    ''' success. Step failures are logged and assigned to the function name, but the value finally
    ''' returned is decided only by the version stamp at the end.
    ''' </summary>
    Private Function actualizacion_2_0_30() As mensaxe_actualizar_proxecto
        Dim Acceso As Acceso_datos.Acceso_datos
        Dim conn_proxecto As OleDbConnection
        Dim db_entorno_HSIII As DataSet
        Dim db_esc As DataSet
        Dim db_port1 As DataSet
        Dim db_elemen_ev As DataSet
        Dim db_elemen_ev1 As DataSet
        Dim db_elemen_ev2 As DataSet
        Dim ID_elemen_ev As String = ""
        Dim ID_elemen_ev1 As String = ""
        Dim ID_elemen_ev2 As String = ""

        Dim respostaConsulta As String = ""
        Dim nova_consulta As String = ""
        Dim nova_consulta_port As String = ""
        Dim strError As String = ""
        Dim instruccionSQL As String
        Dim resposta_actualizacion As String
        Dim n_elem_esc_antigo As Integer
        Dim n_esc_antigo As Integer
        Dim n_port_antigo As Integer
        Dim n_elem_esc1_antigo As Integer
        Dim n_elem_port1_antigo As Integer
        Dim n_elemen_ev As Integer = -1

        Dim ano_hs3_0301 As Integer
        Dim row_0302 As DataRow
        Dim n_obs_0302 As Integer
        Dim row_esc As DataRow
        Dim row_port As DataRow
        Dim item As Integer
        Dim item_elemen_ev As Integer
        Dim item_esc As Integer
        Dim item_porta As Integer
        Dim S_elemento_de_evacuacion As Double
        Dim row_elemen_ev As DataRow
        Dim si_consultar_si_existe As Boolean
        Dim toRemove_port As Integer
        Dim item2 As Integer
        Dim nome_port1 As String
        Dim si_consultar_port1 As Boolean
        Dim FieldID As Integer
        Dim S_elemento_de_evacuacion1 As Double
        Dim S_elemento_de_evacuacion2 As Double

        actualizacion_2_0_30 = mensaxe_actualizar_proxecto.actualizacion_exitosa
        ' The project folder and file name are joined with the platform separator. The connection
        ' is handed to Acceso below, which runs every query of this update on it, and it is closed
        ' once at the end.
        conn_proxecto = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")


        Acceso = New Acceso_datos.Acceso_datos
        n_elem_esc_antigo = -1

        Acceso.conexion = conn_proxecto

        'actualizar táboa de entorno DB_HS3_locais_aberturas_ventiladas
        db_entorno_HSIII = Acceso.ejecuta_consulta("SELECT * FROM DB_HS3_locais_aberturas_ventiladas", respostaConsulta)

        ' A non-empty respostaConsulta means the read failed, so the table is left untouched and
        ' the update moves on to the stairs.
        If respostaConsulta = "" Then

            n_obs_0302 = db_entorno_HSIII.Tables(0).Rows.Count
            If n_obs_0302 > 0 Then

                ' From here on the rows exist only in db_entorno_HSIII. If the DELETE reports an
                ' error, nothing is reinserted and the existing rows stay in the table.
                resposta_actualizacion = Acceso.ejecuta_actualizacion("DELETE * FROM DB_HS3_locais_aberturas_ventiladas")
                If resposta_actualizacion = "" Then

                    ' Rows are reinserted in the order the SELECT returned them, and iposicion and
                    ' both IDs are copied as stored rather than renumbered.
                    For item = 0 To n_obs_0302 - 1

                        row_0302 = db_entorno_HSIII.Tables(0).Rows(item)

                        ' ano_hs3_0301 holds the old use code and strError the old use text. Both
                        ' feed the remap below, and every other column is copied unchanged.
                        ano_hs3_0301 = obten_entero(row_0302("eUso_local"))
                        strError = FixNull(row_0302("sUso_local"))

                        ' These defaults apply when no branch overwrites them, so a stored code of
                        ' 7 or more other than 15 ends up as 0 with the text Dormitorios; for
                        ' example, code 9 becomes 0.
                        Dim IUso_local_0202 As Integer = 0
                        Dim StrUso_local_0202 As String = "Dormitorios"
                        Select Case ano_hs3_0301
                            ' Code 1 becomes 6 unless the stored text is exactly Sala de estar e
                            ' comedores, in which case it stays 1. The text is set to Almacenes de
                            ' residuos either way.
                            Case 1
                                StrUso_local_0202 = "Almacenes de residuos"
                                If Not strError = "Sala de estar e comedores" Then
                                    IUso_local_0202 = 6
                                Else
                                    IUso_local_0202 = ano_hs3_0301
                                End If

                            ' Code 2 becomes 5 unless the stored text is exactly Aseos e cuartos
                            ' de baño, which keeps 2. In both cases the text is replaced by
                            ' Aparcamientos e garajes.
                            Case 2
                                StrUso_local_0202 = "Aparcamientos e garajes"
                                If Not strError = "Aseos e cuartos de baño" Then
                                    IUso_local_0202 = 5
                                Else
                                    IUso_local_0202 = ano_hs3_0301
                                End If
                            ' Code 15 becomes 4 unless the text already equals Trasteros e sus
                            ' zonas comunes ignoring case, which keeps 15. Either way the text is
                            ' rewritten to that spelling.
                            Case 15
                                StrUso_local_0202 = "Trasteros e sus zonas comunes"
                                If Not strError.ToLower = StrUso_local_0202.ToLower Then
                                    IUso_local_0202 = 4
                                Else
                                    IUso_local_0202 = ano_hs3_0301
                                End If
                            ' Both branches give 3 here, so only the text changes, to Cocinas.
                            Case 3
                                StrUso_local_0202 = "Cocinas"
                                If Not strError.ToLower = StrUso_local_0202.ToLower Then
                                    IUso_local_0202 = 3
                                Else
                                    IUso_local_0202 = ano_hs3_0301
                                End If
                                'la ordenación del 0302 es la misma que la del 0201 y 0202.

                            Case Else
                                ' Codes below 7 not handled above, such as 0, 4, 5, 6 or
                                ' negatives, keep both their code and their stored text.
                                If ano_hs3_0301 < 7 Then
                                    IUso_local_0202 = ano_hs3_0301
                                    StrUso_local_0202 = strError
                                End If

                        End Select

                        'actualizar tabla con los nuevos datos
                        instruccionSQL = "INSERT INTO DB_HS3_locais_aberturas_ventiladas " & _
                        "(iposicion, sNome_local, bCheckeado, bTipo_abertura_01, bTipo_abertura_02, bTipo_abertura_03, bTipo_abertura_04, " & _
                        "dArea_DBHS3_01, dArea_DBHS3_02, dArea_DBHS3_03, dArea_DBHS3_04, " & _
                        "dArea_proyecto_01, dArea_proyecto_02, dArea_proyecto_03, dArea_proyecto_04, " & _
                        "dQv_01, dQv_02, dQv_04, dQva_01, dQve_02, dQvp_03, " & _
                        "sTipo_abertura_01, sTipo_abertura_02, sTipo_abertura_03, sTipo_abertura_04, eUso_local, ID_local, ID_local_HS3, " & _
                        "sUso_local) VALUES (" & row_0302("iposicion") & ", '" & texto_sql(row_0302("sNome_local")) & "', " & row_0302("bCheckeado") & _
                        ", " & row_0302("bTipo_abertura_01") & ", " & row_0302("bTipo_abertura_02") & ", " & row_0302("bTipo_abertura_03") & _
                        ", " & row_0302("bTipo_abertura_04") & ", '" & texto_sql(row_0302("dArea_DBHS3_01")) & "', '" & texto_sql(row_0302("dArea_DBHS3_02")) & _
                        "', '" & texto_sql(row_0302("dArea_DBHS3_03")) & "', '" & texto_sql(row_0302("dArea_DBHS3_04")) & "', '" & texto_sql(row_0302("dArea_proyecto_01")) & _
                        "', '" & texto_sql(row_0302("dArea_proyecto_02")) & "', '" & texto_sql(row_0302("dArea_proyecto_03")) & "', '" & texto_sql(row_0302("dArea_proyecto_04")) & _
                        "', '" & texto_sql(row_0302("dQv_01")) & "', '" & texto_sql(row_0302("dQv_02")) & "', '" & texto_sql(row_0302("dQv_04")) & "', '" & texto_sql(row_0302("dQva_01")) & _
                        "', '" & texto_sql(row_0302("dQve_02")) & "', '" & texto_sql(row_0302("dQvp_03")) & "', '" & texto_sql(row_0302("sTipo_abertura_01")) & "', '" & texto_sql(row_0302("sTipo_abertura_02")) & _
                        "', '" & texto_sql(row_0302("sTipo_abertura_03")) & "', '" & texto_sql(row_0302("sTipo_abertura_04")) & "', " & IUso_local_0202 & _
                        ", " & row_0302("ID_local") & ", " & row_0302("ID_local_HS3") & ", '" & texto_sql(StrUso_local_0202) & "')"
                        ' An exception here is logged and the loop goes on. Since the table
                        ' was already emptied, a row that fails to insert is not restored.
                        Try
                            ' The error text returned here is stored but not examined; only thrown
                            ' exceptions reach the log.
                            respostaConsulta = Acceso.ejecuta_actualizacion(instruccionSQL)

                        Catch ex As Exception
                            Me.Log.gardar_log("2.0.30 -> No se pudo insertar un registro en DB_HS3_locais_aberturas_ventiladas: " & ex.Message)
                        End Try
                    Next
                End If
            End If
        End If

        'actualizo todas las escaleras
        n_elem_esc1_antigo = -1
        n_elem_port1_antigo = -1
        n_esc_antigo = -1
        n_port_antigo = -1
        ' nova_consulta receives the error text, and a non-empty value is treated as the table not
        ' existing, so it is created empty with nothing to copy. ORDER BY Posicion fixes the order
        ' used for renumbering below.
        db_esc = Acceso.ejecuta_consulta("SELECT * FROM DB_SI_Escaleiras ORDER BY Posicion", nova_consulta)
        If Not nova_consulta = "" Then
            nova_consulta = Func_2_0_30_Crear_taboa_DB_SI_Escaleiras(Acceso)
            If Not nova_consulta = "" Then

                Me.Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Escaleiras en la base de datos P_0000001")

                actualizacion_2_0_30 = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
        Else

            ' The count is taken before the DROP. After the drop, the old stair rows exist only in
            ' db_esc, which the DataSet keeps once the table is gone.
            n_elem_esc_antigo = db_esc.Tables(0).Rows.Count
            'elimino taboa
            nova_consulta = Acceso.ejecuta_actualizacion("DROP TABLE DB_SI_Escaleiras")

            ' If the DROP fails, the table is not recreated and nova_consulta keeps the DROP
            ' error, which also stops the reinsert loop below.
            If nova_consulta = "" Then
                nova_consulta = Func_2_0_30_Crear_taboa_DB_SI_Escaleiras(Acceso)
                If Not nova_consulta = "" Then

                    Me.Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Escaleiras en la base de datos P_0000001")


                    actualizacion_2_0_30 = mensaxe_actualizar_proxecto.fallo_na_actualizacion

                End If
            Else
                Me.Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Escaleiras en la base de datos P_0000001")


                actualizacion_2_0_30 = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            ' Rows are reinserted only when recreation succeeded and there was at least one row.
            If nova_consulta = "" AndAlso n_elem_esc_antigo > 0 Then

                For item_esc = 0 To n_elem_esc_antigo - 1

                    'nova consulta
                    row_esc = db_esc.Tables(0).Rows(item_esc)
                    ' Posicion comes from the loop index rather than the old value, so old
                    ' positions 2, 5 and 9 become 0, 1 and 2 in the same order. The element step
                    ' later links to these new values.
                    instruccionSQL = "INSERT INTO DB_SI_Escaleiras (Nome_escaleira, eUso_previsto, eAltura_de_evacuacion, " & _
                    "eProteccion_minima_proxecto, eTipo_de_evacuacion, Posicion, sUso_previsto, sAltura_de_evacuacion, " & _
                    "sProteccion_minima_proxecto, sTipo_de_evacuacion, sProteccion_minima_DBSI) VALUES ('" & _
                    texto_sql(row_esc("Nome_escaleira")) & "', " & _
                    row_esc("eUso_previsto") & ", " & _
                    row_esc("eAltura_de_evacuacion") & ", " & _
                    row_esc("eProteccion_minima_proxecto") & ", " & _
                    row_esc("eTipo_de_evacuacion") & ", " & _
                    item_esc & ", '" & _
                    texto_sql(row_esc("sUso_previsto")) & "', '" & _
                    texto_sql(row_esc("sAltura_de_evacuacion")) & "', '" & _
                    texto_sql(row_esc("sProteccion_minima_proxecto")) & "', '" & _
                    texto_sql(row_esc("sTipo_de_evacuacion")) & "', '" & _
                    texto_sql(row_esc("sProteccion_minima_DBSI")) & "')"
                    ' Each insert overwrites nova_consulta. Whatever it holds after the loop is
                    ' replaced when stairs are re-read at the element step.
                    nova_consulta = Acceso.ejecuta_actualizacion(instruccionSQL)

                Next

            End If
        End If
        'fin actualizar escaleiras

        'actualizo todas las portas de evacuacion
        n_port_antigo = -1
        ' Same pattern as the stairs: a failed read creates an empty table, while a successful one
        ' drops, recreates and reinserts.
        db_port1 = Acceso.ejecuta_consulta("SELECT * FROM DB_SI_Portas_de_evacuacion ORDER BY posicion", nova_consulta_port)
        If Not nova_consulta_port = "" Then
            'non existe a táboa. creoa
            nova_consulta_port = Func_2_0_30_Crear_taboa_DB_SI_Portas_de_evacuacion(Acceso)
            If Not nova_consulta_port = "" Then

                Me.Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001")


                actualizacion_2_0_30 = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If

        Else
            ' The count is taken before the DROP, so the loop below works from the in-memory copy
            ' in db_port1.
            n_port_antigo = db_port1.Tables(0).Rows.Count
            nova_consulta_port = Acceso.ejecuta_actualizacion("DROP TABLE DB_SI_Portas_de_evacuacion")


            If nova_consulta_port = "" Then
                'creamos la nova taboa
                nova_consulta_port = Func_2_0_30_Crear_taboa_DB_SI_Portas_de_evacuacion(Acceso)

                If Not nova_consulta_port = "" Then

                    Me.Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001")


                    actualizacion_2_0_30 = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If
            Else
                Me.Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001")


                actualizacion_2_0_30 = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If

            If nova_consulta_port = "" AndAlso n_port_antigo > 0 Then

                For item_porta = 0 To n_port_antigo - 1
                    row_port = db_port1.Tables(0).Rows(item_porta)

                    ' Posicion is again the loop index, renumbering doors 0 to n-1 in their old
                    ' posicion order; the other columns are copied under the same names.
                    instruccionSQL = "INSERT INTO DB_SI_Portas_de_evacuacion " & _
                    "(Nome_porta_de_evacuacion, " & _
                    "eNum_persoas_porta_de_evacuacion, " & _
                    "eTipo_porta_de_evacuacion, " & _
                    "eTipo_de_manobra_porta_de_evacuacion, " & _
                    "bAbre_no_sentido_da_evacuacion, " & _
                    "bCumpre_requisitos, " & _
                    "sNum_persoas_porta_de_evacuacion, " & _
                    "sTipo_porta_de_evacuacion, " & _
                    "sTipo_de_manobra_porta_de_evacuacion, " & _
                    " Posicion) VALUES ('" & _
                    texto_sql(row_port("Nome_porta_de_evacuacion")) & "', " & _
                    row_port("eNum_persoas_porta_de_evacuacion") & ", " & _
                    row_port("eTipo_porta_de_evacuacion") & ", " & _
                    row_port("eTipo_de_manobra_porta_de_evacuacion") & ", " & _
                    row_port("bAbre_no_sentido_da_evacuacion") & ", " & _
                    row_port("bCumpre_requisitos") & ", '" & _
                    texto_sql(row_port("sNum_persoas_porta_de_evacuacion")) & "', '" & _
                    texto_sql(row_port("sTipo_porta_de_evacuacion")) & "', '" & _
                    texto_sql(row_port("sTipo_de_manobra_porta_de_evacuacion")) & "', " & _
                    item_porta & ")"
                    nova_consulta_port = Acceso.ejecuta_actualizacion(instruccionSQL)

                Next
            End If
        End If
        'fin actualizar portas

        'actualizar tabla de elementos de evacuacion (tres consultas diferentes)
        db_elemen_ev = Acceso.ejecuta_consulta("SELECT * FROM DB_SI_Elementos_de_evacuacion WHERE ID_escaleira > -1", ID_elemen_ev1)
        ' The three filters split the elements by link: stair-linked (previous query), door-linked
        ' (this one) and unlinked (next). A row with both IDs above -1 falls in both of the first
        ' two sets. A row matching none of them, for instance one with a NULL ID or an ID below
        ' -1, is in no set and is not carried into the rebuilt table.
        db_elemen_ev1 = Acceso.ejecuta_consulta("SELECT * FROM DB_SI_Elementos_de_evacuacion WHERE ID_porta > -1", ID_elemen_ev2)
        db_elemen_ev2 = Acceso.ejecuta_consulta("SELECT * FROM DB_SI_Elementos_de_evacuacion WHERE ID_escaleira = -1 AND ID_porta = -1", ID_elemen_ev)
        ' Stairs and doors are read again, now with their new 0-based Posicion values, so the
        ' elements can be relinked to them by name.
        db_esc = Acceso.ejecuta_consulta("SELECT * FROM DB_SI_Escaleiras", nova_consulta)
        db_port1 = Acceso.ejecuta_consulta("SELECT * FROM DB_SI_Portas_de_evacuacion", nova_consulta_port)

        ' Each error string belongs to a different query: ID_elemen_ev1 to the stair-linked set,
        ' ID_elemen_ev to the unlinked set and ID_elemen_ev2 to the door-linked set. A failed read
        ' counts as zero rows.
        If ID_elemen_ev1 = "" Then
            n_elem_esc1_antigo = db_elemen_ev.Tables(0).Rows.Count
        Else
            n_elem_esc1_antigo = 0
        End If

        If ID_elemen_ev = "" Then
            n_elemen_ev = db_elemen_ev2.Tables(0).Rows.Count
        Else
            n_elemen_ev = 0

        End If

        If ID_elemen_ev2 = "" Then
            n_elem_port1_antigo = db_elemen_ev1.Tables(0).Rows.Count
        Else
            n_elem_port1_antigo = 0

        End If

        If nova_consulta = "" Then
            n_esc_antigo = db_esc.Tables(0).Rows.Count
        Else
            n_esc_antigo = 0
        End If

        If nova_consulta_port = "" Then
            n_port_antigo = db_port1.Tables(0).Rows.Count
        Else
            n_port_antigo = 0
        End If


        ' With no stairs, every stair-linked element is discarded in the Else branch; otherwise
        ' the set is deduplicated and then relinked.
        If n_esc_antigo > 0 Then

            If n_elem_esc1_antigo > 0 Then

                si_consultar_si_existe = False
                item2 = 0
                nome_port1 = ""
                si_consultar_si_existe = False

                ' Removes later rows that share the current row's name, one per pass. After a
                ' removal item2 is not advanced, so the same name is checked again. For example,
                ' names A, B, A, A lose index 2 twice, leaving A, B, and only then does item2 move
                ' on.
                While item2 < n_elem_esc1_antigo

                    'preguntar si esta repetido nese mismo ID
                    nome_port1 = db_elemen_ev.Tables(0).Rows(item2).Item("Nome_elemento_de_evacucion")

                    ' The scan only looks after item2, so the first occurrence of each name is the
                    ' one kept.
                    For C As Integer = item2 + 1 To n_elem_esc1_antigo - 1
                        If nome_port1 = db_elemen_ev.Tables(0).Rows(C).Item("Nome_elemento_de_evacucion") Then
                            db_elemen_ev.Tables(0).Rows.RemoveAt(C)
                            si_consultar_si_existe = True
                            Exit For
                        End If
                    Next
                    ' The bound is refreshed from the table after each removal, so neither loop
                    ' indexes past the shortened row list.
                    If si_consultar_si_existe = True Then
                        si_consultar_si_existe = False
                        n_elem_esc1_antigo = (db_elemen_ev.Tables(0).Rows.Count)
                    Else
                        item2 = item2 + 1
                    End If
                End While

                ' si_consultar_si_existe is False at this point, because the loop above clears it
                ' in the same pass that sets it.
                item2 = 0
                toRemove_port = 0

                ' Links each remaining element to the first stair whose Nome_escaleira equals its
                ' name. On a match, that stair's new Posicion is written into ID_escaleira. An
                ' element with no matching stair is removed, and item2 stays put so the row that
                ' shifts into its place is checked next.
                While item2 < n_elem_esc1_antigo

                    nome_port1 = db_elemen_ev.Tables(0).Rows(item2).Item("Nome_elemento_de_evacucion")
                    toRemove_port = 0

                    For k As Integer = 0 To n_esc_antigo - 1
                        If nome_port1 = db_esc.Tables(0).Rows(k).Item("Nome_escaleira") Then
                            si_consultar_si_existe = True
                            toRemove_port = k
                            Exit For
                        End If
                    Next

                    If si_consultar_si_existe = True Then
                        ' The change is made only in the DataSet; it reaches the database through
                        ' the inserts after the table is rebuilt.
                        db_elemen_ev.Tables(0).Rows(item2)("ID_escaleira") = db_esc.Tables(0).Rows(toRemove_port).Item("Posicion")
                        si_consultar_si_existe = False
                        item2 = item2 + 1

                    Else
                        db_elemen_ev.Tables(0).Rows.RemoveAt(item2)
                        n_elem_esc1_antigo = (db_elemen_ev.Tables(0).Rows.Count)

                    End If
                End While


            End If
        Else
            'vacio la base de datos.
            For k As Integer = 0 To n_elem_esc1_antigo - 1
                ' Removing index 0 once per row empties the set, since each removal shifts the
                ' remaining rows down.
                db_elemen_ev.Tables(0).Rows.RemoveAt(0)
            Next
            n_elem_esc1_antigo = 0
        End If

        'elementos de evacuacion portas
        If n_port_antigo > 0 Then

            ' The door-linked set goes through the same deduplicate and relink steps. Here names
            ' are matched against Nome_porta_de_evacuacion, and the door's new Posicion is written
            ' into ID_porta.
            If n_elem_port1_antigo > 0 Then

                si_consultar_port1 = False
                item2 = 0
                nome_port1 = ""
                si_consultar_port1 = False

                While item2 < n_elem_port1_antigo

                    'preguntar si esta repetido nese mismo ID
                    nome_port1 = db_elemen_ev1.Tables(0).Rows(item2).Item("Nome_elemento_de_evacucion")

                    For C As Integer = item2 + 1 To n_elem_port1_antigo - 1
                        If nome_port1 = db_elemen_ev1.Tables(0).Rows(C).Item("Nome_elemento_de_evacucion") Then
                            db_elemen_ev1.Tables(0).Rows.RemoveAt(C)
                            si_consultar_port1 = True
                            Exit For
                        End If
                    Next
                    If si_consultar_port1 = True Then
                        si_consultar_port1 = False
                        n_elem_port1_antigo = (db_elemen_ev1.Tables(0).Rows.Count)
                    Else
                        item2 = item2 + 1
                    End If
                End While

                item2 = 0
                toRemove_port = 0

                While item2 < n_elem_port1_antigo

                    ' Unlike the stair loop, the flag is cleared at the start of every pass.
                    si_consultar_port1 = False
                    nome_port1 = db_elemen_ev1.Tables(0).Rows(item2).Item("Nome_elemento_de_evacucion")
                    toRemove_port = 0

                    For k As Integer = 0 To n_port_antigo - 1
                        If nome_port1 = db_port1.Tables(0).Rows(k).Item("Nome_porta_de_evacuacion") Then
                            si_consultar_port1 = True
                            toRemove_port = k
                            Exit For
                        End If
                    Next

                    If si_consultar_port1 = True Then
                        db_elemen_ev1.Tables(0).Rows(item2)("ID_porta") = db_port1.Tables(0).Rows(toRemove_port).Item("Posicion")
                        si_consultar_port1 = False
                        item2 = item2 + 1

                    Else
                        db_elemen_ev1.Tables(0).Rows.RemoveAt(item2)
                        n_elem_port1_antigo = (db_elemen_ev1.Tables(0).Rows.Count)

                    End If
                End While

            End If
        Else

            ' With no doors, all door-linked elements are removed from the set.
            For k As Integer = 0 To n_elem_port1_antigo - 1
                db_elemen_ev1.Tables(0).Rows.RemoveAt(0)
            Next
            n_elem_port1_antigo = 0
        End If


        'ELIMINAMOS LA TABLA Y LA VOLVEMOS A CREAR

        resposta_actualizacion = Acceso.ejecuta_actualizacion("DROP TABLE DB_SI_Elementos_de_evacuacion")
        ' The DROP result is overwritten here, so only the creation result decides whether the
        ' elements are reinserted.
        resposta_actualizacion = Func_2_0_30_Crear_taboa_DB_SI_Elementos_de_evacuacion(Acceso)


        ' The three groups are written in a fixed order: unlinked, then stair-linked, then
        ' door-linked.
        If resposta_actualizacion = "" Then

            ' FieldID numbers iPosicion across all three groups and rises only after a successful
            ' insert, so positions stay gapless. For example, 2 unlinked rows, 3 stair-linked rows
            ' with one failing, and 1 door-linked row get 0 and 1, then 2 and 3, then 4.
            FieldID = 0

            'ubucar elementos de evacuacion sin referencia a portas e escaleiras.
            If n_elemen_ev > 0 Then
                S_elemento_de_evacuacion = 0
                For item_elemen_ev = 0 To n_elemen_ev - 1
                    row_elemen_ev = db_elemen_ev2.Tables(0).Rows(item_elemen_ev)
                    ' Reading the area into a Double throws when the value cannot convert, as with
                    ' DBNull, and such rows store 0 instead.
                    Try
                        S_elemento_de_evacuacion = row_elemen_ev("S_elemento_de_evacuacion")
                    Catch ex As Exception
                        S_elemento_de_evacuacion = 0
                    End Try


                    ' Old column names map to new prefixed ones, for example
                    ' Nome_elemento_de_evacucion to sNome_elemento_de_evacucion and
                    ' Cumple_criterios_de_dimensionado to bCumpre_criterios_de_dimensionado. The
                    ' area Double is turned into text in the current culture's format before
                    ' quoting, and ID_porta and ID_escaleira keep their stored values.
                    instruccionSQL = "INSERT INTO DB_SI_Elementos_de_evacuacion " & _
                    "(sNome_elemento_de_evacucion, eTipo_elemento_de_evacuacion, dH_elemento_de_evacuacion, iP_elemento_de_evacuacion, " & _
                    "iE_elemento_de_evacuacion, dS_elemento_de_evacuacion, dAnchura, bCumpre_criterios_de_dimensionado, dAnchura_proxecto, " & _
                    "iPosicion, sFormula, sOutros_criterios, sTipo_elemento_de_evacuacion,sDefinicions, iID_porta, iID_escaleira) VALUES ('" & _
                    texto_sql(row_elemen_ev("Nome_elemento_de_evacucion")) & "', " & _
                    row_elemen_ev("Tipo_elemento_de_evacuacion") & ", '" & _
                    texto_sql(row_elemen_ev("H_elemento_de_evacuacion")) & "', " & _
                    row_elemen_ev("P_elemento_de_evacuacion") & ", " & _
                    row_elemen_ev("E_elemento_de_evacuacion") & ", '" & _
                    S_elemento_de_evacuacion & "', '" & _
                    texto_sql(row_elemen_ev("Anchura")) & "', " & _
                    row_elemen_ev("Cumple_criterios_de_dimensionado") & ", '" & _
                    texto_sql(row_elemen_ev("Anchura_proxecto")) & "', " & _
                    FieldID & ", '" & _
                    texto_sql(row_elemen_ev("sFormula")) & "', '" & _
                    texto_sql(row_elemen_ev("sOutros_criterios")) & "', '" & _
                    texto_sql(row_elemen_ev("sTipo_elemento_de_evacuacion")) & "', '" & _
                    texto_sql(row_elemen_ev("sDefinicions")) & "', " & _
                    row_elemen_ev("ID_porta") & ", " & _
                    row_elemen_ev("ID_escaleira") & ")"
                    resposta_actualizacion = Acceso.ejecuta_actualizacion(instruccionSQL)

                    ' A failed insert leaves FieldID unchanged, so the next row takes its
                    ' position.
                    If resposta_actualizacion = "" Then
                        FieldID = FieldID + 1
                    End If
                Next
            End If

            'ubucar elemento de evacuacion do tipo escaleira
            If n_elem_esc1_antigo > 0 Then
                S_elemento_de_evacuacion1 = 0
                For item_elemen_ev = 0 To n_elem_esc1_antigo - 1
                    ' Stair-linked rows carry the ID_escaleira values rewritten in the relink
                    ' loop; the insert text matches the unlinked group.
                    row_elemen_ev = db_elemen_ev.Tables(0).Rows(item_elemen_ev)
                    Try
                        S_elemento_de_evacuacion1 = row_elemen_ev("S_elemento_de_evacuacion")
                    Catch ex As Exception
                        S_elemento_de_evacuacion1 = 0
                    End Try

                    instruccionSQL = "INSERT INTO DB_SI_Elementos_de_evacuacion " & _
                    "(sNome_elemento_de_evacucion, eTipo_elemento_de_evacuacion, dH_elemento_de_evacuacion, iP_elemento_de_evacuacion, " & _
                    "iE_elemento_de_evacuacion, dS_elemento_de_evacuacion, dAnchura, bCumpre_criterios_de_dimensionado, dAnchura_proxecto, " & _
                    "iPosicion, sFormula, sOutros_criterios, sTipo_elemento_de_evacuacion,sDefinicions, iID_porta, iID_escaleira) VALUES ('" & _
                    texto_sql(row_elemen_ev("Nome_elemento_de_evacucion")) & "', " & _
                    row_elemen_ev("Tipo_elemento_de_evacuacion") & ", '" & _
                    texto_sql(row_elemen_ev("H_elemento_de_evacuacion")) & "', " & _
                    row_elemen_ev("P_elemento_de_evacuacion") & ", " & _
                    row_elemen_ev("E_elemento_de_evacuacion") & ", '" & _
                    S_elemento_de_evacuacion1 & "', '" & _
                    texto_sql(row_elemen_ev("Anchura")) & "', " & _
                    row_elemen_ev("Cumple_criterios_de_dimensionado") & ", '" & _
                    texto_sql(row_elemen_ev("Anchura_proxecto")) & "', " & _
                    FieldID & ", '" & _
                    texto_sql(row_elemen_ev("sFormula")) & "', '" & _
                    texto_sql(row_elemen_ev("sOutros_criterios")) & "', '" & _
                    texto_sql(row_elemen_ev("sTipo_elemento_de_evacuacion")) & "', '" & _
                    texto_sql(row_elemen_ev("sDefinicions")) & "', " & _
                    row_elemen_ev("ID_porta") & ", " & _
                    row_elemen_ev("ID_escaleira") & ")"
                    resposta_actualizacion = Acceso.ejecuta_actualizacion(instruccionSQL)
                    If resposta_actualizacion = "" Then
                        FieldID = FieldID + 1
                    End If
                Next
            End If

            'ubucar elemento de evacuacion do tipo porta
            If n_elem_port1_antigo > 0 Then
                S_elemento_de_evacuacion2 = 0
                For item_elemen_ev = 0 To n_elem_port1_antigo - 1

                    ' Door-linked rows carry the ID_porta values rewritten in the relink loop.
                    row_elemen_ev = db_elemen_ev1.Tables(0).Rows(item_elemen_ev)
                    Try
                        S_elemento_de_evacuacion2 = row_elemen_ev("S_elemento_de_evacuacion")
                    Catch ex As Exception
                        S_elemento_de_evacuacion2 = 0
                    End Try


                    instruccionSQL = "INSERT INTO DB_SI_Elementos_de_evacuacion " & _
                    "(sNome_elemento_de_evacucion, eTipo_elemento_de_evacuacion, dH_elemento_de_evacuacion, iP_elemento_de_evacuacion, " & _
                    "iE_elemento_de_evacuacion, dS_elemento_de_evacuacion, dAnchura, bCumpre_criterios_de_dimensionado, dAnchura_proxecto, " & _
                    "iPosicion, sFormula, sOutros_criterios, sTipo_elemento_de_evacuacion,sDefinicions, iID_porta, iID_escaleira) VALUES ('" & _
                    texto_sql(row_elemen_ev("Nome_elemento_de_evacucion")) & "', " & _
                    row_elemen_ev("Tipo_elemento_de_evacuacion") & ", '" & _
                    texto_sql(row_elemen_ev("H_elemento_de_evacuacion")) & "', " & _
                    row_elemen_ev("P_elemento_de_evacuacion") & ", " & _
                    row_elemen_ev("E_elemento_de_evacuacion") & ", '" & _
                    S_elemento_de_evacuacion2 & "', '" & _
                    texto_sql(row_elemen_ev("Anchura")) & "', " & _
                    row_elemen_ev("Cumple_criterios_de_dimensionado") & ", '" & _
                    texto_sql(row_elemen_ev("Anchura_proxecto")) & "', " & _
                    FieldID & ", '" & _
                    texto_sql(row_elemen_ev("sFormula")) & "', '" & _
                    texto_sql(row_elemen_ev("sOutros_criterios")) & "', '" & _
                    texto_sql(row_elemen_ev("sTipo_elemento_de_evacuacion")) & "', '" & _
                    texto_sql(row_elemen_ev("sDefinicions")) & "', " & _
                    row_elemen_ev("ID_porta") & ", " & _
                    row_elemen_ev("ID_escaleira") & ")"
                    resposta_actualizacion = Acceso.ejecuta_actualizacion(instruccionSQL)
                    If resposta_actualizacion = "" Then
                        FieldID = FieldID + 1
                    End If
                Next
            End If

        Else
            'erro

            Me.Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Elementos_de_evacuacion en la base de datos P_0000001")

            actualizacion_2_0_30 = mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If
        ' Errors raised while closing are swallowed, so the version stamp below still runs.
        Try
            Acceso.cerrar_conexion()
        Catch ex As Exception
        End Try

        ' The version is stamped even if a step above failed, and this call alone decides what is
        ' returned.
        If Me.actualizar_version_do_proxecto("2.0.30") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        Else
            Return mensaxe_actualizar_proxecto.actualizacion_exitosa
        End If
    End Function

    ''' <summary>
    ''' Turns a field value into text for a single-quoted SQL literal. Nothing and DBNull give an
    ''' empty string, and each single quote is doubled, so a'b becomes a''b.
    ''' </summary>
    Private Shared Function texto_sql(ByVal valor As Object) As String
        If valor Is Nothing OrElse valor Is DBNull.Value Then
            Return ""
        End If
        ' CStr follows the current culture, which affects how numbers and dates read from rows are
        ' written into the SQL.
        Return CStr(valor).Replace("'", "''")
    End Function
#End Region
#End Region
End Class
