' Opens a work folder in the main form, runs the form's startup steps, and opens reference PDFs
' from menu items. Each work folder holds its own P_000001.mdb. cargar_proxecto makes sure the
' list reached through oConexion_G has a Proyectos row for that folder, and copies one from the
' folder's Datos_Proyecto when none exists. abrir_proxecto then reads that row into the form's
' shared fields (id_proyecto, nombre_proy, ubicacion, ruta_proyectos, oConexion_Proyecto) and
' switches the panels and menus to the work view. Abrir_Proxecto_exterior checks the path and the
' work's stored version before calling it. The Load handler sets the startup order, and
' actualizando reports an upgrade's outcome through mensaxe_actualizando.DialogResult.
Option Explicit On 

Imports System.Windows.Forms
Imports System.IO
Imports Proyecto_Basico.Direccion_obra
Imports Proyecto_Basico.Unidades_de_obra
Imports Proyecto_Basico.Datos_generales_del_proyecto
Imports Idiomas.Idiomas
Imports Idiomas.dtsIdiomas
Imports Idiomas.IdiomasUtilidades
Imports CTE

Imports Libro_Edificio


Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Returns True only from the success branch inside. Every other path falls through to the
    ''' reset at the end and returns False, so callers can treat False as "the form holds no work".
    ''' </summary>
    Private Function abrir_proxecto(ByVal path_proxecto As String) As Boolean

        Dim abrir_proxecto_correcto As Boolean = False
        ' cargar_proxecto runs first, so a folder not yet listed gets its Proyectos row before the
        ' SELECT below looks for it.
        If cargar_proxecto(path_proxecto) Then
            Dim oAcceso As New Acceso_datos.Acceso_datos
            oAcceso.conexion = oConexion_G
            Dim dtsProyecto As DataSet
            Dim cadenaSelect As String

            ' texto_sql doubles any double quote in the path, because the value sits inside a
            ' double-quoted literal.
            cadenaSelect = "SELECT * FROM Proyectos " & _
            "WHERE ruta_proyecto = """ & texto_sql(path_proxecto) & """"

            dtsProyecto = oAcceso.ejecuta_consulta(cadenaSelect, error_txt)
            If error_txt = "" Then
                If dtsProyecto.Tables(0).Rows.Count > 0 Then
                    Dim ofunciones As New funciones.funciones
                    ' Only the first matching row is read. If the same path were listed twice, the
                    ' later rows would be ignored.
                    id_proyecto = CInt(dtsProyecto.Tables(0).Rows(0).Item("id_proyecto"))
                    nombre_proy = funciones.funciones.PonCominhasNoFormulario(CStr(dtsProyecto.Tables(0).Rows(0).Item("nombre_proy")))
                    ubicacion = CStr(dtsProyecto.Tables(0).Rows(0).Item("direccion"))
                    ' The address is built from three columns. For example, "Main St", 5 and
                    ' "Town" give "Main St número 5, Town".
                    ubicacion = ubicacion & " número " & dtsProyecto.Tables(0).Rows(0).Item("numero_direccion")
                    ubicacion = ubicacion & ", " & dtsProyecto.Tables(0).Rows(0).Item("municipio")
                    descripcion_proy = funciones.funciones.FixNull(dtsProyecto.Tables(0).Rows(0).Item("descripcion"))
                    tipo_obra = funciones.funciones.FixNull(dtsProyecto.Tables(0).Rows(0).Item("tipo_edificio"))
                    _num_sotos = CInt(funciones.funciones.FixNull(dtsProyecto.Tables(0).Rows(0).Item("num_sotanos")))
                    oAcceso.cerrar_conexion()

                    ' All later work-level queries go through this connection to the P_000001.mdb
                    ' file inside the chosen folder.
                    oConexion_Proyecto = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
                    ruta_proyectos = path_proxecto

                    ' The work opens only if Colexio_proxecto_comprobar accepts it. Otherwise the
                    ' else branch shows the refusal, and the state is cleared below.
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
                        cargar_idioma_del_proyecto()

                        lbl_nome_proxecto.Text = nombre_proy
                        ofrmtipo_obra.devuelve = ""

                        ' A stored value of 0 is mapped to 1, the same default the constructor
                        ' gives _colexio_proxecto, before it is cast to Colegios_arquitectos.
                        Dim _colegio As Integer = ObtenColexiodoProxecto()

                        If _colegio = 0 Then
                            _colegio = 1
                        End If

                        'aplicamos los cambios sobre la licencia del colexio para respetar la vigente para el arquitecto del proyecto
                        aplica_cambios_licencia_proyecto(CType(_colegio, Tipos_de_datos.Enumerados.Colegios_arquitectos))

                        ' Forms built for the previous work are dropped so they are rebuilt for
                        ' this one. Because m_frm_actual is WithEvents, setting it to Nothing also
                        ' detaches its Handles bindings.
                        Formulario_DB_SI = Nothing
                        Formulario_DB_HE = Nothing
                        Formulario_DB_SU = Nothing
                        m_frm_actual = Nothing
                        ' The empty menu is shown until the user picks a section of the new work.
                        Mostrar_menu("ofrm_menu_vacio")

                        Return True
                    Else
                        ' The message is built from two language texts with the college name, in
                        ' lower case, between them. The inner mostrar_mensaje calls are used for
                        ' their returned text.
                        mostrar_mensaje(mostrar_mensaje("aviso_permiso_colexio1", False, MsgBoxStyle.Information, "") + _
                        LCase(ObtenNomeColexio(CType(ObtenColexiodoProxecto(), Tipos_de_datos.Enumerados.Colegios_arquitectos))) + vbNewLine + _
                            mostrar_mensaje("aviso_permiso_colexio2", False, MsgBoxStyle.Information, ""), MsgBoxStyle.Information)

                    End If

                End If
            End If
        End If
        ' This is the failure reset. It runs after a missing row, a query error, a load failure or
        ' a college refusal, so no half-opened work stays in the shared fields.
        oConexion_Proyecto = Nothing
        ruta_proyectos = ""
        id_proyecto = 0
        nombre_proy = ""

        Return abrir_proxecto_correcto
    End Function

    ''' <summary>
    ''' Returns True in two cases: a new Proyectos row was inserted, or the folder was already
    ''' listed. Every other outcome, including the three non-valid path states, returns False with
    ''' no message.
    ''' </summary>
    Public Function cargar_proxecto(ByVal path_proxecto As String) As Boolean
        Dim cargar_proxecto_correcto As Boolean = False
        Dim dtsProyecto As DataSet
        Dim oAcceso As Acceso_datos.Acceso_datos
        Dim cadenaSelect As String
        Dim txt_error As String
        ' Verificar_ruta_Proxecto classifies the path. Only AA_CORRECTO touches any database.
        Select Case funciones.funciones.Verificar_ruta_Proxecto(path_proxecto)
            Case funciones.funciones.Estado_ruta_proxecto.AA_CORRECTO
                cadenaSelect = "SELECT * FROM Proyectos " & _
                "WHERE ruta_proyecto = """ & texto_sql(path_proxecto) & """"
                oAcceso = New Acceso_datos.Acceso_datos
                txt_error = ""
                ' The table, column and type are passed with surrounding spaces to
                ' modifica_campo_tabla before Proyectos is queried.
                funciones.funciones.modifica_campo_tabla(" Proyectos ", " colexio ", " int", oConexion_G, "")
                oAcceso.conexion = oConexion_G
                dtsProyecto = oAcceso.ejecuta_consulta(cadenaSelect, txt_error)
                If txt_error = "" Then
                    ' No row for this folder means the work is not in the list yet, so its data is
                    ' taken from the folder's own database.
                    If dtsProyecto.Tables(0).Rows.Count = 0 Then
                        Dim ConexionMDB1 As Object
                        ConexionMDB1 = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
                        Dim oAcceso2 As New Acceso_datos.Acceso_datos
                        ' The same colexio call is made on the work's own Datos_Proyecto table
                        ' before that table is read.
                        funciones.funciones.modifica_campo_tabla(" Datos_Proyecto ", " colexio ", " int", CType(ConexionMDB1, OleDb.OleDbConnection), "")
                        oAcceso2.conexion = CType(ConexionMDB1, OleDb.OleDbConnection)
                        Dim drC As DataSet = oAcceso2.ejecuta_consulta("SELECT * FROM Datos_Proyecto", txt_error)
                        If txt_error = "" Then
                            ' Exactly one row is required. With zero or several rows nothing is
                            ' inserted, and the function returns False.
                            If drC.Tables(0).Rows.Count = 1 Then
                                Dim ruta_proyecto1 As String = funciones.funciones.FixNull(drC.Tables(0).Rows(0).Item("ruta_proyecto"))
                                ' The comparison ignores case, so "C:\Obras\A" and "c:\obras\a"
                                ' count as the same folder and no UPDATE is made.
                                If ruta_proyecto1.ToLower <> path_proxecto.ToLower Then
                                    cadenaSelect = "UPDATE Datos_Proyecto SET ruta_proyecto = """ & texto_sql(path_proxecto) & """"
                                    txt_error = oAcceso2.ejecuta_actualizacion(cadenaSelect)
                                End If
                                ' The new row copies the work's own data but takes path_proxecto
                                ' as its path. Text fields go through texto_sql, the two storey
                                ' counts are concatenated unquoted as numbers, and colexio goes
                                ' through obten_entero.
                                cadenaSelect = "INSERT INTO Proyectos " & _
                                             "(nombre_proy,descripcion,fecha,direccion,numero_direccion,municipio,provincia,num_plantas,num_sotanos,ruta_proyecto,tipo_edificio,version,colexio) " & _
                                             "values (""" & _
                                    texto_sql(drC.Tables(0).Rows(0).Item("nombre_proy")) & """, """ & _
                                        texto_sql(drC.Tables(0).Rows(0).Item("descripcion")) & """, """ & _
                                        texto_sql(drC.Tables(0).Rows(0).Item("fecha")) & """, """ & _
                                        texto_sql(drC.Tables(0).Rows(0).Item("direccion")) & """, """ & _
                                        texto_sql(drC.Tables(0).Rows(0).Item("numero_direccion")) & """, """ & _
                                        texto_sql(drC.Tables(0).Rows(0).Item("municipio")) & """, """ & _
                                        texto_sql(drC.Tables(0).Rows(0).Item("provincia")) & """, " & _
                                        drC.Tables(0).Rows(0).Item("num_plantas") & ", " & _
                                        drC.Tables(0).Rows(0).Item("num_sotanos") & ", """ & _
                                        texto_sql(path_proxecto) & """, """ & _
                                        texto_sql(drC.Tables(0).Rows(0).Item("tipo_edificio")) & """, """ & _
                                        texto_sql(drC.Tables(0).Rows(0).Item("version")) & """," & _
                                        funciones.funciones.obten_entero(drC.Tables(0).Rows(0).Item("colexio")) & _
                                            ")"

                                ' The INSERT runs on the global list connection (oAcceso), not on
                                ' the work's database.
                                txt_error = oAcceso.ejecuta_actualizacion(cadenaSelect)
                                If txt_error = "" Then
                                    oAcceso2.cerrar_conexion()
                                    oAcceso.cerrar_conexion()
                                    ' Both connections are closed only on this success path. A
                                    ' failed INSERT falls through to the closes further down.
                                    Return True
                                End If
                            End If
                        End If
                        oAcceso2.cerrar_conexion()

                    Else
                        ' A listed folder a .mem is unpacked into again holds the path the work was exported from: it takes its folder's, as a work new to the list does, so that its data is found by it.
                        ejecuta_actualizacion_parametros(New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb"), "UPDATE Datos_Proyecto SET ruta_proyecto = ?", path_proxecto)
                        ' Message 98 tells the user before reporting success.
                        mostrar_mensaje(98, True, MsgBoxStyle.Information, "")
                        Return True
                    End If
                End If
                oAcceso.cerrar_conexion()
            ' These three states leave the function silently. Abrir_Proxecto_exterior shows its
            ' own message for each of them.
            Case funciones.funciones.Estado_ruta_proxecto.AB_NON_EXISTE_A_RUTA
            Case funciones.funciones.Estado_ruta_proxecto.AC_RUTA_DE_REDE
            Case funciones.funciones.Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
        End Select

        Return cargar_proxecto_correcto
    End Function

    ''' <summary>
    ''' Nothing and DBNull become "". Any other value is turned into text and each double quote is
    ''' doubled, so a"b becomes a""b inside the double-quoted literal.
    ''' </summary>
    Private Shared Function texto_sql(ByVal valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then
            Return ""
        End If
        Return CStr(valor).Replace("""", """""")
    End Function


    Private Sub MenuItemArquivoImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemArquivoImportar.Click
        ' An empty string is passed to Importar_Proxecto.
        Importar_Proxecto("")
    End Sub

    ''' <summary>
    ''' Opens a work chosen from outside the start screen. The path is checked, the work's stored
    ''' version is compared with Version, and abrir_proxecto does the actual loading.
    ''' </summary>
    Public Sub Abrir_Proxecto_exterior(ByVal ruta As String)

        Dim abrir As Boolean = True
        Dim VersionPrograma As String = ""
        Dim txt_error As String

        Select Case funciones.funciones.Verificar_ruta_Proxecto(ruta)
            Case funciones.funciones.Estado_ruta_proxecto.AA_CORRECTO
                ' The open work's window closes, saving what it holds, before another work takes its place.
                cierra_form_actual()
                Dim ConexionMDB1 As Object
                ConexionMDB1 = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & ruta & Path.DirectorySeparatorChar & "P_000001.mdb")
                Dim oAcceso2 As New Acceso_datos.Acceso_datos
                oAcceso2.conexion = CType(ConexionMDB1, OleDb.OleDbConnection)
                ' Only the version column of the work's own database is read at this point.
                Dim drC As DataSet = oAcceso2.ejecuta_consulta("SELECT version FROM Datos_Proyecto", txt_error)
                If txt_error = "" Then
                    If drC.Tables(0).Rows.Count > 0 Then
                        VersionPrograma = CStr(drC.Tables(0).Rows(0).Item("version"))
                        VersionPrograma = VersionPrograma.Trim()

                        ' With Version "2.0.41" and a work stored as "2.0.40", the versions
                        ' differ. IndexOf on {"2.0.41"} then gives -1, so actualizar_proxecto is
                        ' asked to upgrade. A work stored as "2.0.41" skips this block.
                        If Version <> VersionPrograma Then 'Comprobamos se se fixo unha actualizacion ao programa neste espacio de tempo
                            If Not versiones_compatibles Is Nothing Then
                                'comprobamos se existe a nosa versión como compatible
                                If Array.IndexOf(versiones_compatibles, VersionPrograma) = -1 Then
                                    'Actualizamos o proyecto se lle damos o ok do usuario
                                    If Not actualizar_proxecto(VersionPrograma, Version, ruta) Then
                                        ' A refused or failed upgrade leaves the Select, so the
                                        ' work is not opened.
                                        Exit Select
                                    End If
                                End If
                            Else
                                'Si non tenemos versiones compatibles
                                'Actualizamos o proyecto se lle damos o ok do usuario
                                If Not actualizar_proxecto(VersionPrograma, Version, ruta) Then
                                    Exit Select
                                End If
                            End If
                        End If
                        ' ruta_proyectos is set before abrir_proxecto, which sets it again on
                        ' success and clears it on failure.
                        ruta_proyectos = ruta
                        If abrir_proxecto(ruta_proyectos) Then
                            abrir = False
                        Else
                            ' Message 10 is shown, and the start screen is restored through the
                            ' same handler as its menu item.
                            mostrar_mensaje(10, True, MsgBoxStyle.Information, "")
                            MenuItemArquivoInicio_Click(Nothing, Nothing)
                        End If
                    End If
                End If
                oAcceso2.cerrar_conexion()
            Case funciones.funciones.Estado_ruta_proxecto.AB_NON_EXISTE_A_RUTA
                ' Each non-valid path state shows the message keyed by its own name.
                mostrar_mensaje("AB_NON_EXISTE_A_RUTA", True, MsgBoxStyle.Exclamation, "")
            Case funciones.funciones.Estado_ruta_proxecto.AC_RUTA_DE_REDE
                mostrar_mensaje("AC_RUTA_DE_REDE", True, MsgBoxStyle.Exclamation, "")
            Case funciones.funciones.Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
                mostrar_mensaje("AD_RUTA_NON_VALIDA", True, MsgBoxStyle.Exclamation, "")
        End Select
    End Sub

    ''' <summary>
    ''' Startup order: the work buttons are hidden, temporary files are deleted, online and then
    ''' offline updates are checked, the projects folder is resolved, and the menus are built before
    ''' the start menu is shown.
    ''' </summary>
    Private Sub frmPrincipal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel_botones.Visible = False
        eliminar_arquivos_temporais()
        comprobar_Actualizacion()
        Comprobar_se_hai_actualizacion_off_line(False)
        cargar_ruta_proxectos()
        Inicializar_menus()
        Mostrar_menu("ofrm_menu_inicio")
    End Sub

    ''' <summary>
    ''' Resolves _ruta_proxectos. It starts from "Proyectos" under the user's personal folder and
    ''' takes the stored value only when the first Datos_Programa_Memorias row gives a non-empty
    ''' path that exists.
    ''' </summary>
    Private Sub cargar_ruta_proxectos()
        'Obtemos o cartafol dos proyectos
        Dim sqlConsulta As String
        _ruta_proxectos = Environment.GetFolderPath(Environment.SpecialFolder.Personal) + Path.DirectorySeparatorChar + "Proyectos"
        Dim oAcceso As Acceso_datos.Acceso_datos

        Dim dtsManejoBD As DataSet
        Dim txt_error As String
        ' With no global connection the default path stands, and the database is not queried.
        If Not oConexion_G Is Nothing Then

            oAcceso = New Acceso_datos.Acceso_datos
            sqlConsulta = "SELECT * FROM Datos_Programa_Memorias"
            oAcceso.conexion = oConexion_G
            dtsManejoBD = oAcceso.ejecuta_consulta(sqlConsulta, txt_error)

            If txt_error = "" Then
                If dtsManejoBD.Tables(0).Rows.Count > 0 Then
                    Try
                        _ruta_proxectos = funciones.funciones.FixNull(dtsManejoBD.Tables(0).Rows(0).Item("ruta_proxectos"))
                        ' Or evaluates both sides. An empty path still ends on the default, since
                        ' Directory.Exists("") is False.
                        If _ruta_proxectos = "" Or Not Directory.Exists(_ruta_proxectos) Then
                            _ruta_proxectos = Environment.GetFolderPath(Environment.SpecialFolder.Personal) + Path.DirectorySeparatorChar + "Proyectos"
                        End If
                    Catch ex As Exception
                        ' Any failure reading the row falls back to the same default folder.
                        _ruta_proxectos = Environment.GetFolderPath(Environment.SpecialFolder.Personal) + Path.DirectorySeparatorChar + "Proyectos"

                    End Try
                Else
                    _ruta_proxectos = Environment.GetFolderPath(Environment.SpecialFolder.Personal) + Path.DirectorySeparatorChar + "Proyectos"
                End If

            Else
                _ruta_proxectos = Environment.GetFolderPath(Environment.SpecialFolder.Personal) + Path.DirectorySeparatorChar + "Proyectos"
            End If
        End If
        ' The folder is created if missing. A failure to create it is ignored, and _ruta_proxectos
        ' keeps the path anyway.
        If Not Directory.Exists(_ruta_proxectos) Then
            'Si non existe o cartafol de proxectos
            'Creamolo
            Try
                Directory.CreateDirectory(_ruta_proxectos)

            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Busy-waits until mensaxe_actualizando is visible, so that a DialogResult set just after it
    ''' lands on a shown form. Setting DialogResult on a form shown modally closes it with that
    ''' value.
    ''' </summary>
    Private Sub esperar_a_que_se_vexa_o_mensaxe()
        While Not mensaxe_actualizando.Visible
            Threading.Thread.SpinWait(5)
        End While
    End Sub

    ''' <summary>
    ''' Runs an upgrade when OldVersion.xml exists in the current directory. Every failure ends with
    ''' Cancel, and both success and the absence of the file end with OK.
    ''' </summary>
    Private Sub actualizando()
        If File.Exists("OldVersion.xml") Then
            Dim oXML As System.Xml.XmlDocument
            oXML = New System.Xml.XmlDocument
            Try
                oXML.Load("OldVersion.xml")
            Catch ex As Exception
                esperar_a_que_se_vexa_o_mensaxe()
                mensaxe_actualizando.DialogResult = Windows.Forms.DialogResult.Cancel
                Exit Sub
            End Try

            Dim nodoVersion As System.Xml.XmlElement
            'Cargamos a versión vella noda OldVersion nodo 0
            nodoVersion = CType(oXML.FirstChild, System.Xml.XmlElement)
            Dim ActualizarMemoria1 As Actualizaciones.Actualizar_Memorias
            ActualizarMemoria1 = New Actualizaciones.Actualizar_Memorias(nodoVersion.InnerText.Trim, Version.Trim)

            Try
                ' A False from iniciar_actualizacion is treated the same as an exception: Cancel,
                ' with the file kept.
                If Not ActualizarMemoria1.iniciar_actualizacion Then
                    esperar_a_que_se_vexa_o_mensaxe()
                    mensaxe_actualizando.DialogResult = Windows.Forms.DialogResult.Cancel
                    Exit Sub
                End If
            Catch ex As Exception
                esperar_a_que_se_vexa_o_mensaxe()
                mensaxe_actualizando.DialogResult = Windows.Forms.DialogResult.Cancel
                Exit Sub
            End Try


            Try
                ' The file is deleted only after a successful upgrade, so the next start does not
                ' run the upgrade again. A failed delete reports Cancel.
                File.Delete("OldVersion.xml")

            Catch ex As Exception
                esperar_a_que_se_vexa_o_mensaxe()
                mensaxe_actualizando.DialogResult = Windows.Forms.DialogResult.Cancel
                Exit Sub
            End Try
        End If
        ' Reached when there was nothing to upgrade or every step succeeded.
        esperar_a_que_se_vexa_o_mensaxe()
        mensaxe_actualizando.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Deletes the files directly inside peches\temp under the current directory. Subfolders are
    ''' left alone.
    ''' </summary>
    Private Sub eliminar_arquivos_temporais()
        Dim arquivos() As String
        Dim i As Integer
        'Eliminamos os arquivos que hai en temp
        If Directory.Exists(Directory.GetCurrentDirectory + Path.DirectorySeparatorChar + "peches" + Path.DirectorySeparatorChar + "temp") Then
            arquivos = Directory.GetFiles(Directory.GetCurrentDirectory + Path.DirectorySeparatorChar + "peches" + Path.DirectorySeparatorChar + "temp")
            If Not arquivos Is Nothing Then
                For i = 0 To arquivos.Length - 1
                    ' Each delete has its own Try, so a locked file is skipped and the rest are
                    ' still deleted.
                    Try
                        File.Delete(arquivos(i))
                    Catch ex As Exception
                    End Try

                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps parte 1 to 12 to a PDF path relative to the current directory. If parte is outside that
    ''' range, ruta_codigo stays Nothing, which VB compares as equal to "", so nothing opens.
    ''' </summary>
    Private Sub MostraCodigoTecnico(ByVal parte As Integer)
        Dim ruta_codigo As String
        Dim oFunciones As New funciones.funciones

        Select Case parte
            Case 1
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\RD CTE 15 marzo incluye Parte 1.pdf"
            Case 2
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 1 marzo 2006.pdf"
            Case 3
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB HE marzo2006.pdf"
            Case 4
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB HS marzo 2006.pdf"
            Case 5
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB SE marzo 2006.pdf"
            Case 6
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB SE-A marzo 2006.pdf"

            Case 7
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB SE-AE marzo 2006.pdf"
            Case 8
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB SE-C marzo 2006.pdf"
            Case 9
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB SE-F marzo 2006.pdf"
            Case 10
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB SE-M marzo 2006.pdf"
            Case 11
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB SI marzo2006.pdf"
            Case 12
                ruta_codigo = Directory.GetCurrentDirectory & "\00 Documentos\Otros\Codigo tecnico\CTE Parte 2 DB SU marzo 2006.pdf"
        End Select
        If ruta_codigo <> "" Then
            Try
                ' Process.Start opens the file with its associated program. Any failure, such as a
                ' missing file, shows message 203 in the current language.
                Diagnostics.Process.Start(ruta_codigo)
            Catch ex As Exception
                Idiomas.IdiomasUtilidades.mostrar_mensaxe("203", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), MsgBoxStyle.Exclamation, "", False)
            End Try
        End If
    End Sub


    Private Sub MenuItemUtilidadesCodigoTecnico1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico1.Click
        ' The numbers 1 to 11 passed by these handlers match the Case values in
        ' MostraCodigoTecnico.
        MostraCodigoTecnico(1)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico2.Click
        MostraCodigoTecnico(2)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico3.Click
        MostraCodigoTecnico(3)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico4.Click
        MostraCodigoTecnico(4)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico5.Click
        MostraCodigoTecnico(5)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico6.Click
        MostraCodigoTecnico(6)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico7.Click
        MostraCodigoTecnico(7)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico8.Click
        MostraCodigoTecnico(8)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico9.Click
        MostraCodigoTecnico(9)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico10.Click
        MostraCodigoTecnico(10)
    End Sub

    Private Sub MenuItemUtilidadesCodigoTecnico11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico11.Click
        MostraCodigoTecnico(11)
    End Sub

    ''' <summary>
    ''' Works like MostraCodigoTecnico but builds each path from carpeta_codigo_tecnico. It covers 1
    ''' to 24, and 13 to 24 exist only here. A number outside that range opens nothing.
    ''' </summary>
    Private Sub MostrarPDF(ByVal parte As Integer)
        Dim ruta_codigo As String
        Dim carpeta_codigo_tecnico As String
        Dim oFunciones As New funciones.funciones

        ' The folder ends with a backslash, so each case only appends the file name.
        carpeta_codigo_tecnico = Directory.GetCurrentDirectory() _
        + "\00 Documentos\Otros\Codigo tecnico\"


        Select Case parte
            Case 1
                ruta_codigo = carpeta_codigo_tecnico + "RD CTE 15 marzo incluye Parte 1.pdf"
            Case 2
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 1 marzo 2006.pdf"
            Case 3
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB HE marzo2006.pdf"
            Case 4
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB HS marzo 2006.pdf"
            Case 5
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB SE marzo 2006.pdf"
            Case 6
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB SE-A marzo 2006.pdf"
            Case 7
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB SE-AE marzo 2006.pdf"
            Case 8
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB SE-C marzo 2006.pdf"
            Case 9
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB SE-F marzo 2006.pdf"
            Case 10
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB SE-M marzo 2006.pdf"
            Case 11
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB SI marzo2006.pdf"
            Case 12
                ruta_codigo = carpeta_codigo_tecnico + "CTE Parte 2 DB SU marzo 2006.pdf"
            Case 13
                ruta_codigo = carpeta_codigo_tecnico + "R.D. 13712007 db-hr.pdf"
            Case 14
                ruta_codigo = carpeta_codigo_tecnico + "DB_SI_modif_octubre_2007.pdf"
            Case 15
                ruta_codigo = carpeta_codigo_tecnico + "DB_SU_modif_octubre_2007.pdf"
            Case 16
                ruta_codigo = carpeta_codigo_tecnico + "reglamento_ruido.pdf"

            Case 17
                ruta_codigo = carpeta_codigo_tecnico + "04-opcionsimplificadacalificacionviviendas.pdf"

            Case 18
                ruta_codigo = carpeta_codigo_tecnico + "Morteros en el CTE y marcado CE.pdf"
            Case 19
                ruta_codigo = carpeta_codigo_tecnico + "Coreccion R D 314_2006 del CTE.pdf"
            Case 20
                ruta_codigo = carpeta_codigo_tecnico + "orden mam-304-02,8-2.pdf"
            Case 21
                ruta_codigo = carpeta_codigo_tecnico + "orden mam 304-2002. correcciones.pdf"
            Case 22
                ruta_codigo = carpeta_codigo_tecnico + "decreto 47-2007 eficiencia energetica.pdf"
            Case 23
                ruta_codigo = carpeta_codigo_tecnico + "Opcion simplificada calificacion viviendas.pdf"
            Case 24
                ruta_codigo = carpeta_codigo_tecnico + "7539_2034_rd_105-2008_gestion_de__residuos.pdf"
        End Select
        If ruta_codigo <> "" Then
            Try
                ' A failure to open falls back to message 203, as in MostraCodigoTecnico.
                Diagnostics.Process.Start(ruta_codigo)
            Catch ex As Exception
                Idiomas.IdiomasUtilidades.mostrar_mensaxe("203", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), MsgBoxStyle.Exclamation, "", False)
            End Try
        End If
    End Sub
    Private Sub MenuItemHR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecNormativaCTE2007HR.Click
        ' The handlers from here to the end pass 13 to 24, one number per menu item, matching the
        ' Case values in MostrarPDF.
        MostrarPDF(13)
    End Sub

    Private Sub MenuItemSIm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecNormativaCTE2007SIm.Click
        MostrarPDF(14)
    End Sub

    Private Sub MenuItemSUm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecNormativaCTE2007SUm.Click
        MostrarPDF(15)
    End Sub

    Private Sub MenuItemLeyRuido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecNormativaLeyRuido.Click
        MostrarPDF(16)
    End Sub

    Private Sub MenuItemEficienciaSimplificada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecNormativaEficienciaSimplificada.Click
        MostrarPDF(17)
    End Sub

    Private Sub MenuItemMaterialesMortero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecNormativaMaterialesMortero.Click
        MostrarPDF(18)
    End Sub

    Private Sub MenuItemInformacionTecNormativaCTE2007_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecNormativaCTE2007_02.Click
        MostrarPDF(19)
    End Sub

    Private Sub MenuItemInformacionTecOrdenMAM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecOrdenMam.Click
        MostrarPDF(20)
    End Sub

    Private Sub MenuItemInformacionTecOrdenMAMCorrecciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecOrdenMamCorrecciones.Click
        MostrarPDF(21)
    End Sub

    Private Sub MenuItemInformacionTecEficEner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecEficEner.Click
        MostrarPDF(22)
    End Sub

    Private Sub MenuItemInformacionTecCaliVivi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecCaliVivi.Click
        MostrarPDF(23)
    End Sub

    Private Sub MenuItemInformacionTecResi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInformacionTecResi.Click
        MostrarPDF(24)
    End Sub
End Class
