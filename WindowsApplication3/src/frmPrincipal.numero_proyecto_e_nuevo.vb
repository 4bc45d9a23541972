' Opens an existing project or creates a new one for the main form, linking each project folder's
' P_000001.mdb database to its row in the general database's Proyectos table. numero_proyecto
' takes the work selected in the start list, brings its version up to date, records that version
' in Proyectos, prepares the folder and database, and shows the project menus only if the college
' check passes. nuevo reads the values typed in ofrmtipo_obra, registers the work through
' calcula_nuevo_idproyecto, and fills a copy of the template database. Both leave ruta_proyectos,
' id_proyecto and oConexion_Proyecto set for the rest of the form. Writes and lookups go through
' the positional-parameter helpers at the end.
Option Strict Off
Option Explicit On

Imports System.IO
Imports funciones.funciones
Imports Tipos_de_datos.Enumerados
Imports Menus
Imports Idiomas.IdiomasUtilidades


Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx


#Region "Declaraciones formularios"


#End Region


#Region "Proyecto Rehabilitacion"

#End Region
#Region "ProxectoManual"

#Region "Edificio"
#End Region

#End Region

#Region "Procedimientos form"

    ''' <summary>
    ''' Reads the Bienvenida flag from Opciones_ayuda through the general connection. A value of 0
    ''' gives False and any other value gives True; any exception leaves the result False.
    ''' </summary>
    Private Function advertencia_marcada() As Boolean
        Dim dt As DataSet
        advertencia_marcada = False
        Dim a As Integer

        Try
            acceso_datos.conexion = oConexion_G
            dt = acceso_datos.ejecuta_consulta("SELECT Bienvenida FROM Opciones_ayuda", error_txt)

            If dt.Tables(0).Rows(0).Item("Bienvenida") = 0 Then
                advertencia_marcada = False
            Else
                advertencia_marcada = True
            End If
        Catch ex As Exception
        End Try


    End Function


    ''' <summary>
    ''' When General_bak.mdb is present in the working directory, the current General.mdb is first
    ''' copied to General.mdb.bak, overwriting it, and then the backup is copied over General.mdb.
    ''' oConexion_G is replaced by a new connection so later queries use the restored file.
    ''' </summary>
    Private Sub comprobar_BD()
        If File.Exists(Directory.GetCurrentDirectory & "\General_bak.mdb") Then
            oConexion_G = Nothing
            File.Copy(Directory.GetCurrentDirectory & "\General.mdb", Directory.GetCurrentDirectory & "\General.mdb.bak", True)
            File.Copy(Directory.GetCurrentDirectory & "\General_bak.mdb", Directory.GetCurrentDirectory & "\General.mdb", True)
            oConexion_G = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
        End If
    End Sub

    ''' <summary>
    ''' Opens the work whose id is in indice. The value "-1" means nothing is selected and only
    ''' shows message 10.
    ''' </summary>
    Private Sub numero_proyecto(ByVal indice As String)
        Dim sruta_proyecto As String
        Dim datos_acceso As New Acceso_datos.Acceso_datos
        Dim mensaje As String
        Dim dt As DataSet
        Dim sql As String
        Dim version_proxecto As String = ""
        Dim error_sql As String = ""

        Dim consulta As String
        Dim oConexion As OleDb.OleDbConnection
        Dim acceso As Acceso_datos.Acceso_datos
        Dim dtRes As DataSet
        Dim Ficheros() As String
        Dim sFullPath As String
        Dim bFichero As Boolean
        Dim acceso_datos3 As Acceso_datos.Acceso_datos
        Dim dtRes3 As DataSet
        Dim ruta_proyecto2 As String
        Dim acceso_datos2 As Acceso_datos.Acceso_datos


        If indice <> "-1" Then
            Me.id_proyecto = CInt(indice)
            ' Requires at least one selected item in the list, otherwise this throws. The name is
            ' taken from the last selected item, the one whose id the list hands on.
            nombre_proy = ofrminicio.WinListView1.Items.Item(ofrminicio.WinListView1.Items.IndexOf(ofrminicio.WinListView1.SelectedItems.Item(ofrminicio.WinListView1.SelectedItems.Count - 1))).Text

            ' The project's own database is opened directly from the path stored for this id, to
            ' read its version before anything else is changed.
            sruta_proyecto = obten_ruta_proyecto(id_proyecto)

            oConexion = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & sruta_proyecto & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")
            acceso = New Acceso_datos.Acceso_datos
            sql = "SELECT * FROM Datos_Proyecto"

            acceso.conexion = oConexion
            dtRes = acceso.ejecuta_consulta(sql, error_sql)

            ' If the query fails or Datos_Proyecto has no row, the procedure leaves before
            ' touching any file or the general database.
            If error_sql = "" Then
                If dtRes.Tables(0).Rows.Count > 0 Then
                    version_proxecto = FixNull(dtRes.Tables(0).Rows(0)("version"))
                    _num_sotos = CInt(FixNull(dtRes.Tables(0).Rows(0)("num_sotanos")))
                    ' A work with no stored version is treated as version 1.
                    If version_proxecto = "" Then version_proxecto = "1"
                Else
                    acceso.cerrar_conexion()
                    Exit Sub
                End If
            Else
                acceso.cerrar_conexion()
                Exit Sub
            End If

            'SOLO ACTUALIZAM EL PROYECTO A ACTUAL SI NO SON LA MISMA VERSION

            If version_proxecto <> "" Then
                ' An update runs only when the stored version differs from Version. If a
                ' versiones_compatibles list exists, versions in it are opened as they are. For
                ' example, stored "1", Version "2" and a list holding "1" means no update. With no
                ' list, any difference triggers actualizar_proxecto. A failed update stops the
                ' opening.
                If Trim(version_proxecto) <> Trim(Version) Then
                    If Not versiones_compatibles Is Nothing Then
                        If Array.IndexOf(versiones_compatibles, Trim(version_proxecto)) = -1 Then
                            If Not actualizar_proxecto(version_proxecto, Version, sruta_proyecto) Then
                                acceso.cerrar_conexion()
                                Exit Sub
                            End If
                        End If
                    Else
                        If Not actualizar_proxecto(version_proxecto, Version, sruta_proyecto) Then
                            acceso.cerrar_conexion()
                            Exit Sub
                        End If
                    End If
                End If

                'pasamos a poner la nueva versión

                version_proxecto = Version
                ' The version is read again after any update, so Proyectos gets what the project
                ' database now holds. If that read fails or finds no row, Version is used.
                dtRes = acceso.ejecuta_consulta(sql, error_sql)

                If error_sql = "" Then
                    If dtRes.Tables(0).Rows.Count > 0 Then
                        version_proxecto = FixNull(dtRes.Tables(0).Rows(0)("version"))
                    End If
                End If

                acceso_datos.conexion = oConexion_G

                sql = "UPDATE Proyectos SET version = ? WHERE ruta_proyecto = ?"

                ' The version is written to the general row that matches this path. Only on
                ' success does ruta_proyectos take the path; otherwise the procedure exits.
                error_sql = ejecuta_actualizacion_parametros(oConexion_G, sql, version_proxecto, sruta_proyecto)
                If error_sql = "" Then
                    ruta_proyectos = sruta_proyecto
                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Else
            mostrar_mensaje(10, True, MsgBoxStyle.Exclamation, "")

            Exit Sub
        End If
        ' Fallback when no path is known: Documents\Proyectos\Proyecto followed by the id, so id 7
        ' gives ...\Proyectos\Proyecto 7. The path is saved back for that id.
        If ruta_proyectos = "" Then
            'en el peor de los casos
            ruta_proyectos = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & System.IO.Path.DirectorySeparatorChar & "Proyectos" & _
                                                System.IO.Path.DirectorySeparatorChar & _
                                                "Proyecto " & id_proyecto.ToString

            graba_ruta_proyecto(ruta_proyectos, id_proyecto)


        End If


        ' The folder must exist before crea_estructura builds the subfolders. False is passed
        ' here, and nuevo passes True.
        If Not Directory.Exists(ruta_proyectos) Then Directory.CreateDirectory(ruta_proyectos)
        'Aqui va el crear la estructura de directorios
        crea_estructura(False)


        'Si existe la ruta comprobamos que existe el fichero que indica la versión

        If Directory.Exists(ruta_proyectos) Then
            ' Marks the folder as a project with an empty inicio.prox file unless some file
            ' already ends in .prox. The check is case-sensitive, so a file ending in .PROX does
            ' not count.
            Ficheros = Directory.GetFiles(ruta_proyectos)
            bFichero = False
            If Not Ficheros Is Nothing Then
                For Each sFullPath In Ficheros
                    If sFullPath.EndsWith(".prox") Then bFichero = True
                Next
            End If
            ' File.Create returns an open stream; closing it at once releases the file so it is
            ' not held locked.
            If bFichero = False Then File.Create(ruta_proyectos & System.IO.Path.DirectorySeparatorChar & "inicio.prox").Close()
        End If

        ' An existing database is opened as the working connection, and the project's language is
        ' loaded from it.
        If File.Exists(ruta_proyectos & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb") Then
            oConexion_Proyecto = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ruta_proyectos & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")
            cargar_idioma_del_proyecto()


            acceso_datos3 = New Acceso_datos.Acceso_datos
            acceso_datos3.conexion = oConexion_Proyecto
            dtRes3 = acceso_datos3.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_sql)

            If error_sql = "" Then


                ' When Datos_Proyecto holds exactly one row, its stored path is compared with the
                ' folder actually opened, ignoring case. If they differ, the row is rewritten. For
                ' example, a folder moved from D:\Obras\A to E:\A gets E:\A stored.
                If dtRes3.Tables(0).Rows.Count = 1 Then
                    ruta_proyecto2 = FixNull(dtRes3.Tables(0).Rows(0)("ruta_proyecto"))

                    If ruta_proyecto2.ToLower <> ruta_proyectos.ToLower Then

                        sql = "UPDATE Datos_Proyecto SET ruta_proyecto = ?"
                        error_sql = ejecuta_actualizacion_parametros(oConexion_Proyecto, sql, ruta_proyectos)
                    End If
                End If

            End If
            acceso_datos3.cerrar_conexion()

        Else
            ' With no database in the folder, the template from the working directory is copied in
            ' and its language row is set to the current idioma.
            File.Copy(Directory.GetCurrentDirectory & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb", ruta_proyectos & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")
            oConexion_Proyecto = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ruta_proyectos & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")

            acceso_datos2 = New Acceso_datos.Acceso_datos
            acceso_datos2.conexion = oConexion_Proyecto
            ejecuta_actualizacion_parametros(oConexion_Proyecto, "UPDATE Idioma_Proyecto SET idioma = ?", CStr(idioma))
            acceso_datos2.cerrar_conexion()

        End If
        ' If the college check fails, no project menus are shown. If it passes, the start panel is
        ' hidden and the work's menus are enabled.
        If Colexio_proxecto_comprobar() Then
            ofrmtipo_obra.Visible = False
            ofrmayuda_ppal.BringToFront()

            Panel_inicio.Visible = False
            Panel_botones.Visible = True
            Label4.Visible = True
            MenuItemObraDatos.Visible = True
            MenuItemArquivoInicio.Visible = True
            MenuItemArquivoExportar.Enabled = True

            MenuItemElementosObra.Visible = True

            Dim colexio As Integer = ObtenColexiodoProxecto()
            ' A college value of 0 is treated as college 1 when licence changes are applied.
            If colexio = 0 Then colexio = 1

            aplica_cambios_licencia_proyecto(colexio)
            Mostrar_menu("ofrm_menu_vacio")


        Else
            ' The two inner mostrar_mensaje calls are used for their returned text, which
            ' surrounds the lower-cased college name in a single warning. After the warning, the
            ' procedure exits before the location is loaded and the title label is set.
            mostrar_mensaje(mostrar_mensaje("aviso_permiso_colexio1", False, MsgBoxStyle.Exclamation, "") + vbNewLine + LCase(ObtenNomeColexio(ObtenColexiodoProxecto)) + vbNewLine + mostrar_mensaje("aviso_permiso_colexio2", False, MsgBoxStyle.Exclamation, ""), MsgBoxStyle.Exclamation)

            Exit Sub
        End If
        obtener_ubicacion()

        ' The window shows the work's name only after every check has passed, and devuelve is
        ' cleared so the type-of-work form holds no pending answer.
        lbl_nome_proxecto.Text = nombre_proy
        ofrmtipo_obra.devuelve = ""


    End Sub

    'REALIZAMOS LA ALTA DEL PROYECTO
    Public Sub nuevo()
        ' Creates the work described in ofrmtipo_obra, switches the window into project mode, and
        ' leaves the new work open as the current project.
        Dim descripcion, ruta, nombre, direccion, num_direccion, municipio, provincia As String
        Dim num_plantas, num_sotanos As Integer
        Dim version_prox As String

        ' The interface switches to project mode before the path is validated, so a later exit
        ' leaves it in that state.
        ofrmayuda_ppal.BringToFront()
        ofrmtipo_obra.Visible = False
        Me.Panel_inicio.Visible = False
        Me.Panel_botones.Visible = True
        Me.Label4.Visible = True
        Me.MenuItemObraDatos.Visible = True
        Me.MenuItemArquivoInicio.Visible = True

        ofrmtipo_obra.devuelve = ""

        direccion = FixNull(ofrmtipo_obra.TextBox3.Text)
        num_direccion = FixNull(ofrmtipo_obra.TextBox4.Text)
        municipio = FixNull(ofrmtipo_obra.lbl_valor_municipio.Text)
        provincia = FixNull(ofrmtipo_obra.lbl_provincia.Text)
        ' CInt throws unless both floor fields hold whole numbers, so the form must provide them.
        num_plantas = CInt(ofrmtipo_obra.tb_num_plantas.Text)
        num_sotanos = CInt(ofrmtipo_obra.tb_num_sotanos.Text)
        _num_sotos = num_sotanos
        ruta = ofrmtipo_obra.txt_ruta.Text
        tipo_obra = ofrmtipo_obra.Tipo_de_obra
        nombre = ofrmtipo_obra.txt_nome_proxecto.Text
        descripcion = ofrmtipo_obra.TextBox2.Text
        version_prox = Version

        ruta_proyectos = ofrmtipo_obra.txt_ruta.Text
        ' When the path is judged invalid, creation is still attempted so that its exception
        ' message can be shown. The procedure stops here either way.
        If Not Directory.Exists(ruta_proyectos) Then
            If ComprobaRutaValida(ruta_proyectos) Then
                Directory.CreateDirectory(ruta_proyectos)
            Else
                Try

                    Directory.CreateDirectory(ruta_proyectos)
                Catch ex As Exception
                    mostrar_mensaxe(ex.Message, MsgBoxStyle.Exclamation, True)
                End Try
                Exit Sub
            End If
        End If
        ' Registers the work in the general database and receives its id. A value of 0 means the
        ' new row could not be found.
        id_proyecto = calcula_nuevo_idproyecto(ofrmtipo_obra.txt_nome_proxecto.Text, _
                                               ofrmtipo_obra.TextBox2.Text, _
                                                    direccion, num_direccion, municipio, provincia, num_plantas, num_sotanos, ruta, tipo_obra, version_prox)

        nombre_proy = ofrmtipo_obra.txt_nome_proxecto.Text
        ruta_proyectos = ofrmtipo_obra.txt_ruta.Text

        Me.lbl_nome_proxecto.Text = nombre_proy


        'TAREAS CONDUCENTES A LA CREACIÓN DE CONECCIONES DE BBDD DEL PROYECTO Y CREACIÓN DEL DIRECTORIO DEL PROYECTO

        'comprobamos que existe el directorio proyecto, aunque sea de prueba
        If ruta_proyectos = "" Then
            'en el peor de los casos
            ruta_proyectos = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & System.IO.Path.DirectorySeparatorChar & "Proyectos" & _
                                                System.IO.Path.DirectorySeparatorChar & _
                                                "Proyecto " & id_proyecto.ToString

            graba_ruta_proyecto(ruta_proyectos, id_proyecto)


        End If


        If Not Directory.Exists(ruta_proyectos) Then Directory.CreateDirectory(ruta_proyectos)
        'Aqui va el crear la estructura de directorios
        crea_estructura(True)

        ' If the folder already holds a database, it is only opened: none of the rows below are
        ' written and the existing data stays in place.
        If File.Exists(ruta_proyectos & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb") Then
            oConexion_Proyecto = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ruta_proyectos & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")
        Else
            File.Copy(Directory.GetCurrentDirectory & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb", ruta_proyectos & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")
            oConexion_Proyecto = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ruta_proyectos & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")
            Dim acceso_datos2 As New Acceso_datos.Acceso_datos
            Dim fecha As String
            ' Day and month are not zero-padded, so day 5 of month 3 gives 5/3/ followed by the
            ' year.
            fecha = DateTime.Now.Day.ToString & "/" & DateTime.Now.Month.ToString & "/" & DateTime.Now.Year.ToString
            ' Called on Datos_Proyecto with the colexio column and int type before the insert that
            ' fills colexio.
            modifica_campo_tabla(" Datos_Proyecto ", " colexio ", " int", oConexion_Proyecto, "")

            acceso_datos2.conexion = oConexion_Proyecto
            Dim consulta As String = "INSERT INTO Datos_Proyecto (nombre_proy,descripcion,fecha,direccion,numero_direccion,municipio,provincia,num_plantas,num_sotanos,ruta_proyecto,tipo_edificio, version,colexio) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"


            ' OleDb binds ? markers by position only, so the argument order must match the column
            ' list. The thirteen values here fill the thirteen columns in order.
            error_txt = ejecuta_actualizacion_parametros(oConexion_Proyecto, consulta, _
                  QuitaTextoCominhas(nombre), _
                  QuitaTextoCominhas(descripcion), _
                  fecha, _
                  QuitaTextoCominhas(direccion), _
                  num_direccion, _
                  municipio, _
                  provincia, _
                  num_plantas, _
                  num_sotanos, _
                  ruta_proyectos, _
                  tipo_obra, _
                  version_prox, _
                  ofrmtipo_obra.version_colexial)
            ' The first failed insert's error is kept, as the next ones overwrite error_txt.
            Dim errores As String = error_txt

            ' Map coordinates are taken from the map form as shown, with x_mapa and y_mapa
            ' converted to text.
            consulta = "INSERT INTO Coordenadas_Mapa (huso_utm, coordenada_x_utm, coordenada_y_utm, coordenada_x, coordenada_y) VALUES (?, ?, ?, ?, ?)"

            error_txt = ejecuta_actualizacion_parametros(oConexion_Proyecto, consulta, _
                 ofrmtipo_obra.form_mapa.txt_huso_UTM.Text, _
                 ofrmtipo_obra.form_mapa.txt_X_UTM.Text, _
                 ofrmtipo_obra.form_mapa.txt_Y_UTM.Text, _
                 CStr(ofrmtipo_obra.form_mapa.x_mapa), _
                 CStr(ofrmtipo_obra.form_mapa.y_mapa))
            If errores = "" Then errores = error_txt

            consulta = "INSERT INTO Datos_Localizacion (zona_temp_grados_dia, zona_temp_minima,zona_sismica,zona_eolica, sZonaEolicaCTE, sZonaTermicaCTE, temp_minima, raios_por_km2, valor_zona_sismica, dValorAltura, temp_terreno, valor_zona_climatica_CTE, iValorZonaPluviometricaCTE) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

            ' The minimum mean temperature and ground temperature are derived from the
            ' minimum-temperature zone. The other zone values are copied from the map form.
            error_txt = ejecuta_actualizacion_parametros(oConexion_Proyecto, consulta, _
                  ofrmtipo_obra.form_mapa.sZonaGradoDiaAnual, _
                  ofrmtipo_obra.form_mapa.sZonaTempMinMedia, _
                  ofrmtipo_obra.form_mapa.sZonaSismica, _
                  ofrmtipo_obra.form_mapa.sZonaEolica, _
                  ofrmtipo_obra.form_mapa.sZonaEolicaCTE, _
                  ofrmtipo_obra.form_mapa.sZonaTermicaCTE, _
                  CStr(calcular_temperatura_minima_media(ofrmtipo_obra.form_mapa.sZonaTempMinMedia)), _
                  CStr(ofrmtipo_obra.form_mapa.dValorZonaRaios), _
                  CStr(ofrmtipo_obra.form_mapa.dValorZonaSismica), _
                  CStr(ofrmtipo_obra.form_mapa.dValorAltura), _
                  CStr(calcular_temperatura_terreo(ofrmtipo_obra.form_mapa.sZonaTempMinMedia)), _
                  ofrmtipo_obra.form_mapa.iValorZonaClimaticaCTE, _
                  ofrmtipo_obra.form_mapa.iValorZonaPluviometricaCTE)
            If errores = "" Then errores = error_txt

            ' The new work keeps the language it is made in; Escoller idioma updates that row.
            error_txt = ejecuta_actualizacion_parametros(oConexion_Proyecto, "INSERT INTO Idioma_Proyecto (idioma) VALUES (?)", CStr(idioma))
            ' Only the first error among the four inserts is kept. Later ones do not replace it.
            If errores = "" Then errores = error_txt

            acceso_datos2.cerrar_conexion()
            ' A work whose rows were not all written is not set up as made.
            If errores <> "" Then
                mostrar_mensaxe(errores, MsgBoxStyle.Exclamation, True)
                Exit Sub
            End If

        End If

        Dim colexio As Integer
        ' A college value of 0 means college 1, the same rule numero_proyecto applies.
        If ofrmtipo_obra.version_colexial = 0 Then colexio = 1 Else colexio = ofrmtipo_obra.version_colexial


        aplica_cambios_licencia_proyecto(colexio)

        obtener_ubicacion()

        Me.MenuItemElementosObra.Visible = True
        Me.MenuItemArquivoExportar.Enabled = True
    End Sub

    ''' <summary>
    ''' Inserts the work into the general Proyectos table and returns its id. The id is found by
    ''' looking the work up by its path after the insert.
    ''' </summary>
    Private Function calcula_nuevo_idproyecto(ByVal nombre As String, ByVal descripcion As String, Optional ByVal direccion As String = "", _
                                          Optional ByVal numero As String = "", _
                                          Optional ByVal municipio As String = "", _
                                          Optional ByVal provincia As String = "", _
                                          Optional ByVal plantas As Integer = 1, _
                                          Optional ByVal sotanos As Integer = 0, _
                                          Optional ByVal ruta As String = "", _
                                          Optional ByVal tipo_obra As String = "01", _
                                            Optional ByVal version_proxecto As String = ""
                                            ) As Integer

        Dim id_proy As Integer
        ' Runs on Proyectos with the colexio column and int type before the insert writes colexio.
        modifica_campo_tabla(" Proyectos ", " colexio ", " int", oConexion_G, "")
        Dim fecha As String = DateTime.Now.Day.ToString & "/" & DateTime.Now.Month.ToString & "/" & DateTime.Now.Year.ToString
        Dim acceso_datos As New Acceso_datos.Acceso_datos
        Try


            acceso_datos.conexion = oConexion_G
            ' The thirteen positional values must follow the column order. Text fields pass
            ' through QuitaTextoCominhas first.
            Dim consulta As String = "INSERT INTO Proyectos (nombre_proy,descripcion,fecha,direccion,numero_direccion,municipio,provincia,num_plantas,num_sotanos,ruta_proyecto,tipo_edificio,version,colexio) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            error_txt = ejecuta_actualizacion_parametros(oConexion_G, consulta, _
                                                     QuitaTextoCominhas(nombre), _
                                                    QuitaTextoCominhas(descripcion), _
                                                    fecha, _
                                                    QuitaTextoCominhas(direccion), _
                                                    QuitaTextoCominhas(numero), _
                                                    QuitaTextoCominhas(municipio), _
                                                    QuitaTextoCominhas(provincia), _
                                                    plantas, _
                                                        sotanos, _
                                                        ruta, _
                                                        tipo_obra, _
                                                        version_proxecto, _
                                                        ofrmtipo_obra.version_colexial)

            consulta = "SELECT *  FROM Proyectos WHERE ruta_Proyecto = ?"
            Dim dt6 As DataSet
            ' The lookup's outcome replaces error_txt, so after this line it reflects only the
            ' lookup.
            dt6 = ejecuta_consulta_parametros(oConexion_G, consulta, error_txt, ruta)

            ' The first returned row for this path supplies the id. The query has no ordering, so
            ' if several works share a path, which one is picked is not fixed. If no row is found,
            ' the id stays 0.
            If dt6.Tables(0).Rows.Count > 0 Then
                id_proy = CInt(dt6.Tables(0).Rows(0).Item("id_proyecto"))
            End If

            ' iNum_id is shared form state and holds the last id computed.
            iNum_id = id_proy

            acceso_datos.cerrar_conexion()
            Return iNum_id
        Catch err As Exception
            error_txt = err.Message
        End Try


    End Function

    ''' <summary>
    ''' Builds a command with one positional parameter per value, in order. Every parameter is named
    ''' "?" because OleDb ignores names, and a Nothing value is sent as an empty string.
    ''' </summary>
    Private Function crea_comando_parametros(ByVal conexion As OleDb.OleDbConnection, ByVal consulta As String, ByVal valores() As Object) As OleDb.OleDbCommand
        Dim comando As New OleDb.OleDbCommand(consulta, conexion)
        For Each valor As Object In valores
            comando.Parameters.AddWithValue("?", If(valor, CObj("")))
        Next
        Return comando
    End Function

    ''' <summary>
    ''' Runs a write and returns "" on success or the exception message on failure. The connection
    ''' is opened only if it was closed and is closed again afterwards, so a caller's open
    ''' connection stays open.
    ''' </summary>
    Private Function ejecuta_actualizacion_parametros(ByVal conexion As OleDb.OleDbConnection, ByVal consulta As String, ByVal ParamArray valores() As Object) As String
        Dim abierta As Boolean = (conexion.State = ConnectionState.Open)
        Try
            If Not abierta Then conexion.Open()
            Using comando As OleDb.OleDbCommand = crea_comando_parametros(conexion, consulta, valores)
                comando.ExecuteNonQuery()
            End Using
            Return ""
        Catch ex As Exception
            Return ex.Message
        Finally
            If Not abierta Then conexion.Close()
        End Try
    End Function

    ''' <summary>
    ''' Fills a DataSet with the query result. No Open call is needed because the adapter opens and
    ''' closes a closed connection itself. On failure, error_consulta holds the message and an empty
    ''' DataSet is returned, so callers must check the error before reading Tables(0).
    ''' </summary>
    Private Function ejecuta_consulta_parametros(ByVal conexion As OleDb.OleDbConnection, ByVal consulta As String, ByRef error_consulta As String, ByVal ParamArray valores() As Object) As DataSet
        Dim resultado As New DataSet
        Try
            Using comando As OleDb.OleDbCommand = crea_comando_parametros(conexion, consulta, valores)
                Using adaptador As New OleDb.OleDbDataAdapter(comando)
                    adaptador.Fill(resultado)
                End Using
            End Using
            error_consulta = ""
        Catch ex As Exception
            error_consulta = ex.Message
        End Try
        Return resultado
    End Function

#End Region

#Region "Declaraciones formularios"


#End Region



End Class
