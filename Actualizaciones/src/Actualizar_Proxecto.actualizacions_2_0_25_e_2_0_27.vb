' Copies four control values of one form from Form_Codigo_Tecnico_DB_HS_controis into
' FCodigo_Tecnico_DB_HS_controis in the project's P_000001.mdb, and copies one text file into the
' new form's text folder. It then records version 2.0.25. The step for 2.0.27 only records its
' version. Both functions are part of the partial Actualizar_Proxecto class and rely on its
' _ruta_proxecto folder, its conexionCat connection and its actualizar_version_do_proxecto method.
' Each control goes through the same select, check and insert block, so a missing control or a
' failed query skips only that control.
Imports OleDb

Partial Public Class Actualizar_Proxecto

    ''' <summary>
    ''' Returns fallo_na_actualizacion only when writing the 2.0.25 version number fails. Query and
    ''' insert errors for single controls do not change the result.
    ''' </summary>
    Private Function actualizacion_2_0_25() As mensaxe_actualizar_proxecto

        ' Points at P_000001.mdb inside the folder in _ruta_proxecto through the Jet 4.0 OLE DB
        ' provider. The connection is handed to obxAux rather than opened here.
        Dim con_mdb_proxecto As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source = " & _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")


        ' obxAcceso_datos is bound to the catalogue connection and obxAux to the project .mdb.
        ' Only obxAux runs queries below, but both are closed on every path out of the guarded
        ' block.
        Dim obxAcceso_datos, obxAux As Acceso_datos.Acceso_datos
        obxAcceso_datos = New Acceso_datos.Acceso_datos
        obxAux = New Acceso_datos.Acceso_datos

        ' All the work, including recording the version, runs only when conexionCat is set. When
        ' it is Nothing, the function still reports success without touching the project.
        If Not Me.conexionCat Is Nothing And Not con_mdb_proxecto Is Nothing Then
            Dim erro_consulta As String
            Dim ds As DataSet
            obxAcceso_datos.conexion = Me.conexionCat
            obxAux.conexion = con_mdb_proxecto

            ' This first query only checks whether the source table can be read and has rows. Its
            ' result decides whether any copying happens, and ejecuta_consulta reports failure
            ' through erro_consulta.
            ds = obxAux.ejecuta_consulta("SELECT * FROM Form_Codigo_Tecnico_DB_HS_controis", erro_consulta)
            'Debido a un fallo dende a versión 1.0.1 do xestor de actualizacións as táboas .mdb non estaban
            'a actualizarse así que hai que preguntar se hai que facer unha actualización de táboas de
            'fichas e controis en tiempo de execución. Faise chamada a unha función que ten implementado
            'os pasos para actualizar as táboas de formularios e controis sen ser necesaria unha actualización
            'real do proxecto.

            funciones.Clase_paneis_estaticos.Crear_taboa_valores_dun_formulario(con_mdb_proxecto, "FCodigo_Tecnico_DB_HS_controis")
            ' An empty erro_consulta means the check query succeeded. Any error text skips all
            ' copying, but control still falls through to the version update.
            If erro_consulta = "" Then
                If Not ds Is Nothing Then
                    Dim num_rexistros As Integer
                    num_rexistros = ds.Tables(0).Rows.Count
                    ' With zero rows in the source table there is nothing to migrate, so all four
                    ' controls and the text file are skipped.
                    If num_rexistros > 0 Then
                        'Actualizamos o valor do control 'Form_Codigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si'
                        ds = obxAux.ejecuta_consulta("SELECT * FROM Form_Codigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'Form_Codigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si'", erro_consulta)
                        ' Each control re-checks the error text, the DataSet and the row count,
                        ' because a control may be absent even when the table has rows.
                        If erro_consulta = "" Then
                            If Not ds Is Nothing Then
                                num_rexistros = ds.Tables(0).Rows.Count
                                ' Only the first matching row is copied, so duplicate rows for the
                                ' same control name in the source table are ignored.
                                If num_rexistros > 0 Then
                                    Dim consulta_insert As String
                                    ' The form prefix is renamed in the control name. For example,
                                    ' 'Form_Codigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si'
                                    ' becomes
                                    ' 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si'.
                                    ' TAG and VALOR have single quotes doubled, so a'b is written
                                    ' as 'a''b'. A null TAG or VALOR becomes an empty string
                                    ' through Convert.ToString.
                                    consulta_insert = "INSERT INTO FCodigo_Tecnico_DB_HS_controis " & _
                                            "(NOME_CONTROL, " & _
                                            "TAG, " & _
                                            "VALOR) " & _
                                            "VALUES " & _
                                            "('" & Replace(ds.Tables(0).Rows(0).Item("NOME_CONTROL"), "Form_Codigo_Tecnico_DB_HS", "FCodigo_Tecnico_DB_HS") & "', " & _
                                            "'" & Replace(Convert.ToString(ds.Tables(0).Rows(0).Item("TAG")), "'", "''") & "', " & _
                                            "'" & Replace(Convert.ToString(ds.Tables(0).Rows(0).Item("VALOR")), "'", "''") & "')"
                                    ' The insert result overwrites erro_consulta, but the next
                                    ' select assigns it again. A failed insert therefore does not
                                    ' stop the following controls.
                                    erro_consulta = obxAux.ejecuta_actualizacion(consulta_insert)
                                End If
                            End If
                        End If

                        'Actualizamos o valor do control 'Form_Codigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_No'
                        ds = obxAux.ejecuta_consulta("SELECT * FROM Form_Codigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'Form_Codigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_No'", erro_consulta)
                        ' Same block as above for the 'No' radio button of the same group, so both
                        ' choices of the pair reach the new table.
                        If erro_consulta = "" Then
                            If Not ds Is Nothing Then
                                num_rexistros = ds.Tables(0).Rows.Count
                                If num_rexistros > 0 Then
                                    Dim consulta_insert As String
                                    consulta_insert = "INSERT INTO FCodigo_Tecnico_DB_HS_controis " & _
                                            "(NOME_CONTROL, " & _
                                            "TAG, " & _
                                            "VALOR) " & _
                                            "VALUES " & _
                                            "('" & Replace(ds.Tables(0).Rows(0).Item("NOME_CONTROL"), "Form_Codigo_Tecnico_DB_HS", "FCodigo_Tecnico_DB_HS") & "', " & _
                                            "'" & Replace(Convert.ToString(ds.Tables(0).Rows(0).Item("TAG")), "'", "''") & "', " & _
                                            "'" & Replace(Convert.ToString(ds.Tables(0).Rows(0).Item("VALOR")), "'", "''") & "')"
                                    erro_consulta = obxAux.ejecuta_actualizacion(consulta_insert)
                                End If
                            End If
                        End If

                        'Actualizamos o valor do control 'Form_Codigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_asistencia'
                        ds = obxAux.ejecuta_consulta("SELECT * FROM Form_Codigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'Form_Codigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_asistencia'", erro_consulta)
                        ' Same block again for the first option of the justification-type group
                        ' box on the second panel.
                        If erro_consulta = "" Then
                            If Not ds Is Nothing Then
                                num_rexistros = ds.Tables(0).Rows.Count
                                If num_rexistros > 0 Then
                                    Dim consulta_insert As String
                                    consulta_insert = "INSERT INTO FCodigo_Tecnico_DB_HS_controis " & _
                                            "(NOME_CONTROL, " & _
                                            "TAG, " & _
                                            "VALOR) " & _
                                            "VALUES " & _
                                            "('" & Replace(ds.Tables(0).Rows(0).Item("NOME_CONTROL"), "Form_Codigo_Tecnico_DB_HS", "FCodigo_Tecnico_DB_HS") & "', " & _
                                            "'" & Replace(Convert.ToString(ds.Tables(0).Rows(0).Item("TAG")), "'", "''") & "', " & _
                                            "'" & Replace(Convert.ToString(ds.Tables(0).Rows(0).Item("VALOR")), "'", "''") & "')"
                                    erro_consulta = obxAux.ejecuta_actualizacion(consulta_insert)
                                End If
                            End If
                        End If

                        'Actualizamos o valor do control 'Form_Codigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_texto'
                        ds = obxAux.ejecuta_consulta("SELECT * FROM Form_Codigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'Form_Codigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_texto'", erro_consulta)
                        ' Same block for the second option of the justification-type group. Its
                        ' text content is handled by the file copy that follows.
                        If erro_consulta = "" Then
                            If Not ds Is Nothing Then
                                num_rexistros = ds.Tables(0).Rows.Count
                                If num_rexistros > 0 Then
                                    Dim consulta_insert As String
                                    consulta_insert = "INSERT INTO FCodigo_Tecnico_DB_HS_controis " & _
                                            "(NOME_CONTROL, " & _
                                            "TAG, " & _
                                            "VALOR) " & _
                                            "VALUES " & _
                                            "('" & Replace(ds.Tables(0).Rows(0).Item("NOME_CONTROL"), "Form_Codigo_Tecnico_DB_HS", "FCodigo_Tecnico_DB_HS") & "', " & _
                                            "'" & Replace(Convert.ToString(ds.Tables(0).Rows(0).Item("TAG")), "'", "''") & "', " & _
                                            "'" & Replace(Convert.ToString(ds.Tables(0).Rows(0).Item("VALOR")), "'", "''") & "')"
                                    erro_consulta = obxAux.ejecuta_actualizacion(consulta_insert)
                                End If
                            End If
                        End If
                        ' Text content for the form is kept as files under 07 BD\Textos, with one
                        ' subfolder per form name. TextControl_011 is copied only when it exists
                        ' in the old form's folder.
                        If System.IO.File.Exists(_ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD\Textos\Form_Codigo_Tecnico_DB_HS\TextControl_011") Then
                            Try
                                ' CreateDirectory also succeeds when the folder already exists, so
                                ' the copy always has a destination folder.
                                System.IO.Directory.CreateDirectory(_ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD\Textos\FCodigo_Tecnico_DB_HS")
                                ' Overwrite is False, so if the target file already exists,
                                ' File.Copy throws. The empty Catch then leaves the existing file
                                ' as it is and the update goes on.
                                System.IO.File.Copy(_ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD\Textos\Form_Codigo_Tecnico_DB_HS\TextControl_011", _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD\Textos\FCodigo_Tecnico_DB_HS\TextControl_011", False)
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                End If
            End If

            ' Recording 2.0.25 is the only step whose failure is returned. Both data-access
            ' objects are closed on this path as well as on the success path below.
            If Me.actualizar_version_do_proxecto("2.0.25") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
                obxAcceso_datos.cerrar_conexion()
                obxAux.cerrar_conexion()
                Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            obxAcceso_datos.cerrar_conexion()
            obxAux.cerrar_conexion()
            ds = Nothing

        End If
        ' Reached both after a finished update and when conexionCat was Nothing.
        Return mensaxe_actualizar_proxecto.actualizacion_exitosa
    End Function

    ''' <summary>
    ''' Makes no data changes. It only writes 2.0.27 as the project version and passes on whether
    ''' that write failed.
    ''' </summary>
    Private Function actualizacion_2_0_27() As mensaxe_actualizar_proxecto
        If Me.actualizar_version_do_proxecto("2.0.27") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa
    End Function


End Class
