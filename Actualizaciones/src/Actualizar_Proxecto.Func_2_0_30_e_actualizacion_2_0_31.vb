Imports System.IO
Imports Acceso_datos

Partial Public Class Actualizar_Proxecto

    ''' <summary>
    ''' Returns an empty string on success and error text otherwise, which includes the case where
    ''' the table already exists. Each staircase is keyed by Posicion, so two rows with the same
    ''' position are refused.
    ''' </summary>
    Private Function Func_2_0_30_Crear_taboa_DB_SI_Escaleiras(ByVal acceso As Acceso_datos.Acceso_datos) As String
        Dim sql As String = "CREATE TABLE DB_SI_Escaleiras (" & _
            "Posicion INTEGER, " & _
            "Nome_escaleira TEXT(255), " & _
            "eUso_previsto INTEGER, " & _
            "eAltura_de_evacuacion INTEGER, " & _
            "eProteccion_minima_proxecto INTEGER, " & _
            "eTipo_de_evacuacion INTEGER, " & _
            "sUso_previsto TEXT(255), " & _
            "sAltura_de_evacuacion TEXT(255), " & _
            "sProteccion_minima_proxecto TEXT(255), " & _
            "sTipo_de_evacuacion TEXT(255), " & _
            "sProteccion_minima_DBSI TEXT(255), " & _
            "PRIMARY KEY (Posicion))"
        Return acceso.ejecuta_actualizacion(sql)
    End Function

    ''' <summary>
    ''' The result works the same way as for the staircase table, with the "e" columns holding
    ''' numbers and the "s" columns their text form.
    ''' </summary>
    Private Function Func_2_0_30_Crear_taboa_DB_SI_Portas_de_evacuacion(ByVal acceso As Acceso_datos.Acceso_datos) As String
        Dim sql As String = "CREATE TABLE DB_SI_Portas_de_evacuacion (" & _
            "Posicion INTEGER, " & _
            "Nome_porta_de_evacuacion TEXT(255), " & _
            "eNum_persoas_porta_de_evacuacion INTEGER, " & _
            "eTipo_porta_de_evacuacion INTEGER, " & _
            "eTipo_de_manobra_porta_de_evacuacion INTEGER, " & _
            "bAbre_no_sentido_da_evacuacion BIT, " & _
            "bCumpre_requisitos BIT, " & _
            "sNum_persoas_porta_de_evacuacion TEXT(255), " & _
            "sTipo_porta_de_evacuacion TEXT(255), " & _
            "sTipo_de_manobra_porta_de_evacuacion TEXT(255), " & _
            "PRIMARY KEY (Posicion))"
        Return acceso.ejecuta_actualizacion(sql)
    End Function

    ''' <summary>
    ''' This table is keyed by iPosicion rather than Posicion. It refers to a door and a staircase
    ''' through iID_porta and iID_escaleira without any foreign-key constraint, so the links are not
    ''' checked by the database.
    ''' </summary>
    Private Function Func_2_0_30_Crear_taboa_DB_SI_Elementos_de_evacuacion(ByVal acceso As Acceso_datos.Acceso_datos) As String
        Dim sql As String = "CREATE TABLE DB_SI_Elementos_de_evacuacion (" & _
            "iPosicion INTEGER, " & _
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
            "sDefinicions TEXT," & _
            "PRIMARY KEY (iPosicion))"
        Return acceso.ejecuta_actualizacion(sql)
    End Function

    ''' <summary>
    ''' Files are renamed before any database step and without a result of their own, so a failed
    ''' table update still leaves the new names in place. The version is recorded only after both
    ''' table updates succeed, and a run that stops earlier can simply be repeated because no
    ''' "_generado.rtf" files remain to rename.
    ''' </summary>
    Private Function actualizacion_2_0_31() As mensaxe_actualizar_proxecto
        'Renomea os arquivos _generado.rtf como _gen.rtf.
        Dim ruta_00 As String = _ruta_proxecto & _
            System.IO.Path.DirectorySeparatorChar & _
            "00 Documentos"
        Dim ruta_01 As String = _ruta_proxecto & _
            System.IO.Path.DirectorySeparatorChar & _
            "01 Memoria"
        Dim ruta_02 As String = _ruta_proxecto & _
            System.IO.Path.DirectorySeparatorChar & _
            "02 Planos"
        Func_2_0_31_Cambiar_extension_generado_por_gen(ruta_00)
        Func_2_0_31_Cambiar_extension_generado_por_gen(ruta_01)
        Func_2_0_31_Cambiar_extension_generado_por_gen(ruta_02)
        If Func_2_0_31_Actualizar_taboa_saidas_recintos_2_0_31() = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        If Func_2_0_31_Actualizar_taboa_DBSI_sectores_2_0_31() = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        If Me.actualizar_version_do_proxecto("2.0.31") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        Return mensaxe_actualizar_proxecto.actualizacion_exitosa
    End Function

    Private Sub Func_2_0_31_Cambiar_extension_generado_por_gen(ByVal dir As String)
        'Percorrese o directorio de maneira recursiva para cambiar todos os arquivos do directorio e
        'os subdirectorios.
        'Recorremos os arquivos
        If Directory.Exists(dir) Then
            ' Both lists are read before any rename, so files moved in this pass are not visited
            ' again.
            Dim direc() As String = Directory.GetFiles(dir)
            Dim direcs() As String = Directory.GetDirectories(dir)
            If Not IsNothing(direc) Then
                Dim dir2 As String = ""
                Dim item As String = ""
                For i As Integer = 0 To direc.Length() - 1
                    item = direc(i)
                    ' EndsWith here is case-sensitive, so a name such as "Plan_GENERADO.RTF" is
                    ' left unchanged.
                    If item.EndsWith("_generado.rtf") Then
                        'Temos que cambiar _generado.rtf por _gen.rtf
                        Try
                            ' Replace acts on the whole path, for example "C:\P\01
                            ' Memoria\m_generado.rtf" becomes "C:\P\01 Memoria\m_gen.rtf", and a
                            ' folder name containing the same text would change too.
                            dir2 = item.Replace("_generado.rtf", "_gen.rtf")
                        Catch ex As Exception
                            dir2 = ""
                        End Try
                        ' This check also catches the empty value set when Replace fails, so no
                        ' Move or Delete is attempted then.
                        If dir2.EndsWith("_gen.rtf") Then
                            'O intento de cambio tivo exito.
                            'Miramos se existe o arquivo destino
                            If File.Exists(dir2) Then
                                'Eliminamos o arquivo orixe, pois ainda que o renomeasemos existiria 
                                'tamén o arquivo destino.
                                Try
                                    ' An existing "_gen.rtf" always wins over the old file. A file
                                    ' that cannot be deleted or moved is silently left as it was,
                                    ' and the update still reports success.
                                    File.Delete(item)
                                Catch ex As Exception
                                End Try
                            Else
                                'Non existe o arquivo destino, polo que cambiamos o nome
                                Try
                                    File.Move(item, dir2)
                                Catch ex As Exception
                                End Try
                            End If
                        End If
                    End If
                Next
            End If
            'Recorremos os subdirectorios de forma recursiva.
            If Not IsNothing(direcs) Then
                For j As Integer = 0 To direcs.Length() - 1
                    Func_2_0_31_Cambiar_extension_generado_por_gen(direcs(j))
                Next
            End If
        End If
    End Sub

    Public Function Func_2_0_31_Actualizar_taboa_saidas_recintos_2_0_31() As mensaxe_actualizar_proxecto
        'Actualiza os campos da taboa de saidas dos recintos.
        '   La columna bE_porta es OBLIGATORIA en 2.0.31
        Dim acceso As Acceso_datos.Acceso_datos
        ' The Jet 4.0 provider exists only for 32-bit processes, so this code needs to run as x86.
        Dim conn2 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _
            _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")
        Dim valor_array As System.Data.DataSet
        Dim respuesta As String
        ' The result starts as success and any failed step lowers it. Only a failure to create a
        ' table jumps to the end, while a failure on a single column lets the remaining checks
        ' still run.
        Dim resultado As mensaxe_actualizar_proxecto = mensaxe_actualizar_proxecto.actualizacion_exitosa
        Dim sql As String

        acceso = New Acceso_datos.Acceso_datos
        acceso.conexion = conn2

        'Comprobamos que exista la tabla DB_SI_Saidas_dos_recintos
        sql = "SELECT * FROM DB_SI_Saidas_dos_recintos"
        valor_array = acceso.ejecuta_consulta(sql, respuesta)
        ' Any query error is taken to mean the table is missing, so an error with another cause
        ' also leads to a create attempt, which then fails because the table already exists.
        If respuesta <> "" Then
            'Fallo al realizar la consulta, es de suponer que es porque no existe.
            respuesta = Func_2_0_31_Crear_taboa_DB_SI_saidas_dos_recintos(acceso)
            If respuesta <> "" Then
                'No existe la tabla DB_SI_Saidas_dos_recintos y no la podemos crear.
                Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Saidas_dos_recintos en la base de datos P_0000001" & respuesta)
                resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                ' Jumping to A skips the checks on DB_SI_Portas_de_evacuacion but still closes the
                ' connection.
                GoTo A
            End If
        Else
            'Comprobamos que exista el campo bE_porta
            sql = "SELECT bE_porta FROM DB_SI_Saidas_dos_recintos"
            valor_array = acceso.ejecuta_consulta(sql, respuesta)
            ' A query naming a missing column fails, which is how the missing column is detected.
            If respuesta <> "" Then
                'Intentamos introducir la columna
                sql = "ALTER TABLE DB_SI_Saidas_dos_recintos ADD COLUMN bE_porta BIT"
                respuesta = acceso.ejecuta_actualizacion(sql)
                If respuesta = "" Then
                    'Se añadió bien la columna. Actualizamos los datos.
                    valor_array = acceso.ejecuta_consulta("UPDATE DB_SI_Saidas_dos_recintos SET bE_porta = false", respuesta)
                    If respuesta <> "" Then
                        'Fallo na actualizacion de los datos
                        Log.gardar_log("2.0.41 -> No se pudo actualizar los datos da columna bE_porta a la tabla DB_SI_Saidas_dos_recintos en la base de datos P_0000001" & respuesta)
                        resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                    End If
                Else
                    'No se pudo introducir la columna bE_porta en la tabla DB_SI_Saidas_dos_recintos
                    Log.gardar_log("2.0.41 -> No se pudo añadir la columna bE_porta a la tabla DB_SI_Saidas_dos_recintos en la base de datos P_0000001" & respuesta)
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If
            End If
        End If

        'Comprobamos que exista la tabla DB_SI_Portas_de_evacuacion
        sql = "SELECT * FROM DB_SI_Portas_de_evacuacion"
        valor_array = acceso.ejecuta_consulta(sql, respuesta)
        If respuesta <> "" Then
            'Fallo al realizar la consulta, es de suponer que es porque no existe.
            respuesta = Func_2_0_31_Crear_taboa_DB_SI_Portas_de_evacuacion(acceso)
            If respuesta <> "" Then
                'No existe la tabla DB_SI_Portas_de_evacuacion y no la podemos crear.
                Log.gardar_log("2.0.41 -> No se pudo crear la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001" & respuesta)
                resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                GoTo A
            End If
        Else
            '   La columna iID_recinto es OBLIGATORIA en 2.0.31
            '   La columna iID_saida es OBLIGATORIA en 2.0.31
            'Comprobamos que exista el campo iID_recinto
            sql = "SELECT iID_recinto FROM DB_SI_Portas_de_evacuacion"
            valor_array = acceso.ejecuta_consulta(sql, respuesta)
            If respuesta <> "" Then
                'Intentamos introducir la columna
                sql = "ALTER TABLE DB_SI_Portas_de_evacuacion ADD COLUMN iID_recinto INTEGER"
                respuesta = acceso.ejecuta_actualizacion(sql)
                If respuesta = "" Then
                    'Se añadió bien la columna. Actualizamos os datos.
                    valor_array = acceso.ejecuta_consulta("UPDATE DB_SI_Portas_de_evacuacion SET iID_recinto = -1", respuesta)
                    If respuesta <> "" Then
                        'Fallo na actualizacion de los datos
                        Log.gardar_log("2.0.41 -> No se pudo actualizar los datos da columna iID_recinto a la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001" & respuesta)
                        resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                    End If
                Else
                    'No se pudo introducir la columna iID_recinto en la tabla DB_SI_Portas_de_evacuacion
                    Log.gardar_log("2.0.41 -> No se pudo añadir la columna iID_recinto a la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001" & respuesta)
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If
            End If

            'Comprobamos que exista el campo iID_saida
            sql = "SELECT iID_saida FROM DB_SI_Portas_de_evacuacion"
            valor_array = acceso.ejecuta_consulta(sql, respuesta)
            If respuesta <> "" Then
                'Intentamos introducir la columna
                sql = "ALTER TABLE DB_SI_Portas_de_evacuacion ADD COLUMN iID_saida INTEGER"
                respuesta = acceso.ejecuta_actualizacion(sql)
                If respuesta = "" Then
                    'Se añadió bien la columna. Actualizamos os datos.
                    valor_array = acceso.ejecuta_consulta("UPDATE DB_SI_Portas_de_evacuacion SET iID_saida = -1", respuesta)
                    If respuesta <> "" Then
                        'Fallo na actualizacion de los datos
                        Log.gardar_log("2.0.41 -> No se pudo actualizar los datos da columna iID_saida a la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001" & respuesta)
                        resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                    End If
                Else
                    'No se pudo introducir la columna iID_saida en la tabla DB_SI_Portas_de_evacuacion
                    Log.gardar_log("2.0.41 -> No se pudo añadir la columna iID_saida a la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001" & respuesta)
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If
            End If

            'Comprobamos que exista el campo iOcupacion
            sql = "SELECT iOcupacion FROM DB_SI_Portas_de_evacuacion"
            valor_array = acceso.ejecuta_consulta(sql, respuesta)
            If respuesta <> "" Then
                'Intentamos introducir la columna
                sql = "ALTER TABLE DB_SI_Portas_de_evacuacion ADD COLUMN iOcupacion INTEGER"
                respuesta = acceso.ejecuta_actualizacion(sql)
                If respuesta = "" Then
                    'Se añadió bien la columna. Actualizamos os datos.
                    valor_array = acceso.ejecuta_consulta("UPDATE DB_SI_Portas_de_evacuacion SET iOcupacion = 0", respuesta)
                    If respuesta <> "" Then
                        'Fallo na actualizacion de los datos
                        Log.gardar_log("2.0.41 -> No se pudo actualizar los datos da columna iOcupacion a la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001" & respuesta)
                        resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                    End If
                Else
                    'No se pudo introducir la columna iOcupacion en la tabla DB_SI_Portas_de_evacuacion
                    Log.gardar_log("2.0.41 -> No se pudo añadir la columna iOcupacion a la tabla DB_SI_Portas_de_evacuacion en la base de datos P_0000001" & respuesta)
                    resultado = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                End If
            End If
        End If

A:
        ' Errors while closing are ignored so that the result already worked out is always
        ' returned.
        Try
            'Pechamos a conexión de acceso aos datos.
            acceso.cerrar_conexion()
        Catch ex As Exception
        End Try

        Return resultado
    End Function

    ''' <summary>
    ''' Returns an empty string when the table was created and the error text otherwise. The rows
    ''' are keyed by the pair of exit and room.
    ''' </summary>
    Private Function Func_2_0_31_Crear_taboa_DB_SI_saidas_dos_recintos(ByVal acceso As Acceso_datos.Acceso_datos) As String
        Dim sql As String = "CREATE TABLE DB_SI_Saidas_dos_recintos (" & _
            "ID_saida INTEGER, " & _
            "ID_Recinto INTEGER, " & _
            "sSaida_nome TEXT(255), " & _
            "eSaida_tipo INTEGER, " & _
            "iSaida_ocupacion_prevista INTEGER, " & _
            "iSaida_ocupantes INTEGER, " & _
            "sSaida_tipo TEXT(255), " & _
            "bE_porta BIT, " & _
            "PRIMARY KEY (ID_saida, ID_recinto))"
        Return acceso.ejecuta_actualizacion(sql)
    End Function

End Class
