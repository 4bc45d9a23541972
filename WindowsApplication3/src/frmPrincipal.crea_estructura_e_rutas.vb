' Builds a fixed folder tree under ruta_proyectos, keeps project rows in the shared database
' (oConexion_G) and the project database (oConexion_Proyecto) up to date, and sends menu and
' toolbar actions on to other forms. crea_estructura passes its flag to crea_nueva_estructura,
' which calls devuelve_ruta once per leaf folder, may copy the "07 BD" folder, and makes sure a
' ".prox" file is present. The database routines report through the shared error_txt, and each
' step overwrites the value left by the step before. Quita_proxecto_da_lista and Elimina_proxecto
' close the project connection before deleting rows, and Elimina_proxecto also removes the project
' folder.
Imports Acceso_datos
Imports funciones.funciones
Imports var_global
Imports Microsoft.win32
Imports System.Data
Imports System.IO
Imports CTE
Imports Menus
Imports Agentes

Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx

    '................................................................................................................................
    Private Sub crea_nueva_estructura(ByVal nuevo As Boolean)

        ' Each call names only a leaf path, because devuelve_ruta also creates every missing
        ' parent; "00 Documentos" is created by this first call and reused by the three that
        ' follow.
        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "00 Documentos" & Path.DirectorySeparatorChar & "Documentos TORTAFEN")


        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "00 Documentos" & Path.DirectorySeparatorChar & "Documentos LOE")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "00 Documentos" & Path.DirectorySeparatorChar & "Otros")


        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "00 Documentos" & Path.DirectorySeparatorChar & "Libro Edificio")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "01 Memoria" & Path.DirectorySeparatorChar & "Expositiva y descriptiva")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "01 Memoria" & Path.DirectorySeparatorChar & "Justificativa")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "01 Memoria" & Path.DirectorySeparatorChar & "Presupuesto")
        ' "02 Planos" has no subfolders, so its path stops at the top-level folder.
        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "02 Planos")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "03 Direccion de obra" & Path.DirectorySeparatorChar & "Imagenes")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "03 Direccion de obra" & Path.DirectorySeparatorChar & "Documentos")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "03 Direccion de obra" & Path.DirectorySeparatorChar & "Otros")
        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "04 Final de Obra")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "05 Documentos asociados" & Path.DirectorySeparatorChar & "Imagenes")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "05 Documentos asociados" & Path.DirectorySeparatorChar & "Documentos")

        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "05 Documentos asociados" & Path.DirectorySeparatorChar & "Otros")
        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "06 Agentes")
        devuelve_ruta(ruta_proyectos & Path.DirectorySeparatorChar & "07 BD")
        ' Only a new project gets the copy, and the source is passed as the bare name "07 BD"
        ' rather than as a path under ruta_proyectos.
        If nuevo Then
            Copia_directorio("07 BD", ruta_proyectos & Path.DirectorySeparatorChar & "07 BD", False)
        End If

        ' Directory.GetFiles without a search option lists top-level files only, and
        ' EndsWith(String) compares case-sensitively, so a file ending in ".PROX" or one in a
        ' subfolder does not count.
        If Directory.Exists(ruta_proyectos) Then
            Dim Archivos() As String = Directory.GetFiles(ruta_proyectos)
            Dim existe_fproxect As Boolean = False
            If Archivos IsNot Nothing Then
                For Each file As String In Archivos
                    If file.EndsWith(".prox") Then
                        existe_fproxect = True
                    End If
                Next
            End If
            If Not existe_fproxect Then
                ' File.Create returns an open FileStream; Close releases the handle so the new
                ' empty file is not left locked.
                File.Create(ruta_proyectos & Path.DirectorySeparatorChar & "inicio.prox").Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Splits the path on the separator and rebuilds it one component at a time, creating each
    ''' prefix that is missing. For "C:\P\01 Memoria\Justificativa" the prefixes are "C:", "C:\P\",
    ''' "C:\P\01 Memoria\" and so on. Empty components, such as those from doubled separators, are
    ''' skipped but still get a separator, so the prefix keeps its shape. Exceptions from
    ''' CreateDirectory are caught, and the loop then goes on to the next component.
    ''' </summary>
    Private Sub devuelve_ruta(ByVal ruta As String)
        Dim cad() As String = ruta.Split(System.IO.Path.DirectorySeparatorChar)
        Dim pila As String = ""
        For i As Integer = 0 To cad.Length - 1
            pila &= cad(i)

            If (cad(i) <> "") Then
                If (Not Directory.Exists(pila)) Then
                    Try
                        Directory.CreateDirectory(pila)
                    Catch ex As Exception

                    End Try
                End If
            End If
            ' A separator is added after every component, the last one included; pila is only used
            ' to build the next prefix.
            pila &= System.IO.Path.DirectorySeparatorChar
        Next
    End Sub
    ''' <summary>
    ''' Passes nuevo through unchanged, so a True value also copies the "07 BD" folder.
    ''' </summary>
    Private Sub crea_estructura(ByVal nuevo As Boolean)
        crea_nueva_estructura(nuevo)


    End Sub
    ''' <summary>
    ''' Reads ruta_proyecto for the given id from Proyectos on oConexion_G and returns it after
    ''' FixNull; it returns "" when the query sets error_txt or finds no row.
    ''' </summary>
    Private Function obten_ruta_proyecto(ByVal id As Integer) As String

        Dim boton, ruta As String
        Dim RS_R As DataSet
        boton = ""
        Dim conx As New Acceso_datos.Acceso_datos
        conx.conexion() = oConexion_G
        RS_R = conx.ejecuta_consulta("SELECT * FROM Proyectos WHERE id_proyecto = " & id.ToString, error_txt)
        If error_txt = "" Then
            If RS_R.Tables(0).Rows.Count > 0 Then
                ruta = FixNull(RS_R.Tables(0).Rows(0)("ruta_proyecto"))
                boton = ruta
            End If
        End If
        ' The connection is closed whether or not the query succeeded.
        conx.cerrar_conexion()
        Return boton
    End Function
    ''' <summary>
    ''' Stores the path in two places: the matching Proyectos row, and the Datos_Proyecto table,
    ''' which has no WHERE clause, so every row in it is updated. The path is wrapped in double
    ''' quotes and each embedded quote is doubled, so a"b becomes "a""b".
    ''' </summary>
    Private Sub graba_ruta_proyecto(ByVal ruta As String, ByVal id As Integer)
        Dim conx As New Acceso_datos.Acceso_datos

        conx.conexion() = oConexion_G
        error_txt = conx.ejecuta_actualizacion("UPDATE Proyectos SET ruta_proyecto = " & Chr(34) & Replace(ruta, Chr(34), Chr(34) & Chr(34)) & Chr(34) & " WHERE id_proyecto = " & id.ToString)

        ' The same Acceso_datos object is reused by switching its connection to the project
        ' database; error_txt afterwards holds only the result of this second update.
        conx.conexion() = oConexion_Proyecto

        error_txt = conx.ejecuta_actualizacion("UPDATE Datos_Proyecto SET ruta_proyecto = " & Chr(34) & Replace(ruta, Chr(34), Chr(34) & Chr(34)) & Chr(34))

        conx.cerrar_conexion()
    End Sub
    ''' <summary>
    ''' Removes the project's rows from Proyectos and Agentes_Proyectos but leaves its folder on
    ''' disk. The SELECT result is never read; it only decides, through error_txt, whether the
    ''' deletes run.
    ''' </summary>
    Private Sub Quita_proxecto_da_lista(ByVal proy As Integer)
        Dim consulta As String
        Dim SR_R As DataSet
        Dim ruta As String
        Dim cona As New Acceso_datos.Acceso_datos
        cona.conexion() = oConexion_G
        consulta = "SELECT * FROM Proyectos WHERE id_proyecto = " & proy.ToString
        SR_R = cona.ejecuta_consulta(consulta, error_txt)
        If error_txt = "" Then

            ' The project connection is closed if it is open, even when proy is not the project
            ' that connection points to.
            If oConexion_Proyecto IsNot Nothing Then
                If oConexion_Proyecto.State = ConnectionState.Open Then
                    oConexion_Proyecto.Close()
                End If
            End If
            consulta = "DELETE FROM Proyectos WHERE id_proyecto = " & proy.ToString
            error_txt = cona.ejecuta_actualizacion(consulta)

            consulta = "DELETE FROM Agentes_Proyectos WHERE id_proyecto = " & proy.ToString
            ' This overwrites error_txt, so a failure of the Proyectos delete no longer shows once
            ' this one succeeds.
            error_txt = cona.ejecuta_actualizacion(consulta)


        End If
        cona.cerrar_conexion()
    End Sub
    ''' <summary>
    ''' Does the same as Quita_proxecto_da_lista, and first deletes the folder stored in
    ''' ruta_proyecto, including everything under it.
    ''' </summary>
    Private Sub Elimina_proxecto(ByVal proy As Integer)
        Dim consulta As String
        Dim SR_R As DataSet
        Dim ruta As String
        Dim cona As New Acceso_datos.Acceso_datos
        cona.conexion() = oConexion_G
        consulta = "SELECT * FROM Proyectos WHERE id_proyecto = " & proy.ToString
        SR_R = cona.ejecuta_consulta(consulta, error_txt)
        If error_txt = "" Then

            If oConexion_Proyecto IsNot Nothing Then
                If oConexion_Proyecto.State = ConnectionState.Open Then
                    oConexion_Proyecto.Close()
                End If
            End If
            ' When no row matches, ruta stays Nothing; Directory.Exists(Nothing) returns False, so
            ' no folder is touched.
            If SR_R.Tables(0).Rows.Count > 0 Then
                ruta = FixNull(SR_R.Tables(0).Rows(0)("ruta_proyecto"))
            End If
            If System.IO.Directory.Exists(ruta) Then
                Try
                    System.IO.Directory.Delete(ruta, True)
                Catch ex As Exception
                    ' If the delete fails, message 450 is shown and the database rows are still
                    ' deleted afterwards.
                    mostrar_mensaje(450, True, MsgBoxStyle.Exclamation, "")
                End Try
            End If


            consulta = "DELETE FROM Proyectos WHERE id_proyecto = " & proy.ToString
            error_txt = cona.ejecuta_actualizacion(consulta)

            consulta = "DELETE FROM Agentes_Proyectos WHERE id_proyecto = " & proy.ToString
            error_txt = cona.ejecuta_actualizacion(consulta)


        End If
        cona.cerrar_conexion()
    End Sub
    ''' <summary>
    ''' "aceptar" starts a new project and shows the empty menu, "cancelar" returns to the start
    ''' form and its menu, and any other value does nothing.
    ''' </summary>
    Public Sub nueva_obra(ByVal b As String)
        Select Case b
            Case "aceptar"
                nuevo()
                Mostrar_menu("ofrm_menu_vacio")
            Case "cancelar"
                ofrminicio.BringToFront()
                Mostrar_menu("ofrm_menu_inicio")
        End Select
    End Sub

    ''' <summary>
    ''' Each toolbar handler ignores sender and e and forwards to the matching boton_ routine.
    ''' </summary>
    Private Sub WinToolbarButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        boton_agentes()
    End Sub

    Private Sub WinToolbarButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        boton_documentacion()
    End Sub

    Private Sub WinToolbarButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        boton_proyecto_ejecucion()
    End Sub
    ''' <summary>
    ''' Value 1 shows the gear image and 2 the finished image, both loaded from ".\imagenes"
    ''' relative to the current directory; any other value clears the box. A missing file makes New
    ''' Bitmap throw, and nothing here catches it.
    ''' </summary>
    Private Sub poner_imagen(ByVal valor As Integer, ByVal PB As PictureBox)
        Select Case valor

            Case 1
                PB.Image = New Bitmap(".\imagenes\engranaje.gif")
            Case 2
                PB.Image = New Bitmap(".\imagenes\finalizado.JPG")

            Case 0
                PB.Image = Nothing
            Case Else
                PB.Image = Nothing
        End Select

    End Sub
    ''' <summary>
    ''' Hides the notice label and then closes m_frm_actual. Any exception is caught, for example
    ''' when m_frm_actual is Nothing, and if hiding the label throws, Close is not reached.
    ''' </summary>
    Private Sub cierra_form_actual()
        Try
            ofrmayuda_ppal.Lb_aviso.Visible = False
            m_frm_actual.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' n = 0 selects the main DB_HS link and 1 to 5 select sections DB_HS1 to DB_HS5; any other
    ''' value does nothing.
    ''' </summary>
    Private Sub DB_HS_Ir_as_seccions(ByVal n As Integer)
        Select Case n

            Case 0
                ofrm_menu_proyecto_ejec.evento(ofrm_menu_proyecto_ejec.Lkl_DB_HS, "DB_HS")
            Case 1
                ofrm_menu_proyecto_ejec.evento(ofrm_menu_proyecto_ejec.Lkl_DB_HS_S1, "DB_HS1")
            Case 2
                ofrm_menu_proyecto_ejec.evento(ofrm_menu_proyecto_ejec.Lkl_DB_HS_S2, "DB_HS2")
            Case 3
                ofrm_menu_proyecto_ejec.evento(ofrm_menu_proyecto_ejec.Lkl_DB_HS_S3, "DB_HS3")
            Case 4
                ofrm_menu_proyecto_ejec.evento(ofrm_menu_proyecto_ejec.Lkl_DB_HS_S4, "DB_HS4")
            Case 5
                ofrm_menu_proyecto_ejec.evento(ofrm_menu_proyecto_ejec.Lkl_DB_HS_S5, "DB_HS5")
        End Select

    End Sub
    ''' <summary>
    ''' When any of the five section forms exists and has Es_de_aplicacion set, makes sure the
    ''' control-state table exists and adds two default rows with TAG '1' and VALOR 'True'. Rows
    ''' already present are left unchanged, so running it again adds no duplicates.
    ''' </summary>
    Private Sub DB_HS_e_de_aplicacion()
        Dim conx As New Acceso_datos.Acceso_datos
        Dim RS As DataSet
        Dim actualizacion As String

        ' encontrado holds the number of rows the latest SELECT returned; zero means the default
        ' row is missing.
        Dim encontrado As Integer = 0
        Dim Es_de_aplicacion As Boolean = False
        conx.conexion() = oConexion_Proyecto

        'comprobar que existe Formulario_DB_HS abierto, sinon o está terminado ou ainda nao foi definido
        If Formulario_DB_HS1 IsNot Nothing Then

            If Formulario_DB_HS1.Es_de_aplicacion Then
                Es_de_aplicacion = True
            End If

        End If
        If Formulario_DB_HS2 IsNot Nothing Then

            If Formulario_DB_HS2.Es_de_aplicacion Then
                Es_de_aplicacion = True
            End If

        End If
        If Formulario_DB_HS3 IsNot Nothing Then

            If Formulario_DB_HS3.Es_de_aplicacion Then
                Es_de_aplicacion = True
            End If

        End If
        If Formulario_DB_HS4 IsNot Nothing Then

            If Formulario_DB_HS4.Es_de_aplicacion Then
                Es_de_aplicacion = True
            End If

        End If
        If Formulario_DB_HS5 IsNot Nothing Then

            If Formulario_DB_HS5.Es_de_aplicacion Then
                Es_de_aplicacion = True
            End If
        End If

        If Es_de_aplicacion Then

            ' The table key is the pair (NOME_CONTROL, TAG), so one control name can hold one
            ' value per tag.
            compruebaExisteTabla("FCodigo_Tecnico_DB_HS_controis", oConexion_Proyecto, " (NOME_CONTROL TEXT, TAG TEXT (255), VALOR LONGTEXT NULL, PRIMARY KEY (NOME_CONTROL, TAG)) ")

            '1
            RS = conx.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si'", error_txt)
            ' A failed SELECT skips the insert for that control, and processing continues with the
            ' next control.
            If error_txt = "" Then

                If RS IsNot Nothing Then

                    encontrado = RS.Tables(0).Rows.Count
                    If encontrado = 0 Then

                        actualizacion = "INSERT INTO FCodigo_Tecnico_DB_HS_controis (NOME_CONTROL, TAG, VALOR) VALUES " & _
                        "('FCodigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si', '1', 'True')"

                        error_txt = conx.ejecuta_actualizacion(actualizacion)

                    End If
                End If

            End If
            '2
            RS = conx.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_asistencia'", error_txt)
            If error_txt = "" Then

                If RS IsNot Nothing Then

                    encontrado = RS.Tables(0).Rows.Count
                    If encontrado = 0 Then

                        actualizacion = "INSERT INTO FCodigo_Tecnico_DB_HS_controis (NOME_CONTROL, TAG, VALOR) VALUES " & _
                        "('FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_asistencia', '1', 'True')"

                        error_txt = conx.ejecuta_actualizacion(actualizacion)

                    End If
                End If

            End If
        End If

        ' A failure while closing is caught so it does not reach the caller.
        Try
            conx.cerrar_conexion()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' "definicion" closes the current subform and brings the help form to the front.
    ''' "LOE_agentes_unico" calls lanza_thread_cargadatos(0), builds the agents form, assigns its
    ''' three connections before loading its list, and then shows it as a subform. Any other value
    ''' does nothing.
    ''' </summary>
    Public Sub menu_agentes(ByVal b As String)
        Select Case b
            Case "definicion"
                cierra_form_actual()
                ofrmayuda_ppal.BringToFront()
            Case "LOE_agentes_unico"
                Dim nombre As String
                lanza_thread_cargadatos(0)

                Dim oform As New Form_axentes_xestion_proxecto
                oform.ConexionCAT = oConexion_CAT
                oform.ConexionPrincipal = oConexion_Proyecto
                oform.ConexionSecundaria = oConexion_G

                nombre = "Agentes"
                oform.Cargar_os_axentes_da_bd_na_lista()
                poner_subformulario(oform, nombre, True)
                ' Puts the cursor back to the default once the agents subform has been shown.
                Me.Cursor = Cursors.Default
        End Select

    End Sub

End Class
