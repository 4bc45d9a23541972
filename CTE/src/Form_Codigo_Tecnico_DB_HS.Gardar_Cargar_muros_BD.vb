' Saves the form's wall list to the OleDb table DB_HS_Muros and reads it back, using a pair of
' private methods on the partial form class. Saving first queries the table to see whether it
' exists and creates it if that query reports an error. It then empties the table and inserts one
' row per named wall, so the table holds only the last list saved. Loading runs the same SELECT
' and rebuilds an Item_muros array with one element per row. Both methods create their own
' Acceso_datos object on the connection held in _conexionP, so that connection must be set before
' either is called.
Imports System
Imports System.Data
Imports OleDb
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Enumerados
Imports funciones.funciones
Imports formularios.funciones_graficas
Imports Acceso_datos.Acceso_datos
Imports formularios
Imports formulario_resx
Imports Mapas


Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits form_resx

    ''' <summary>
    ''' Writes every wall of ms that has a non-empty name into DB_HS_Muros, replacing whatever the
    ''' table held before. Errors from individual inserts are gathered into sErrores and reported
    ''' together. Errors from the table check, creation or clearing are only used to decide whether
    ''' the inserts run; they are never shown to the user.
    ''' </summary>
    Private Sub Gardar_muros_na_BD(ByVal ms As Item_muros)
        Dim acceso As New Acceso_datos.Acceso_datos
        Dim sSql As String
        Dim Ds As DataSet
        Dim sError As String
        Dim sErrores As String = ""
        sSql = "SELECT * FROM DB_HS_Muros"
        sError = ""
        acceso.conexion = Me._conexionP
        sSql = "SELECT * FROM DB_HS_Muros"
        ' The SELECT serves only as an existence probe: the returned DataSet is never read, and a
        ' non-empty sError is taken to mean the table has to be created.
        Ds = acceso.ejecuta_consulta(sSql, sError)
        If sError <> "" Then
            ' Column names and types here must match both the INSERT below and the reads in
            ' Cargar_os_muros_da_BD, so renaming or adding a field means changing all three
            ' places. Nome_muro is the primary key, so two walls with the same name cannot both be
            ' stored: the second insert fails and is reported under that wall's name.
            sSql = "CREATE TABLE DB_HS_Muros " & _
                "(Nome_muro TEXT(255), bConstitucion_do_muro_C1 BIT, " & _
                "bConstitucion_do_muro_C2 BIT, bConstitucion_do_muro_C3 BIT, " & _
                "bDrenaxe_evacuacion_do_muro_D1 BIT, " & _
                "bDrenaxe_evacuacion_do_muro_D2 BIT, " & _
                "bDrenaxe_evacuacion_do_muro_D3 BIT, " & _
                "bDrenaxe_evacuacion_do_muro_D4 BIT, " & _
                "bDrenaxe_evacuacion_do_muro_D5 BIT, " & _
                "bImpermeabilizacion_do_muro_I1 BIT, " & _
                "bImpermeabilizacion_do_muro_I2 BIT, " & _
                "bImpermeabilizacion_do_muro_I3 BIT, " & _
                "bVentilacion_camara_do_muro_V1 BIT, bE_de_fabrica BIT, bE_in_situ BIT, " & _
                "eCoeficiente_permeabilidade INTEGER, " & _
                "eGrado_impermeabilidade_muro INTEGER, ePresencia_de_auga INTEGER, " & _
                "eTipo_de_muro INTEGER, eTipo_impermeabilizacion_muro INTEGER, " & _
                "iNumero_de_sotos INTEGER, sCoeficiente_permeabilidade TEXT(255), " & _
                "sCondicions_do_muro TEXT(255), sConstitucion_do_muro_C1  TEXT(255), " & _
                "sConstitucion_do_muro_C2  TEXT(255), sConstitucion_do_muro_C3  TEXT(255), " & _
                "sDrenaxe_evacuacion_do_muro_D1  TEXT(255), " & _
                "sDrenaxe_evacuacion_do_muro_D2  TEXT(255), " & _
                "sDrenaxe_evacuacion_do_muro_D3  TEXT(255), " & _
                "sDrenaxe_evacuacion_do_muro_D4  TEXT(255), " & _
                "sDrenaxe_evacuacion_do_muro_D5  TEXT(255), " & _
                "sGrado_impermeabilidade_CTE  TEXT(255), " & _
                "sGrado_impermeabilidade_muro  TEXT(255), " & _
                "sImpermeabilizacion_do_muro_I1  TEXT(255), " & _
                "sImpermeabilizacion_do_muro_I2  TEXT(255), " & _
                "sImpermeabilizacion_do_muro_I3  TEXT(255), " & _
                "sPresencia_de_auga  TEXT(255), " & _
                "sTipo_de_muro  TEXT(255), sTipo_impermeabilizacion_muro  TEXT(255), " & _
                "sVentilacion_camara_do_muro_V1  TEXT(255), " & _
                "PRIMARY KEY (Nome_muro))"


            ' The CREATE result replaces the probe error, but the DELETE result overwrites it
            ' right after, so only the DELETE outcome decides whether any rows are inserted.
            sError = acceso.ejecuta_actualizacion(sSql)
        End If
        ' Every save clears the whole table and then rewrites the full list, so walls removed from
        ' ms also disappear from the database.
        sSql = "DELETE * FROM DB_HS_Muros"
        sError = acceso.ejecuta_actualizacion(sSql)
        ' Inserts run only when the wall array exists and the DELETE returned no error. If the
        ' table could not be cleared, nothing is written; otherwise the old rows would remain and
        ' reinserting the same names would clash on the primary key.
        If (Not ms.Muros Is Nothing And sError = "") Then
            For Each m As Item_muro In ms.Muros
                ' Walls with an empty name are skipped without adding any entry to the error list.
                If m.Nome_muro <> "" Then
                    ' The column list and the VALUES list must stay in the same order, one for
                    ' one. Text values are wrapped in single quotes with each embedded quote
                    ' doubled, so a name such as A'1 is sent as 'A''1'. Boolean and numeric fields
                    ' are concatenated unquoted, as their string forms, into the BIT and INTEGER
                    ' columns.
                    sSql = "INSERT INTO DB_HS_Muros ( " & _
                            "Nome_muro, bConstitucion_do_muro_C1, " & _
                            "bConstitucion_do_muro_C2, bConstitucion_do_muro_C3, " & _
                            "bDrenaxe_evacuacion_do_muro_D1, " & _
                            "bDrenaxe_evacuacion_do_muro_D2, " & _
                            "bDrenaxe_evacuacion_do_muro_D3, " & _
                            "bDrenaxe_evacuacion_do_muro_D4, " & _
                            "bDrenaxe_evacuacion_do_muro_D5, " & _
                            "bImpermeabilizacion_do_muro_I1, " & _
                            "bImpermeabilizacion_do_muro_I2, bImpermeabilizacion_do_muro_I3, " & _
                            "bVentilacion_camara_do_muro_V1, bE_de_fabrica, bE_in_situ, " & _
                            "eCoeficiente_permeabilidade, eGrado_impermeabilidade_muro, " & _
                            "ePresencia_de_auga, eTipo_de_muro, eTipo_impermeabilizacion_muro, " & _
                            "iNumero_de_sotos, sCoeficiente_permeabilidade, sCondicions_do_muro, " & _
                            "sConstitucion_do_muro_C1, sConstitucion_do_muro_C2, " & _
                            "sConstitucion_do_muro_C3, sDrenaxe_evacuacion_do_muro_D1, " & _
                            "sDrenaxe_evacuacion_do_muro_D2, sDrenaxe_evacuacion_do_muro_D3, " & _
                            "sDrenaxe_evacuacion_do_muro_D4, sDrenaxe_evacuacion_do_muro_D5, " & _
                            "sGrado_impermeabilidade_CTE, sGrado_impermeabilidade_muro, " & _
                            "sImpermeabilizacion_do_muro_I1, sImpermeabilizacion_do_muro_I2, " & _
                            "sImpermeabilizacion_do_muro_I3, sPresencia_de_auga, " & _
                            "sTipo_de_muro, sTipo_impermeabilizacion_muro, " & _
                            "sVentilacion_camara_do_muro_V1) " & _
                            "VALUES ('" & Replace(m.Nome_muro, "'", "''") & "', " & m.bConstitucion_do_muro_C1 & ", " & _
                            m.bConstitucion_do_muro_C2 & ", " & _
                            m.bConstitucion_do_muro_C3 & ", " & _
                            m.bDrenaxe_evacuacion_do_muro_D1 & ", " & _
                            m.bDrenaxe_evacuacion_do_muro_D2 & ", " & _
                            m.bDrenaxe_evacuacion_do_muro_D3 & ", " & _
                            m.bDrenaxe_evacuacion_do_muro_D4 & ", " & _
                            m.bDrenaxe_evacuacion_do_muro_D5 & ", " & _
                            m.bImpermeabilizacion_do_muro_I1 & ", " & _
                            m.bImpermeabilizacion_do_muro_I2 & ", " & _
                            m.bImpermeabilizacion_do_muro_I3 & ", " & _
                            m.bVentilacion_camara_do_muro_V1 & ", " & _
                            m.bE_de_fabrica & ", " & _
                            m.bE_in_situ & ", " & _
                            m.eCoeficiente_permeabilidade & ", " & _
                            m.eGrado_impermeabilidade_muro & ", " & _
                            m.ePresencia_de_auga & ", " & _
                            m.eTipo_de_muro & ", " & _
                            m.eTipo_impermeabilizacion_muro & ", " & _
                            m.iNumero_de_sotos & ", '" & _
                            Replace(m.sCoeficiente_permeabilidade, "'", "''") & "', '" & _
                            Replace(m.sCondicions_do_muro, "'", "''") & "', '" & _
                            Replace(m.sConstitucion_do_muro_C1, "'", "''") & "', '" & _
                            Replace(m.sConstitucion_do_muro_C2, "'", "''") & "', '" & _
                            Replace(m.sConstitucion_do_muro_C3, "'", "''") & "', '" & _
                            Replace(m.sDrenaxe_evacuacion_do_muro_D1, "'", "''") & "', '" & _
                            Replace(m.sDrenaxe_evacuacion_do_muro_D2, "'", "''") & "', '" & _
                            Replace(m.sDrenaxe_evacuacion_do_muro_D3, "'", "''") & "', '" & _
                            Replace(m.sDrenaxe_evacuacion_do_muro_D4, "'", "''") & "', '" & _
                            Replace(m.sDrenaxe_evacuacion_do_muro_D5, "'", "''") & "', '" & _
                            Replace(m.sGrado_impermeabilidade_CTE, "'", "''") & "', '" & _
                            Replace(m.sGrado_impermeabilidade_muro, "'", "''") & "', '" & _
                            Replace(m.sImpermeabilizacion_do_muro_I1, "'", "''") & "', '" & _
                            Replace(m.sImpermeabilizacion_do_muro_I2, "'", "''") & "', '" & _
                            Replace(m.sImpermeabilizacion_do_muro_I3, "'", "''") & "', '" & _
                            Replace(m.sPresencia_de_auga, "'", "''") & "', '" & _
                            Replace(m.sTipo_de_muro, "'", "''") & "', '" & _
                            Replace(m.sTipo_impermeabilizacion_muro, "'", "''") & "', '" & _
                            Replace(m.sVentilacion_camara_do_muro_V1, "'", "''") & "')"
                    ' A failing insert only loses that one wall. The loop goes on with the next
                    ' wall, and the collected errors are shown to the user once all walls are tried.
                    Try
                        sError = acceso.ejecuta_actualizacion(sSql)
                    Catch ex As Exception
                        sError = ex.Message
                    End Try
                    ' Each error line starts with the wall name so the user can tell which wall
                    ' was not stored. For example, a repeated name produces a line only for its
                    ' second occurrence, since the first insert succeeded.
                    If sError <> "" Then sErrores = sErrores & m.Nome_muro & ": " & sError & vbCrLf
                End If
            Next
            ' The message box appears only when at least one insert failed; a fully successful
            ' save gives no feedback.
            If sErrores <> "" Then MsgBox(sErrores, MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds an Item_muros from DB_HS_Muros, with one array element per row, in the order the
    ''' query returns them. If the query fails, for example because the table is missing, or if the
    ''' table is empty, Muros stays Nothing rather than becoming an empty array, so callers must
    ''' check for Nothing.
    ''' </summary>
    Private Function Cargar_os_muros_da_BD() As Item_muros
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = Me._conexionP
        Dim ds As DataSet
        Dim sError As String
        ' The result is built in the implicit return variable named after the function. Setting
        ' these fields first gives every exit path a defined value, with
        ' Posicion_muro_seleccionado at -1 whether or not rows are found.
        Cargar_os_muros_da_BD.Muros = Nothing
        Cargar_os_muros_da_BD.Posicion_muro_seleccionado = -1
        Dim sSql As String = "SELECT * FROM DB_HS_Muros"
        ds = acceso.ejecuta_consulta(sSql, sError)
        ' Unlike the save method, a failed query here does not lead to a CREATE TABLE; the method
        ' simply returns the result initialised above.
        If sError = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                Dim iNum As Integer = ds.Tables(0).Rows.Count
                ' ReDim with iNum - 1 as the upper bound gives exactly iNum elements; for 3 rows
                ' the array has elements 0, 1 and 2.
                ReDim Cargar_os_muros_da_BD.Muros(iNum - 1)
                For i As Integer = 0 To iNum - 1
                    ' Each field is read by column name, so the names must match the columns
                    ' created in Gardar_muros_na_BD. Text columns go through FixNull, BIT columns
                    ' through Obten_boolean and INTEGER columns through obten_entero, following
                    ' the column types.
                    Cargar_os_muros_da_BD.Muros(i).Nome_muro = FixNull(ds.Tables(0).Rows(i)("Nome_muro"))
                    Cargar_os_muros_da_BD.Muros(i).bConstitucion_do_muro_C1 = Obten_boolean(ds.Tables(0).Rows(i)("bConstitucion_do_muro_C1"))
                    Cargar_os_muros_da_BD.Muros(i).bConstitucion_do_muro_C2 = Obten_boolean(ds.Tables(0).Rows(i)("bConstitucion_do_muro_C2"))
                    Cargar_os_muros_da_BD.Muros(i).bConstitucion_do_muro_C3 = Obten_boolean(ds.Tables(0).Rows(i)("bConstitucion_do_muro_C3"))
                    Cargar_os_muros_da_BD.Muros(i).bDrenaxe_evacuacion_do_muro_D1 = Obten_boolean(ds.Tables(0).Rows(i)("bDrenaxe_evacuacion_do_muro_D1"))
                    Cargar_os_muros_da_BD.Muros(i).bDrenaxe_evacuacion_do_muro_D2 = Obten_boolean(ds.Tables(0).Rows(i)("bDrenaxe_evacuacion_do_muro_D2"))
                    Cargar_os_muros_da_BD.Muros(i).bDrenaxe_evacuacion_do_muro_D3 = Obten_boolean(ds.Tables(0).Rows(i)("bDrenaxe_evacuacion_do_muro_D3"))
                    Cargar_os_muros_da_BD.Muros(i).bDrenaxe_evacuacion_do_muro_D4 = Obten_boolean(ds.Tables(0).Rows(i)("bDrenaxe_evacuacion_do_muro_D4"))
                    Cargar_os_muros_da_BD.Muros(i).bDrenaxe_evacuacion_do_muro_D5 = Obten_boolean(ds.Tables(0).Rows(i)("bDrenaxe_evacuacion_do_muro_D5"))
                    Cargar_os_muros_da_BD.Muros(i).bE_de_fabrica = Obten_boolean(ds.Tables(0).Rows(i)("bE_de_fabrica"))
                    Cargar_os_muros_da_BD.Muros(i).bE_in_situ = Obten_boolean(ds.Tables(0).Rows(i)("bE_in_situ"))
                    Cargar_os_muros_da_BD.Muros(i).bImpermeabilizacion_do_muro_I1 = Obten_boolean(ds.Tables(0).Rows(i)("bImpermeabilizacion_do_muro_I1"))
                    Cargar_os_muros_da_BD.Muros(i).bImpermeabilizacion_do_muro_I2 = Obten_boolean(ds.Tables(0).Rows(i)("bImpermeabilizacion_do_muro_I2"))
                    Cargar_os_muros_da_BD.Muros(i).bImpermeabilizacion_do_muro_I3 = Obten_boolean(ds.Tables(0).Rows(i)("bImpermeabilizacion_do_muro_I3"))
                    Cargar_os_muros_da_BD.Muros(i).bVentilacion_camara_do_muro_V1 = Obten_boolean(ds.Tables(0).Rows(i)("bVentilacion_camara_do_muro_V1"))
                    ' The e fields were written as plain numbers into INTEGER columns, and here
                    ' they are read back through obten_entero into the same fields.
                    Cargar_os_muros_da_BD.Muros(i).eCoeficiente_permeabilidade = obten_entero(ds.Tables(0).Rows(i)("eCoeficiente_permeabilidade"))
                    Cargar_os_muros_da_BD.Muros(i).eGrado_impermeabilidade_muro = obten_entero(ds.Tables(0).Rows(i)("eGrado_impermeabilidade_muro"))
                    Cargar_os_muros_da_BD.Muros(i).ePresencia_de_auga = obten_entero(ds.Tables(0).Rows(i)("ePresencia_de_auga"))
                    Cargar_os_muros_da_BD.Muros(i).eTipo_de_muro = obten_entero(ds.Tables(0).Rows(i)("eTipo_de_muro"))
                    Cargar_os_muros_da_BD.Muros(i).eTipo_impermeabilizacion_muro = obten_entero(ds.Tables(0).Rows(i)("eTipo_impermeabilizacion_muro"))
                    Cargar_os_muros_da_BD.Muros(i).iNumero_de_sotos = obten_entero(ds.Tables(0).Rows(i)("iNumero_de_sotos"))
                    ' From here on the text fields are restored. The quotes doubled on save are
                    ' stored as single quotes, so values come back exactly as they were before
                    ' escaping.
                    Cargar_os_muros_da_BD.Muros(i).sCoeficiente_permeabilidade = FixNull(ds.Tables(0).Rows(i)("sCoeficiente_permeabilidade"))
                    Cargar_os_muros_da_BD.Muros(i).sCondicions_do_muro = FixNull(ds.Tables(0).Rows(i)("sCondicions_do_muro"))
                    Cargar_os_muros_da_BD.Muros(i).sConstitucion_do_muro_C1 = FixNull(ds.Tables(0).Rows(i)("sConstitucion_do_muro_C1"))
                    Cargar_os_muros_da_BD.Muros(i).sConstitucion_do_muro_C2 = FixNull(ds.Tables(0).Rows(i)("sConstitucion_do_muro_C2"))
                    Cargar_os_muros_da_BD.Muros(i).sConstitucion_do_muro_C3 = FixNull(ds.Tables(0).Rows(i)("sConstitucion_do_muro_C3"))
                    Cargar_os_muros_da_BD.Muros(i).sDrenaxe_evacuacion_do_muro_D1 = FixNull(ds.Tables(0).Rows(i)("sDrenaxe_evacuacion_do_muro_D1"))
                    Cargar_os_muros_da_BD.Muros(i).sDrenaxe_evacuacion_do_muro_D2 = FixNull(ds.Tables(0).Rows(i)("sDrenaxe_evacuacion_do_muro_D2"))
                    Cargar_os_muros_da_BD.Muros(i).sDrenaxe_evacuacion_do_muro_D3 = FixNull(ds.Tables(0).Rows(i)("sDrenaxe_evacuacion_do_muro_D3"))
                    Cargar_os_muros_da_BD.Muros(i).sDrenaxe_evacuacion_do_muro_D4 = FixNull(ds.Tables(0).Rows(i)("sDrenaxe_evacuacion_do_muro_D4"))
                    Cargar_os_muros_da_BD.Muros(i).sDrenaxe_evacuacion_do_muro_D5 = FixNull(ds.Tables(0).Rows(i)("sDrenaxe_evacuacion_do_muro_D5"))
                    Cargar_os_muros_da_BD.Muros(i).sGrado_impermeabilidade_CTE = FixNull(ds.Tables(0).Rows(i)("sGrado_impermeabilidade_CTE"))
                    Cargar_os_muros_da_BD.Muros(i).sGrado_impermeabilidade_muro = FixNull(ds.Tables(0).Rows(i)("sGrado_impermeabilidade_muro"))
                    Cargar_os_muros_da_BD.Muros(i).sImpermeabilizacion_do_muro_I1 = FixNull(ds.Tables(0).Rows(i)("sImpermeabilizacion_do_muro_I1"))
                    Cargar_os_muros_da_BD.Muros(i).sImpermeabilizacion_do_muro_I2 = FixNull(ds.Tables(0).Rows(i)("sImpermeabilizacion_do_muro_I2"))
                    Cargar_os_muros_da_BD.Muros(i).sImpermeabilizacion_do_muro_I3 = FixNull(ds.Tables(0).Rows(i)("sImpermeabilizacion_do_muro_I3"))
                    Cargar_os_muros_da_BD.Muros(i).sPresencia_de_auga = FixNull(ds.Tables(0).Rows(i)("sPresencia_de_auga"))
                    Cargar_os_muros_da_BD.Muros(i).sTipo_de_muro = FixNull(ds.Tables(0).Rows(i)("sTipo_de_muro"))
                    Cargar_os_muros_da_BD.Muros(i).sTipo_impermeabilizacion_muro = FixNull(ds.Tables(0).Rows(i)("sTipo_impermeabilizacion_muro"))
                    Cargar_os_muros_da_BD.Muros(i).sVentilacion_camara_do_muro_V1 = FixNull(ds.Tables(0).Rows(i)("sVentilacion_camara_do_muro_V1"))
                Next
            End If
        End If
    End Function


End Class
