' Adds the DB_SI tables for the database update to 29_0 and provides helpers that work against
' them. Four methods each send one CREATE TABLE statement through the shared Acceso_datos object
' and pass back the string that ejecuta_actualizacion returns. Two lookup methods find a row by
' its name and return its integer key. Dotacions rows point to recintos and locais through plain
' ID_recinto and ID_local columns, with no declared foreign keys, so these lookups only find rows
' once the tables exist and hold data.
Partial Public Class Actualizar_Proxecto

#Region "Actualizacion de BD a 29_0"

    ''' <summary>
    ''' Closes the connection and ignores any exception from closing, so the update can carry on or
    ''' finish even when the connection is already broken.
    ''' </summary>
    Private Function Cerrar_acceso_a_bd(ByRef acceso As Acceso_datos.Acceso_datos) As Boolean
        Try

            acceso.cerrar_conexion()

        Catch ex As Exception

        End Try

    End Function

    Private Function Func_2_0_29_Obtener_Id_recinto(ByVal acceso As Acceso_datos.Acceso_datos, ByVal nome_recinto As String) As Integer

        Dim Datos As DataSet
        Dim consulta As String
        Dim Mensaxe_error As String

        ' Single quotes in the name are doubled so the value stays inside the SQL literal, e.g.
        ' O'Neil becomes 'O''Neil'.
        consulta = "SELECT * FROM DB_SI_Recintos WHERE Nome_recinto = '" & Replace(nome_recinto, "'", "''") & "'"

        Try
            Datos = acceso.ejecuta_consulta(consulta, Mensaxe_error)

            ' The row is read only when Mensaxe_error comes back empty; otherwise the code falls
            ' through to -1.
            If Mensaxe_error = "" Then
                If Datos.Tables(0).Rows.Count > 0 Then
                    ' Only the first matching row is used, so if two recintos share a name the ID
                    ' of whichever row comes first is returned.
                    Return Datos.Tables(0).Rows(0).Item("ID_recinto")
                End If
            End If

        Catch ex As Exception

        End Try

        ' -1 means no match, a reported query error or an exception; callers must check for it
        ' before using the value as a key.
        Return -1
    End Function

    Private Function Func_2_0_29_Obtener_Id_local(ByVal acceso As Acceso_datos.Acceso_datos, ByVal nome_local As String) As Integer

        Dim Datos As DataSet
        Dim consulta As String
        Dim Mensaxe_error As String

        ' Quotes are doubled the same way as in the recinto lookup.
        consulta = "SELECT * FROM DB_SI_Locais WHERE Nome_local = '" & Replace(nome_local, "'", "''") & "'"

        Try
            Datos = acceso.ejecuta_consulta(consulta, Mensaxe_error)

            If Mensaxe_error = "" Then
                If Datos.Tables(0).Rows.Count > 0 Then
                    ' As with recintos, a duplicated Nome_local yields the first row's ID_local.
                    Return Datos.Tables(0).Rows(0).Item("ID_local")
                End If
            End If

        Catch ex As Exception

        End Try

        Return -1
    End Function

    Private Function Func_2_0_29_Crear_taboa_DB_SI_Recintos(ByVal acceso As Acceso_datos.Acceso_datos) As String

        Dim consulta As String

        ' ID_recinto is the key and the value the dotacions and saidas tables refer to.
        consulta = "CREATE TABLE DB_SI_Recintos " & _
                    "(ID_recinto INTEGER, Nome_recinto TEXT(255), bAltura_de_evacuacion BIT, bSalvar_altura_de_2_m BIT, dRecinto_lonxitude_max_DBSI DOUBLE, dRecinto_lonxitude_max_dos_recorridos_DBSI DOUBLE, " & _
                    "dRecinto_lonxitude_max_dos_recorridos_proxecto DOUBLE, dRecinto_lonxitude_max_proxecto DOUBLE, dRecinto_m2_persoas DOUBLE, dRecinto_superficie DOUBLE, eRecinto_uso INTEGER, " & _
                    "eRecinto_zona_de_actividade INTEGER, iNumero_de_salidas INTEGER, iRecinto_mini_uso INTEGER, iRecinto_num_persoas INTEGER, sRecinto_mini_uso TEXT(255), sRecinto_uso TEXT(255), sRecinto_zona_de_actividade TEXT(255), bChequeado BIT, PRIMARY KEY (ID_recinto))"

        Return acceso.ejecuta_actualizacion(consulta)

    End Function

    Private Function Func_2_0_29_Crear_taboa_DB_SI_dotacions(ByVal acceso As Acceso_datos.Acceso_datos) As String

        Dim consulta As String

        ' ID_recinto and ID_local tie each dotacion to a recinto or a local.
        consulta = "CREATE TABLE DB_SI_Dotacions " & _
                    "(ID_dotacion INTEGER, sNome_dotacion TEXT(255), dAltura_de_evacuacion_ascendente DOUBLE, dAltura_de_evacuacion_descendente DOUBLE, dSuperficie DOUBLE, eAscensor_de_emergencia INTEGER, eBocas_de_incendio INTEGER, eColumna_seca INTEGER, eExtintor_portatil INTEGER, eHidrantes_exteriores INTEGER, " & _
                    "eInstalacion_automatica_extincion INTEGER, eSistema_alarma INTEGER, eSistema_deteccion INTEGER, eSistema_deteccion_y_alarma INTEGER, eTipo_dotacion INTEGER, eUso_previsto INTEGER, sTipo_dotacion TEXT(255), sUso_previsto TEXT(255), " & _
                    "ID_recinto INTEGER, ID_local INTEGER, PRIMARY KEY (ID_dotacion))"

        Return acceso.ejecuta_actualizacion(consulta)

    End Function

    Private Function Func_2_0_29_Crear_taboa_DB_SI_saidas_dos_recintos(ByVal acceso As Acceso_datos.Acceso_datos) As String

        Dim consulta As String

        ' The composite key lets the same ID_saida number be reused in different recintos, e.g.
        ' saida 1 can exist for recinto 3 and for recinto 7.
        consulta = "CREATE TABLE DB_SI_Saidas_dos_recintos " & _
                    "(ID_saida INTEGER, ID_Recinto INTEGER, sSaida_nome TEXT(255), eSaida_tipo INTEGER, iSaida_ocupacion_prevista INTEGER, iSaida_ocupantes INTEGER, sSaida_tipo TEXT(255), PRIMARY KEY (ID_saida, ID_recinto))"

        Return acceso.ejecuta_actualizacion(consulta)

    End Function

    Private Function Func_2_0_29_Crear_taboa_DB_SI_locais(ByVal acceso As Acceso_datos.Acceso_datos) As String

        Dim consulta As String

        ' ID_local is the key even though it is listed near the end, and names are not constrained
        ' to be unique.
        consulta = "CREATE TABLE DB_SI_Locais " & _
                    "(Nome_local TEXT(255), Cumpre_condicions_local BIT, eClasificacion_local INTEGER, eResistencia_local INTEGER, eTamano_local INTEGER, eUso_local INTEGER, posicion_local INTEGER, sClasificacion_local TEXT(255), sResistencia_local TEXT(255), sTamano_local TEXT(255), sUso_local TEXT, Tempo_local INTEGER, ID_local INTEGER, bChequeado BIT, PRIMARY KEY (ID_local))"

        Return acceso.ejecuta_actualizacion(consulta)

    End Function

#End Region

End Class
