' Saves the list of soil cases held in an Item_solos to the DB_HS_Solos table of the database
' reached through _conexionP, and reads them back. Saving replaces the table's contents. It probes
' the table, creates it when the probe fails, deletes every row, then inserts one row for each
' case that has a name. Loading reads every row into a new array using the same field layout, so
' the column names in the CREATE, INSERT and load code must stay in step. Each method builds its
' own Acceso_datos per call; the connection in _conexionP is the only state they share. The
' selected position is not stored, so a load returns it as -1.
Imports Tipos_de_datos.Enumerados
Imports funciones.funciones

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx


#Region "solo"

    ''' <summary>
    ''' Writes every named case of ss to DB_HS_Solos, replacing whatever the table held. Nothing is
    ''' returned. Failed rows are reported to the user in one message box. If the delete step
    ''' reports an error, no case is written and no message is shown.
    ''' </summary>
    Private Sub Gardar_solos_na_BD(ByVal ss As Tipos_de_datos.Estructuras.Item_solos)
        ' The code treats a non-empty string from ejecuta_consulta or ejecuta_actualizacion as an
        ' error and an empty one as success. The access object must get its connection before any
        ' statement runs.
        Dim ac As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim sentenza As String = "SELECT * FROM DB_HS_Solos"
        Dim resultado As String = ""
        ac.conexion = _conexionP
        sentenza = "SELECT * FROM DB_HS_Solos"
        ' This query is only a probe. Its rows are never used; only whether resultado comes back
        ' empty matters.
        ds = ac.ejecuta_consulta(sentenza, resultado)
        ' Any error from the probe leads to the CREATE attempt, not just a missing table. If the
        ' table already exists the CREATE fails, and its result is overwritten below.
        If resultado <> "" Then
            ' Nome_solo is the primary key, so two cases with the same name cannot both be stored;
            ' the second insert fails and lands in the error list. The b, e and s columns declared
            ' here must match the INSERT column list and the names read in Cargar_os_solos_da_BD.
            sentenza = "CREATE TABLE DB_HS_Solos " & _
                            "(Nome_solo TEXT(255), bConstitucion_do_muro_C1 BIT, " & _
                            "bConstitucion_do_muro_C2 BIT, bConstitucion_do_muro_C3 BIT, " & _
                            "bDrenaxe_evacuacion_do_muro_D1 BIT, bDrenaxe_evacuacion_do_muro_D2 BIT, " & _
                            "bDrenaxe_evacuacion_do_muro_D3 BIT, bDrenaxe_evacuacion_do_muro_D4 BIT, " & _
                            "bImpermeabilizacion_do_muro_I1 BIT, " & _
                            "bImpermeabilizacion_do_muro_I2 BIT, bVentilacion_camara_do_muro_V1 BIT, " & _
                            "bTratamento_pemimetrico_P1 BIT, bTratamento_pemimetrico_P2 BIT, " & _
                            "bSelado_de_xuntas_S1 BIT, " & _
                            "bSelado_de_xuntas_S2 BIT, bSelado_de_xuntas_S3 BIT, bE_in_situ BIT, " & _
                            "eCoeficiente_permeabilidade INTEGER, " & _
                            "eGrado_impermeabilidade_muro INTEGER, " & _
                            "ePresencia_de_auga INTEGER, eTipo_de_muro INTEGER, eTipo_de_solo INTEGER, " & _
                            "eTipo_intervencion_no_terreo INTEGER, " & _
                            "sCoeficiente_permeabilidade TEXT(255), " & _
                            "sCondicions_do_solo TEXT(255), sConstitucion_do_muro_C1 TEXT(255), " & _
                            "sConstitucion_do_muro_C2 TEXT(255), sConstitucion_do_muro_C3 TEXT(255), " & _
                            "sDrenaxe_evacuacion_do_muro_D1 TEXT(255), " & _
                            "sDrenaxe_evacuacion_do_muro_D2 TEXT(255), " & _
                            "sDrenaxe_evacuacion_do_muro_D3 TEXT(255), " & _
                            "sDrenaxe_evacuacion_do_muro_D4 TEXT(255), sTratamento_pemimetrico_P1 TEXT(255), " & _
                            "sTratamento_pemimetrico_P2 TEXT(255), sSelado_de_xuntas_S1 TEXT(255), " & _
                            "sSelado_de_xuntas_S2 TEXT(255), sSelado_de_xuntas_S3 TEXT(255), " & _
                            "sGrado_impermeabilidade_CTE TEXT(255), sGrado_impermeabilidade_muro TEXT(255), " & _
                            "sImpermeabilizacion_do_muro_I1 TEXT(255), sImpermeabilizacion_do_muro_I2 TEXT(255), " & _
                            "sPresencia_de_auga TEXT(255), sTipo_de_muro TEXT(255), sTipo_de_solo TEXT(255), " & _
                            "sTipo_intervencion_no_terreo TEXT(255), sVentilacion_camara_do_muro_V1 TEXT(255), " & _
                            "PRIMARY KEY (Nome_solo))"
            ' The CREATE result is not checked here. The DELETE that follows decides whether
            ' inserts go ahead.
            resultado = ac.ejecuta_actualizacion(sentenza)
        End If
        ' Clearing all rows first makes the save a full replace. Cases removed from ss disappear
        ' from the table, and unchanged ones are rewritten rather than updated.
        sentenza = "DELETE * FROM DB_HS_solos"
        resultado = ac.ejecuta_actualizacion(sentenza)
        ' Inserts run only when ss holds an array and the delete succeeded, so rows are never
        ' appended on top of old ones. When ss.Solos is Nothing and the delete succeeds, the table
        ' is left empty.
        If Not ss.Solos Is Nothing And resultado = "" Then
            ' Collects one line per failed case, so all failures can be shown together after the
            ' loop.
            Dim sErrores As String = ""
            ' Cases are handled in array order, so rows are inserted and errors listed in that
            ' order.
            For Each calc As Tipos_de_datos.Estructuras.Item_solo In ss.Solos
                ' A case with an empty name is skipped because the name is the key. It is not
                ' saved and will not come back on the next load.
                If calc.Nome_solo <> "" Then
                    ' The statement is built as literal SQL text. Each text value is wrapped in
                    ' single quotes with any apostrophe doubled, so Solo d'arxila is sent as 'Solo
                    ' d''arxila'. The b and e values are appended unquoted, so they must render as
                    ' literals the database accepts in BIT and INTEGER columns. The values must
                    ' follow the column list one for one, in the same order.
                    sentenza = "INSERT INTO DB_HS_Solos (Nome_solo, bConstitucion_do_muro_C1, " & _
                            "bConstitucion_do_muro_C2, bConstitucion_do_muro_C3, " & _
                            "bDrenaxe_evacuacion_do_muro_D1, bDrenaxe_evacuacion_do_muro_D2, " & _
                            "bDrenaxe_evacuacion_do_muro_D3, bDrenaxe_evacuacion_do_muro_D4, " & _
                            "bImpermeabilizacion_do_muro_I1, " & _
                            "bImpermeabilizacion_do_muro_I2, bVentilacion_camara_do_muro_V1, " & _
                            "bTratamento_pemimetrico_P1, bTratamento_pemimetrico_P2, " & _
                            "bSelado_de_xuntas_S1, bSelado_de_xuntas_S2, bSelado_de_xuntas_S3, bE_in_situ, " & _
                            "eCoeficiente_permeabilidade, eGrado_impermeabilidade_muro, " & _
                            "ePresencia_de_auga, eTipo_de_muro, eTipo_de_solo, eTipo_intervencion_no_terreo, " & _
                            "sCoeficiente_permeabilidade, sCondicions_do_solo, " & _
                            "sConstitucion_do_muro_C1, sConstitucion_do_muro_C2, sConstitucion_do_muro_C3, " & _
                            "sDrenaxe_evacuacion_do_muro_D1, " & _
                            "sDrenaxe_evacuacion_do_muro_D2, sDrenaxe_evacuacion_do_muro_D3, " & _
                            "sDrenaxe_evacuacion_do_muro_D4, sTratamento_pemimetrico_P1, " & _
                            "sTratamento_pemimetrico_P2, sSelado_de_xuntas_S1, " & _
                            "sSelado_de_xuntas_S2, sSelado_de_xuntas_S3, sGrado_impermeabilidade_CTE, " & _
                            "sGrado_impermeabilidade_muro, sImpermeabilizacion_do_muro_I1, " & _
                            "sImpermeabilizacion_do_muro_I2, " & _
                            "sPresencia_de_auga, sTipo_de_muro, sTipo_de_solo, sTipo_intervencion_no_terreo, " & _
                            "sVentilacion_camara_do_muro_V1) VALUES ('" & _
                            Replace(calc.Nome_solo, "'", "''") & "', " & _
                            calc.bConstitucion_do_muro_C1 & ", " & _
                            calc.bConstitucion_do_muro_C2 & ", " & _
                            calc.bConstitucion_do_muro_C3 & ", " & _
                            calc.bDrenaxe_evacuacion_do_muro_D1 & ", " & _
                            calc.bDrenaxe_evacuacion_do_muro_D2 & ", " & _
                            calc.bDrenaxe_evacuacion_do_muro_D3 & ", " & _
                            calc.bDrenaxe_evacuacion_do_muro_D4 & ", " & _
                            calc.bImpermeabilizacion_do_muro_I1 & ", " & _
                            calc.bImpermeabilizacion_do_muro_I2 & ", " & _
                            calc.bVentilacion_camara_do_muro_V1 & ", " & _
                            calc.bTratamento_pemimetrico_P1 & ", " & _
                            calc.bTratamento_pemimetrico_P2 & ", " & _
                            calc.bSelado_de_xuntas_S1 & ", " & _
                            calc.bSelado_de_xuntas_S2 & ", " & _
                            calc.bSelado_de_xuntas_S3 & ", " & _
                            calc.bE_in_situ & ", " & _
                            calc.eCoeficiente_permeabilidade & ", " & _
                            calc.eGrado_impermeabilidade_muro & ", " & _
                            calc.ePresencia_de_auga & ", " & _
                            calc.eTipo_de_muro & ", " & _
                            calc.eTipo_de_solo & ", " & _
                            calc.eTipo_intervencion_no_terreo & ", '" & _
                            Replace(calc.sCoeficiente_permeabilidade, "'", "''") & "', '" & _
                            Replace(calc.sCondicions_do_solo, "'", "''") & "', '" & _
                            Replace(calc.sConstitucion_do_muro_C1, "'", "''") & "', '" & _
                            Replace(calc.sConstitucion_do_muro_C2, "'", "''") & "', '" & _
                            Replace(calc.sConstitucion_do_muro_C3, "'", "''") & "', '" & _
                            Replace(calc.sDrenaxe_evacuacion_do_muro_D1, "'", "''") & "', '" & _
                            Replace(calc.sDrenaxe_evacuacion_do_muro_D2, "'", "''") & "', '" & _
                            Replace(calc.sDrenaxe_evacuacion_do_muro_D3, "'", "''") & "', '" & _
                            Replace(calc.sDrenaxe_evacuacion_do_muro_D4, "'", "''") & "', '" & _
                            Replace(calc.sTratamento_pemimetrico_P1, "'", "''") & "', '" & _
                            Replace(calc.sTratamento_pemimetrico_P2, "'", "''") & "', '" & _
                            Replace(calc.sSelado_de_xuntas_S1, "'", "''") & "', '" & _
                            Replace(calc.sSelado_de_xuntas_S2, "'", "''") & "', '" & _
                            Replace(calc.sSelado_de_xuntas_S3, "'", "''") & "', '" & _
                            Replace(calc.sGrado_impermeabilidade_CTE, "'", "''") & "', '" & _
                            Replace(calc.sGrado_impermeabilidade_muro, "'", "''") & "', '" & _
                            Replace(calc.sImpermeabilizacion_do_muro_I1, "'", "''") & "', '" & _
                            Replace(calc.sImpermeabilizacion_do_muro_I2, "'", "''") & "', '" & _
                            Replace(calc.sPresencia_de_auga, "'", "''") & "', '" & _
                            Replace(calc.sTipo_de_muro, "'", "''") & "', '" & _
                            Replace(calc.sTipo_de_solo, "'", "''") & "', '" & _
                            Replace(calc.sTipo_intervencion_no_terreo, "'", "''") & "', '" & _
                        Replace(calc.sVentilacion_camara_do_muro_V1, "'", "''") & "')"
                    ' A failing row does not stop the loop, whether the failure comes back in
                    ' resultado or is thrown. The remaining cases are still written, and the
                    ' collected errors are shown to the user once all cases are tried.
                    Try
                        resultado = ac.ejecuta_actualizacion(sentenza)
                    Catch ex As Exception
                        resultado = ex.Message
                    End Try
                    ' Each failure adds a line of the form name: message followed by a line break.
                    ' For example, a duplicate name yields its name, a colon, then the key
                    ' violation text.
                    If resultado <> "" Then sErrores &= calc.Nome_solo & ": " & resultado & vbCrLf
                End If
            Next
            ' Errors are shown once, after every case has been tried. A fully successful save
            ' shows nothing.
            If sErrores <> "" Then MsgBox(sErrores, MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Reads every row of DB_HS_Solos into a new Item_solos. When the query fails or the table is
    ''' empty, Solos is returned as Nothing, so callers must check it before indexing.
    ''' </summary>
    Private Function Cargar_os_solos_da_BD() As Tipos_de_datos.Estructuras.Item_solos
        Dim ac As New Acceso_datos.Acceso_datos
        ac.conexion = _conexionP
        Dim ds As DataSet
        Dim sentenza As String
        Dim resultado As String
        Dim solos As Tipos_de_datos.Estructuras.Item_solos
        ' These defaults are what the caller receives on any failure path.
        ' Posicion_solo_seleccionado stays -1 even after a successful load, because no column
        ' stores it.
        solos.Solos = Nothing
        solos.Posicion_solo_seleccionado = -1
        sentenza = "SELECT * FROM DB_HS_Solos"
        ' Unlike saving, loading never creates the table. A missing table only shows up as a
        ' non-empty resultado, and the empty defaults are returned.
        ds = ac.ejecuta_consulta(sentenza, resultado)
        If resultado = "" Then
            ' ds is read only after a successful query, so its tables are never touched when
            ' resultado reports an error.
            If ds.Tables.Item(0).Rows.Count > 0 Then
                Dim nm As Integer = ds.Tables(0).Rows.Count
                ' ReDim to nm - 1 gives exactly nm slots. For 3 rows the array holds Solos(0) to
                ' Solos(2), filled in the order the query returns the rows, which no ORDER BY
                ' fixes.
                ReDim solos.Solos(nm - 1)
                For i As Integer = 0 To nm - 1
                    ' Columns are read by name, so the table's column order does not matter, but a
                    ' renamed or missing column makes Item throw here. String columns pass through
                    ' FixNull, boolean columns through Obten_boolean, and integer columns through
                    ' obten_entero, each turning the raw column value into the field's type.
                    solos.Solos(i).Nome_solo = FixNull(ds.Tables(0).Rows(i).Item("Nome_solo"))
                    solos.Solos(i).bConstitucion_do_muro_C1 = Obten_boolean(ds.Tables(0).Rows(i).Item("bConstitucion_do_muro_C1"))
                    solos.Solos(i).bConstitucion_do_muro_C2 = Obten_boolean(ds.Tables(0).Rows(i).Item("bConstitucion_do_muro_C2"))
                    solos.Solos(i).bConstitucion_do_muro_C3 = Obten_boolean(ds.Tables(0).Rows(i).Item("bConstitucion_do_muro_C3"))
                    solos.Solos(i).bDrenaxe_evacuacion_do_muro_D1 = Obten_boolean(ds.Tables(0).Rows(i).Item("bDrenaxe_evacuacion_do_muro_D1"))
                    solos.Solos(i).bDrenaxe_evacuacion_do_muro_D2 = Obten_boolean(ds.Tables(0).Rows(i).Item("bDrenaxe_evacuacion_do_muro_D2"))
                    solos.Solos(i).bDrenaxe_evacuacion_do_muro_D3 = Obten_boolean(ds.Tables(0).Rows(i).Item("bDrenaxe_evacuacion_do_muro_D3"))
                    solos.Solos(i).bDrenaxe_evacuacion_do_muro_D4 = Obten_boolean(ds.Tables(0).Rows(i).Item("bDrenaxe_evacuacion_do_muro_D4"))
                    solos.Solos(i).bTratamento_pemimetrico_P1 = Obten_boolean(ds.Tables(0).Rows(i).Item("bTratamento_pemimetrico_P1"))
                    solos.Solos(i).bTratamento_pemimetrico_P2 = Obten_boolean(ds.Tables(0).Rows(i).Item("bTratamento_pemimetrico_P2"))
                    solos.Solos(i).bSelado_de_xuntas_S1 = Obten_boolean(ds.Tables(0).Rows(i).Item("bSelado_de_xuntas_S1"))
                    solos.Solos(i).bSelado_de_xuntas_S2 = Obten_boolean(ds.Tables(0).Rows(i).Item("bSelado_de_xuntas_S2"))
                    solos.Solos(i).bSelado_de_xuntas_S3 = Obten_boolean(ds.Tables(0).Rows(i).Item("bSelado_de_xuntas_S3"))
                    solos.Solos(i).bE_in_situ = Obten_boolean(ds.Tables(0).Rows(i).Item("bE_in_situ"))
                    solos.Solos(i).bImpermeabilizacion_do_muro_I1 = Obten_boolean(ds.Tables(0).Rows(i).Item("bImpermeabilizacion_do_muro_I1"))
                    solos.Solos(i).bImpermeabilizacion_do_muro_I2 = Obten_boolean(ds.Tables(0).Rows(i).Item("bImpermeabilizacion_do_muro_I2"))
                    solos.Solos(i).bVentilacion_camara_do_muro_V1 = Obten_boolean(ds.Tables(0).Rows(i).Item("bVentilacion_camara_do_muro_V1"))
                    ' The e fields come from INTEGER columns and go through obten_entero,
                    ' mirroring the unquoted values Gardar_solos_na_BD writes for them.
                    solos.Solos(i).eCoeficiente_permeabilidade = obten_entero(ds.Tables(0).Rows(i).Item("eCoeficiente_permeabilidade"))
                    solos.Solos(i).eGrado_impermeabilidade_muro = obten_entero(ds.Tables(0).Rows(i).Item("eGrado_impermeabilidade_muro"))
                    solos.Solos(i).ePresencia_de_auga = obten_entero(ds.Tables(0).Rows(i).Item("ePresencia_de_auga"))
                    solos.Solos(i).eTipo_de_muro = obten_entero(ds.Tables(0).Rows(i).Item("eTipo_de_muro"))
                    solos.Solos(i).eTipo_de_solo = obten_entero(ds.Tables(0).Rows(i).Item("eTipo_de_solo"))
                    solos.Solos(i).eTipo_intervencion_no_terreo = obten_entero(ds.Tables(0).Rows(i).Item("eTipo_intervencion_no_terreo"))
                    ' The s fields are the TEXT(255) columns. They are read through FixNull, the
                    ' same way Nome_solo is read above.
                    solos.Solos(i).sCoeficiente_permeabilidade = FixNull(ds.Tables(0).Rows(i).Item("sCoeficiente_permeabilidade"))
                    solos.Solos(i).sCondicions_do_solo = FixNull(ds.Tables(0).Rows(i).Item("sCondicions_do_solo"))
                    solos.Solos(i).sConstitucion_do_muro_C1 = FixNull(ds.Tables(0).Rows(i).Item("sConstitucion_do_muro_C1"))
                    solos.Solos(i).sConstitucion_do_muro_C2 = FixNull(ds.Tables(0).Rows(i).Item("sConstitucion_do_muro_C2"))
                    solos.Solos(i).sConstitucion_do_muro_C3 = FixNull(ds.Tables(0).Rows(i).Item("sConstitucion_do_muro_C3"))
                    solos.Solos(i).sDrenaxe_evacuacion_do_muro_D1 = FixNull(ds.Tables(0).Rows(i).Item("sDrenaxe_evacuacion_do_muro_D1"))
                    solos.Solos(i).sDrenaxe_evacuacion_do_muro_D2 = FixNull(ds.Tables(0).Rows(i).Item("sDrenaxe_evacuacion_do_muro_D2"))
                    solos.Solos(i).sDrenaxe_evacuacion_do_muro_D3 = FixNull(ds.Tables(0).Rows(i).Item("sDrenaxe_evacuacion_do_muro_D3"))
                    solos.Solos(i).sDrenaxe_evacuacion_do_muro_D4 = FixNull(ds.Tables(0).Rows(i).Item("sDrenaxe_evacuacion_do_muro_D4"))
                    solos.Solos(i).sTratamento_pemimetrico_P1 = FixNull(ds.Tables(0).Rows(i).Item("sTratamento_pemimetrico_P1"))
                    solos.Solos(i).sTratamento_pemimetrico_P2 = FixNull(ds.Tables(0).Rows(i).Item("sTratamento_pemimetrico_P2"))
                    solos.Solos(i).sSelado_de_xuntas_S1 = FixNull(ds.Tables(0).Rows(i).Item("sSelado_de_xuntas_S1"))
                    solos.Solos(i).sSelado_de_xuntas_S2 = FixNull(ds.Tables(0).Rows(i).Item("sSelado_de_xuntas_S2"))
                    solos.Solos(i).sSelado_de_xuntas_S3 = FixNull(ds.Tables(0).Rows(i).Item("sSelado_de_xuntas_S3"))
                    solos.Solos(i).sGrado_impermeabilidade_CTE = FixNull(ds.Tables(0).Rows(i).Item("sGrado_impermeabilidade_CTE"))
                    solos.Solos(i).sGrado_impermeabilidade_muro = FixNull(ds.Tables(0).Rows(i).Item("sGrado_impermeabilidade_muro"))
                    solos.Solos(i).sImpermeabilizacion_do_muro_I1 = FixNull(ds.Tables(0).Rows(i).Item("sImpermeabilizacion_do_muro_I1"))
                    solos.Solos(i).sImpermeabilizacion_do_muro_I2 = FixNull(ds.Tables(0).Rows(i).Item("sImpermeabilizacion_do_muro_I2"))
                    solos.Solos(i).sPresencia_de_auga = FixNull(ds.Tables(0).Rows(i).Item("sPresencia_de_auga"))
                    solos.Solos(i).sTipo_de_muro = FixNull(ds.Tables(0).Rows(i).Item("sTipo_de_muro"))
                    solos.Solos(i).sTipo_de_solo = FixNull(ds.Tables(0).Rows(i).Item("sTipo_de_solo"))
                    solos.Solos(i).sTipo_intervencion_no_terreo = FixNull(ds.Tables(0).Rows(i).Item("sTipo_intervencion_no_terreo"))
                    solos.Solos(i).sVentilacion_camara_do_muro_V1 = FixNull(ds.Tables(0).Rows(i).Item("sVentilacion_camara_do_muro_V1"))

                Next
            End If
        End If
        ' The structure is returned whole. On success Solos has one entry per row and
        ' Posicion_solo_seleccionado is still -1.
        Return solos
    End Function

#End Region


End Class
