' Starts the main MDI window and routes its side menus, toolbar and main menu to the windows they
' open. Inicializar_menus makes the side menus and the start windows children of this window and
' subscribes to their lanza_evento events. The start menu's keys go to menu_inicio, and each stage
' menu's keys go to menu_capitulo. menu_capitulo builds the chapter window, hands it the open
' project by reflection in pasar_datos_proxecto, and places it with poner_subformulario. The
' shared state is the open project's connections, path, id and name, the current chapter window
' m_frm_actual, and the side menu showing in m_frmmenu_actual, which chooses between variants of
' one key. The language is read at start by cargar_idioma_desde_bd, is changed by cambiar_idioma,
' and spreads to every kept window and the main menu.
Imports System.IO
Imports Menus

''' <summary>
''' The main window's start, its side menus and toolbar, and the windows they open: the members the
''' other pieces of frmPrincipal call.
''' </summary>
Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx

#Region "Idioma"

    ''' <summary>
    ''' The program's language is the one G.idioma_memoria keeps (guardar_idioma writes it on exit);
    ''' the texts stand under idiomas\ in the working folder.
    ''' </summary>
    Private Sub cargar_idioma_desde_bd()
        ' espanol is the fallback: it stays when the query reports an error, returns no row, or
        ' the first row's Idioma comes back empty through FixNull; only the first row of
        ' idioma_memoria is ever read.
        Dim lingua As String = "espanol"
        acceso_datos.conexion = oConexion_G
        ' The query runs on the shared G connection held by acceso_datos; error_txt is the channel
        ' the result is checked through below.
        Dim ds As DataSet = acceso_datos.ejecuta_consulta("SELECT Idioma FROM idioma_memoria", error_txt)
        ' The connection is closed before the DataSet is read; a DataSet keeps its rows by itself,
        ' so reading them afterwards needs no open connection.
        acceso_datos.cerrar_conexion()
        ' ds is touched only when error_txt is empty, and Rows(0) only when a row exists, so a
        ' failed or empty query never reaches the row indexer.
        If error_txt = "" AndAlso ds.Tables(0).Rows.Count > 0 Then
            If funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("Idioma")) <> "" Then lingua = CStr(ds.Tables(0).Rows(0).Item("Idioma"))
        End If
        ' The folder is built from the process's current directory, not the executable's: the
        ' working folder plus idiomas plus a trailing separator; a different working directory
        ' sends the lookup elsewhere.
        add_dir_idiomas(Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "idiomas" & Path.DirectorySeparatorChar)
        ' add_dir_idiomas comes first, giving the folder in which the chosen language's texts
        ' stand.
        add_idioma(lingua)
    End Sub

    ''' <summary>
    ''' Gives the side menus, the start list, the new-work window and the help window this window's
    ''' language, and relabels the main menu from frmPrincipal.resx.
    ''' </summary>
    Private Sub actualizar_idioma_frm_menus()
        ' The list holds fifteen windows: the eleven side menus, the start list, the new-work
        ' window, the help window and the current chapter window. m_frm_actual is Nothing when no
        ' chapter is open, so entries may be Nothing.
        Dim xanelas() As formulario_resx.form_resx = {ofrm_menu_inicio, ofrm_menu_Proy_Bas, ofrm_menu_proyecto_ejec, ofrm_menu_estudio_previo, _
            ofrm_menu_anteproyecto, ofrm_menu_agentes, ofrm_menu_documentacion, ofrm_menu_vacio, ofrm_menu_libro_edificio, ofrm_menu_obra, _
            ofrm_menu_crear_memoria, ofrminicio, ofrmtipo_obra, ofrmayuda_ppal, m_frm_actual}
        For Each xanela As formulario_resx.form_resx In xanelas
            ' Nothing entries are skipped rather than failing the whole relabelling.
            If xanela IsNot Nothing Then
                ' Each window gets the folder before the language, the same order used for every
                ' dialog in this file.
                xanela.add_dir_idiomas(dir_idiomas)
                xanela.poner_idioma(idioma())
            End If
        Next
        ' The main menu's texts come from the resource file named after this form: Name
        ' frmPrincipal gives frmPrincipal.resx, looked up under the folder get_ruta_idiomas
        ' returns.
        cambiar_idioma_menu(get_ruta_idiomas(), Name & ".resx")
        ' modificar_menuitem_idioma is told the language now current, keeping the Tools language
        ' items in step with it.
        modificar_menuitem_idioma(idioma())
    End Sub

    ''' <summary>
    ''' Changes the language everywhere in order: poner_idioma first, because each later step passes
    ''' on idioma(); then the kept windows and main menu, then the open project's texts, then the
    ''' menus' state.
    ''' </summary>
    Private Sub cambiar_idioma(ByVal lingua As String)
        poner_idioma(lingua)
        actualizar_idioma_frm_menus()
        actualizar_idioma_del_proyecto()
        Actualizar_menus()
    End Sub

    ''' <summary>
    ''' Each language item passes a fixed key naming the language's texts under idiomas.
    ''' </summary>
    Private Sub MenuItemFerramentasIdiomaEspanol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemFerramentasIdiomaEspanol.Click
        cambiar_idioma("espanol")
    End Sub

    Private Sub MenuItemFerramentasIdiomaGalego_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemFerramentasIdiomaGalego.Click
        cambiar_idioma("galego")
    End Sub

#End Region

#Region "Arranque"

    ''' <summary>
    ''' The toolbar labels in the order borde_boton numbers them, the side menus and the start list as
    ''' children of this window, and the events by which they ask for work.
    ''' </summary>
    Private Sub Inicializar_menus()
        ' Slots 0 to 9 follow borde_boton's numbering, so a label placed in another slot would
        ' answer to another number there.
        array_botones_toolbar(0) = lb_agentes
        array_botones_toolbar(1) = lb_documentacion
        array_botones_toolbar(2) = lb_estudio_previo
        array_botones_toolbar(3) = lb_anteproyecto
        array_botones_toolbar(4) = lb_proyecto_basico
        array_botones_toolbar(5) = lb_proyecto_ejecucion
        array_botones_toolbar(6) = lb_direccion_obra
        array_botones_toolbar(7) = lb_final_obra
        array_botones_toolbar(8) = lb_navegador
        array_botones_toolbar(9) = lb_composicion_memorias

        ' Unlike the language loop, there is no Nothing check here, so all eleven side menus must
        ' exist before this runs.
        Dim menus() As formulario_resx.form_resx = {ofrm_menu_inicio, ofrm_menu_Proy_Bas, ofrm_menu_proyecto_ejec, ofrm_menu_estudio_previo, _
            ofrm_menu_anteproyecto, ofrm_menu_agentes, ofrm_menu_documentacion, ofrm_menu_vacio, ofrm_menu_libro_edificio, ofrm_menu_obra, ofrm_menu_crear_memoria}
        For Each menu As formulario_resx.form_resx In menus
            ' As MDI children the menus live inside this window's client area, each started at the
            ' top-left corner.
            menu.MdiParent = Me
            menu.Location = New Point(0, 0)
            menu.Size = New Size(0, 0)
            menu.Show()
        Next
        ' The help, new-work and start windows take the same x of 192 that poner_subformulario
        ' gives chapter windows, so they all stand in one place. With a Manual start position, the
        ' Location set here is the one used.
        For Each xanela As formulario_resx.form_resx In New formulario_resx.form_resx() {ofrmayuda_ppal, ofrmtipo_obra, ofrminicio}
            xanela.MdiParent = Me
            xanela.StartPosition = FormStartPosition.Manual
            xanela.Location = New Point(192, 0)
        Next
        ' The new-work window gets the projects folder before it is ever shown; menu_inicio and
        ' gardar_ruta_proxectos refresh it later.
        ofrmtipo_obra.ruta_proxectos = _ruta_proxectos
        ' Help is shown before the start list so that BringToFront leaves the list on top; the
        ' new-work window is only made a child here and is shown from menu_inicio.
        ofrmayuda_ppal.Show()
        ofrminicio.Show()
        ofrminicio.BringToFront()

        ' Every window reports through the same lanza_evento event with a string key: the start
        ' menu's go to menu_inicio, the start list's to numero_proyecto and the new-work window's
        ' to nueva_obra.
        AddHandler ofrm_menu_inicio.lanza_evento, AddressOf menu_inicio
        AddHandler ofrminicio.lanza_evento, AddressOf numero_proyecto
        AddHandler ofrmtipo_obra.lanza_evento, AddressOf nueva_obra
        AddHandler ofrm_menu_agentes.lanza_evento, AddressOf menu_agentes
        ' All eight stage menus share menu_capitulo. A key that two menus send alike is told apart
        ' there by m_frmmenu_actual.
        AddHandler ofrm_menu_estudio_previo.lanza_evento, AddressOf menu_capitulo
        AddHandler ofrm_menu_anteproyecto.lanza_evento, AddressOf menu_capitulo
        AddHandler ofrm_menu_documentacion.lanza_evento, AddressOf menu_capitulo
        AddHandler ofrm_menu_Proy_Bas.lanza_evento, AddressOf menu_capitulo
        AddHandler ofrm_menu_proyecto_ejec.lanza_evento, AddressOf menu_capitulo
        AddHandler ofrm_menu_obra.lanza_evento, AddressOf menu_capitulo
        AddHandler ofrm_menu_libro_edificio.lanza_evento, AddressOf menu_capitulo
        AddHandler ofrm_menu_crear_memoria.lanza_evento, AddressOf menu_capitulo
        ' With zero, the splash comes on the timer's first tick, once the message loop runs and
        ' this window can be on screen.
        lanza_thread_cargadatos(0)
    End Sub

    ''' <summary>
    ''' The "loading data" splash (Splashmemorias) comes over this window from Timer1 once the window is on
    ''' screen; segundos more ticks pass first.
    ''' </summary>
    Private Sub lanza_thread_cargadatos(ByVal segundos As Integer)
        ' contador_splash is the number of ticks Timer1_Tick lets pass before the splash.
        contador_splash = segundos
        ' The wait cursor stays until Timer1_Tick gives the splash its turn.
        Me.Cursor = Cursors.WaitCursor
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One tick is spent per call while the count is above zero: with 2, the first tick takes
        ' it to 1, the second to 0, and the third shows the splash.
        If contador_splash > 0 Then
            contador_splash -= 1
            Exit Sub
        End If
        ' The timer stops before the splash, so a tick arriving while intro_datos runs cannot
        ' launch a second one.
        Timer1.Stop()
        Me.Cursor = Cursors.Default
        Dim splash As New Splash_memorias.SplashLauncher
        ' The splash is given this window as its parent before intro_datos starts it.
        splash.from_padre(Me)
        splash.intro_datos()
    End Sub

    ''' <summary>
    ''' Runs the database migration when the updater left OldVersion.xml behind (actualizando, on a
    ''' thread, while the progress window shows); the steps migrate General_bak.mdb where the old
    ''' program left it, and comprobar_BD then takes it as General.mdb.
    ''' </summary>
    Private Sub comprobar_Actualizacion()
        ' The file is looked up relative to the working folder; without it no migration runs.
        If File.Exists("OldVersion.xml") Then
            ' actualizando runs on its own thread while the ShowDialog below keeps the UI thread
            ' in the progress window's modal loop.
            Dim fio As New Threading.Thread(AddressOf actualizando)
            fio.Start()
            ' Any result other than OK sets ErroNaActualizacion; only OK goes on to comprobar_BD.
            If mensaxe_actualizando.ShowDialog() <> Windows.Forms.DialogResult.OK Then ErroNaActualizacion = True Else comprobar_BD()
        End If
    End Sub

    ''' <summary>
    ''' A newer version is announced by the update file left in the working folder
    ''' (UpdateVersionOFF.xml, laid out like the updater's version.xml). Asked from the menu
    ''' (mostrar), message 173 names the running version when there is none.
    ''' </summary>
    Private Function Comprobar_se_hai_actualizacion_off_line(ByVal mostrar As Boolean) As Boolean
        Dim nova As String = ""
        Try
            Dim doc As New Xml.XmlDocument
            ' A missing or malformed file, or a root element without AvailableVersion, lands in
            ' the Catch and leaves nova empty, which counts as no update.
            doc.Load(arquivo_actualizacion_off_line)
            nova = doc.DocumentElement.Item("AvailableVersion").InnerText.Trim
        Catch ex As Exception
        End Try
        ' System.Version compares part by part as numbers. With Version 1.9 and AvailableVersion
        ' 1.10, minor 10 beats 9 and True is returned, where a string comparison would say the
        ' opposite. Equal or older versions fall through.
        If nova <> "" AndAlso New System.Version(nova) > New System.Version(Version) Then Return True
        ' Message 173 gets the running version, with a leading space, as its extra text; without
        ' mostrar the check stays silent.
        If mostrar Then mostrar_mensaje(173, True, MsgBoxStyle.Information, " " & Version)
        Return False
    End Function

    ''' <summary>
    ''' Takes a project of an older version up to this one (Actualizaciones' Actualizar_Proxecto).
    ''' </summary>
    Private Function actualizar_proxecto(ByVal version_vella As String, ByVal version_nova As String, ByVal ruta As String) As Boolean
        ' The updater gets both versions, the project's folder, the G and CAT connections, and the
        ' working folder.
        Dim actualizacion As New Actualizaciones.Actualizar_Proxecto(version_vella, version_nova, ruta, oConexion_G, oConexion_CAT, Directory.GetCurrentDirectory)
        ' Only actualizacion_exitosa counts as success; every other value of the result gives
        ' False.
        Return actualizacion.actualizar_proxecto() = Actualizaciones.mensaxe_actualizar_proxecto.actualizacion_exitosa
    End Function

#End Region

#Region "Pantalla de inicio"

    Private Function proxecto_escollido() As Integer
        ' -1 is the no-selection value that menu_inicio checks for.
        If ofrminicio.WinListView1.SelectedItems.Count = 0 Then Return -1
        ' With several items selected, the last one in SelectedItems is taken; its Tag is
        ' converted to the project's id.
        Return CInt(ofrminicio.WinListView1.SelectedItems(ofrminicio.WinListView1.SelectedItems.Count - 1).Tag)
    End Function

    ''' <summary>
    ''' The start menu's links: new project, add an existing project folder to the list, remove one
    ''' from the list, copy it or delete it.
    ''' </summary>
    Private Sub menu_inicio(ByVal opcion As String)
        ' Keys come from the start menu's lanza_evento, or from MenuItemArquivoAbrir, which reuses
        ' cargar.
        Select Case opcion
            Case "nuevo"
                ' The path is handed over again before showing, so a folder changed from Tools
                ' reaches the new-work window.
                ofrmtipo_obra.ruta_proxectos = _ruta_proxectos
                ofrmtipo_obra.Show()
                ofrmtipo_obra.BringToFront()
            Case "cargar"
                Dim cartafol As New FolderBrowserDialog
                cartafol.SelectedPath = _ruta_proxectos
                ' Cancelling the folder dialog opens nothing, though the list below is still
                ' reloaded.
                If cartafol.ShowDialog() = Windows.Forms.DialogResult.OK Then Abrir_Proxecto_exterior(cartafol.SelectedPath)
            ' Remove, delete and copy all need a selected project. With none, the
            ' escoller_proxecto message shows and Exit Sub also skips the list reload.
            Case "quitar", "eliminar", "copiar"
                Dim id As Integer = proxecto_escollido()
                If id = -1 Then
                    mostrar_mensaje("escoller_proxecto", True, MsgBoxStyle.Exclamation, "")
                    Exit Sub
                End If
                Select Case opcion
                    Case "quitar"
                        Quita_proxecto_da_lista(id)
                    Case "eliminar"
                        Elimina_proxecto(id)
                    Case "copiar"
                        ' The copy dialog gets the language, the G connection, the id and the name
                        ' before it shows modally; the name comes from the same last selected item
                        ' that proxecto_escollido reads.
                        Dim copia As New frm_copy_proyecto
                        copia.add_dir_idiomas(dir_idiomas)
                        copia.cargar_idioma(idioma())
                        copia.oConn_G = oConexion_G
                        copia.set_id(id)
                        copia.set_nombre(ofrminicio.WinListView1.SelectedItems(ofrminicio.WinListView1.SelectedItems.Count - 1).Text)
                        copia.ShowDialog()
                End Select
        End Select
        ' Reached by every key except a missing selection, so the start list reflects whatever the
        ' chosen action changed.
        ofrminicio.carga_proyectos()
    End Sub

    Private Sub MenuItemArquivoAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemArquivoAbrir.Click
        menu_inicio("cargar")
    End Sub

    ''' <summary>
    ''' Back to the start screen: the project's windows close and the list shows again.
    ''' </summary>
    Private Sub MenuItemArquivoInicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemArquivoInicio.Click
        ' The chapter window closes before the project's connection and identity are cleared.
        cierra_form_actual()
        ' After this reset, pasar_datos_proxecto would hand Nothing, empty strings and 0 to any
        ' chapter opened, which is the window's no-project state.
        oConexion_Proyecto = Nothing
        ruta_proyectos = ""
        id_proyecto = 0
        nombre_proy = ""
        ' The stage buttons and project menus hide, export is disabled, and the start panel
        ' returns.
        Panel_botones.Visible = False
        Panel_inicio.Visible = True
        MenuItemElementosObra.Visible = False
        MenuItemObraDatos.Visible = False
        MenuItemArquivoInicio.Visible = False
        MenuItemArquivoExportar.Enabled = False
        lbl_nome_proxecto.Text = ""
        ' The list is reloaded and raised, and the start side menu takes the place of the stage
        ' menu.
        ofrminicio.carga_proyectos()
        ofrminicio.BringToFront()
        Mostrar_menu("ofrm_menu_inicio")
    End Sub

    Private Sub MenuItemArquivoExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemArquivoExportar.Click
        ' The export window gets the open project's folder at construction.
        Dim exportar As New ExportarImportar.Form_exportar_proxecto(ruta_proyectos)
        exportar.add_dir_idiomas(dir_idiomas)
        exportar.cargar_idioma(idioma())
        exportar.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unpacks a .mem file (ExportarImportar) and opens the project it holds.
    ''' </summary>
    Private Sub Importar_Proxecto(ByVal arquivo As String)
        Dim importar As New ExportarImportar.Form_importar_proxecto
        importar.add_dir_idiomas(dir_idiomas)
        importar.cargar_idioma(idioma())
        ' Only a non-empty path is handed to the import window; with an empty one, Arquivo_mem
        ' keeps whatever the window holds.
        If arquivo <> "" Then importar.Arquivo_mem = arquivo
        importar.ShowDialog()
        ' Nothing opens unless the import reports it was done; then the unpacked folder opens and
        ' the start list takes it in.
        If importar.importacion_hecha Then
            Abrir_Proxecto_exterior(importar.ruta_proxecto)
            ofrminicio.carga_proyectos()
        End If
    End Sub

    Private Sub MenuItemArquivoSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemArquivoSair.Click
        ' Close raises Closed, where frmPrincipal_Closed ends the application.
        Me.Close()
    End Sub

    Private Sub frmPrincipal_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Application.Exit closes every open form of the program and ends its message loops, not
        ' just this window's.
        Application.Exit()
    End Sub

#End Region

#Region "Botones"

    ''' <summary>
    ''' Shared by the toolbar's stage buttons: the help topic key is set first, the chapter closes,
    ''' the help window comes to the front, and then the stage's side menu shows by name.
    ''' </summary>
    Private Sub boton_menu(ByVal tipo As String, ByVal menu As String)
        tipo_frmayuda = tipo
        cierra_form_actual()
        ofrmayuda_ppal.BringToFront()
        Mostrar_menu(menu)
    End Sub

    ''' <summary>
    ''' Each stage button pairs its help key with the name of its side menu field; the name string
    ''' must match what Mostrar_menu looks for.
    ''' </summary>
    Private Sub boton_agentes()
        boton_menu("AGENTES", "ofrm_menu_agentes")
    End Sub
    Private Sub boton_documentacion()
        boton_menu("DOCUMENTACION", "ofrm_menu_documentacion")
    End Sub
    Private Sub boton_estudio_previo()
        boton_menu("ESTUDIO_PREVIO", "ofrm_menu_estudio_previo")
    End Sub
    Private Sub boton_anteproyecto()
        boton_menu("ANTEPROYECTO", "ofrm_menu_anteproyecto")
    End Sub
    Private Sub boton_proyecto_basico()
        boton_menu("PROYECTO_BASICO", "ofrm_menu_Proy_Bas")
    End Sub
    Private Sub boton_proyecto_ejecucion()
        boton_menu("PROYECTO_EJECUCION", "ofrm_menu_proyecto_ejec")
    End Sub
    Private Sub boton_obra()
        boton_menu("OBRA", "ofrm_menu_obra")
    End Sub
    Private Sub boton_libro_edificio()
        boton_menu("LIBRO_EDIFICIO", "ofrm_menu_libro_edificio")
    End Sub
    Private Sub boton_composicion_memorias()
        boton_menu("COMPOSICION_MEMORIAS", "ofrm_menu_crear_memoria")
    End Sub

#End Region

#Region "Subformularios"

    ''' <summary>
    ''' Puts a chapter window beside the side menu as the current one, in this window's language.
    ''' </summary>
    Private Sub poner_subformulario(ByVal formulario As formulario_resx.form_resx, ByVal nombre As String, ByVal mostrar As Boolean)
        ' A kept window (DB-SI, DB-HE, DB-SU, ...) whose link is clicked again while it is open is not closed, only shown again.
        If formulario IsNot m_frm_actual Then cierra_form_actual()
        ' Each chapter window gets the language folder and language before it is first shown.
        formulario.add_dir_idiomas(dir_idiomas)
        formulario.cargar_idioma(idioma())
        ' As an MDI child with a Manual start at x 192, it stands where the help, start and
        ' new-work windows stand.
        formulario.MdiParent = Me
        formulario.StartPosition = FormStartPosition.Manual
        formulario.Location = New Point(192, 0)
        ' m_frm_actual is declared WithEvents, since its Closed is handled below, so this
        ' assignment moves the Closed subscription to the new window.
        m_frm_actual = formulario
        ' Every caller in this file passes an empty name, so the label is cleared.
        Label_pantalla.Text = nombre
        ' With mostrar False the window is set up as current but stays hidden; every call here
        ' passes True.
        If mostrar Then
            formulario.Show()
            formulario.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Hands the open project to a chapter window under the names its fields or writable properties
    ''' have (oConn_P, _conexionP, conexion_P or oConexionP for the project, likewise G and CAT,
    ''' ruta_proyecto or Ruta_proxecto, id_proyecto, nombre_proy, Plantilla, Tipo_de_obra, Tipo_de_colexio).
    ''' </summary>
    Private Sub pasar_datos_proxecto(ByVal formulario As Object)
        ' GetFields and GetProperties without binding flags see only public members, so a private
        ' field with a matching name receives nothing.
        Dim membros As New List(Of Reflection.MemberInfo)(formulario.GetType().GetFields())
        membros.AddRange(formulario.GetType().GetProperties())
        For Each membro As Reflection.MemberInfo In membros
            Dim valor As Object = Nothing
            ' Names are matched after lower-casing and dropping underscores: oConn_P and OConnP
            ' both become oconnp, and Ruta_proxecto becomes rutaproxecto.
            Select Case membro.Name.ToLower.Replace("_", "")
                Case "oconnp", "conexionp", "oconexionp" : valor = oConexion_Proyecto
                Case "oconng", "conexiong", "oconexiong" : valor = oConexion_G
                Case "oconncat", "conexioncat" : valor = oConexion_CAT
                Case "rutaproyecto", "rutaproxecto", "rutaproyectoactual" : valor = ruta_proyectos
                Case "idproyecto" : valor = id_proyecto
                Case "nombreproy" : valor = nombre_proy
                Case "plantilla" : valor = _plantilla
                Case "tipodeobra" : valor = tipo_obra
                ' The college is looked up again for each matching member, not once per window.
                Case "tipodecolexio" : valor = ObtenColexiodoProxecto()
                ' The DB-HS windows put the sections' documents (CAT documentos 100-103) into the summary's (88).
                Case "idformdbhs" : valor = 88
                Case "idformdbhs1" : valor = 100
                Case "idformdbhs2" : valor = 101
                Case "idformdbhs3" : valor = 102
                Case "idformdbhs4" : valor = 103
                ' Members with any other name are left as they are.
                Case Else : Continue For
            End Select
            Dim campo As Reflection.FieldInfo = TryCast(membro, Reflection.FieldInfo)
            Dim propiedade As Reflection.PropertyInfo = TryCast(membro, Reflection.PropertyInfo)
            ' membro came from either GetFields or GetProperties, so exactly one of the two casts
            ' succeeds.
            Dim tipo As Type = If(campo IsNot Nothing, campo.FieldType, propiedade.PropertyType)
            ' An enum target gets its value through text: valor becomes a string, Val reads its
            ' leading number, and Enum.ToObject builds the member. A value of 2 gives the member
            ' numbered 2; Nothing goes through an empty string to 0.
            If tipo.IsEnum Then valor = [Enum].ToObject(tipo, CInt(Val(CStr(valor))))
            ' A value whose type cannot go into the member is skipped rather than failing: an
            ' Integer id never reaches a String field, and a Nothing connection is never written.
            If valor Is Nothing OrElse Not tipo.IsAssignableFrom(valor.GetType) Then Continue For
            If campo IsNot Nothing Then
                campo.SetValue(formulario, valor)
            ElseIf propiedade.CanWrite AndAlso propiedade.GetIndexParameters().Length = 0 Then
                propiedade.SetValue(formulario, valor, Nothing)
            End If
        Next
    End Sub

    Private Sub abrir_capitulo(ByVal formulario As formulario_resx.form_resx, ByVal nombre As String)
        ' The project is handed over before poner_subformulario shows the window, so its Load
        ' handlers already see the connections and path.
        pasar_datos_proxecto(formulario)
        ' nombre is the link's key, not a title for the label under the work's name.
        poner_subformulario(formulario, "", True)
    End Sub

    ''' <summary>
    ''' The stage menus' links: each key opens the window whose Id_Form is the link's id.
    ''' </summary>
    Private Sub menu_capitulo(ByVal opcion As String)
        Select Case opcion
            ' The definition keys open no chapter: the current one closes and the help window
            ' comes to the front.
            Case "definicion", "definicion final obra"
                cierra_form_actual()
                ofrmayuda_ppal.BringToFront()
            Case "observaciones", "observaciones final obra"
                abrir_capitulo(New forms_comunes.Form_Observacions, opcion)
            Case "documentacion necesaria", "documentacion necesaria final obra"
                abrir_capitulo(New forms_comunes.Form_documentacion_necesaria, opcion)
            Case "advertencias"
                ' The same key opens the site supervision warnings when the works menu is the one
                ' showing.
                If m_frmmenu_actual Is ofrm_menu_obra Then
                    abrir_capitulo(New Proyecto_ejecucion.Form_Direccion_obra_advertencias, opcion)
                Else
                    ' Its two texts are the working folder's advertencias\memoria_<language>.rtf and plano_<language>.rtf.
                    Dim advertencias As New Estudio_Previo.Form_Estudio_Previo_advertencias
                    advertencias.ruta_mem = "advertencias" & Path.DirectorySeparatorChar & "memoria"
                    advertencias.ruta_plano = "advertencias" & Path.DirectorySeparatorChar & "plano"
                    abrir_capitulo(advertencias, opcion)
                    ' The texts are reloaded after the window has been given its paths and shown.
                    advertencias.recargar_formulario()
                End If
            Case "advertencias final obra"
                abrir_capitulo(New Proyecto_ejecucion.Form_Liquidacion_advertencias, opcion)
            Case "nombre_encargo"
                abrir_capitulo(New Agentes.Form_axente_promotor(oConexion_Proyecto, oConexion_G), opcion)
            Case "archivos"
                ' The site supervision's files: the document browser on the project's "03 Direccion de obra" folder.
                Dim arquivos As New Direccion_de_obra.Form_visor
                pasar_datos_proxecto(arquivos)
                ' This is set after pasar_datos_proxecto, which may already have put the project
                ' folder into ruta_proyecto; the line replaces it with the supervision subfolder.
                arquivos.ruta_proyecto = ruta_proyectos & Path.DirectorySeparatorChar & "03 Direccion de obra"
                poner_subformulario(arquivos, "", True)
            Case "planos", "le_planos"
                ' One plans window serves every stage: the menu showing names its table, and its link's id the
                ' state and the document.
                Dim planos As New Planos.Form_planos
                ' estudio_previo is the default for any other menu, and Id_Form is then left as
                ' the window has it.
                planos.capitulo = "estudio_previo"
                If m_frmmenu_actual Is ofrm_menu_anteproyecto Then
                    planos.capitulo = "anteproyecto" : planos.Id_Form = 84
                ElseIf m_frmmenu_actual Is ofrm_menu_Proy_Bas Then
                    planos.capitulo = "proyecto_basico" : planos.Id_Form = 85
                ElseIf m_frmmenu_actual Is ofrm_menu_proyecto_ejec Then
                    planos.capitulo = "proyecto_ejecucion" : planos.Id_Form = 86
                ElseIf m_frmmenu_actual Is ofrm_menu_libro_edificio Then
                    planos.capitulo = "libro_edificio" : planos.Id_Form = 124
                End If
                abrir_capitulo(planos, opcion)
            Case "acta_recepcion_edificio_terminado"
                abrir_capitulo(New documentos_Loe.Frm_doc_loe2, opcion)
            Case "acta_subsanacion_defectos_edificio_terminado"
                abrir_capitulo(New documentos_Loe.Frm_doc_loe3, opcion)
            Case "acta_recepcion_parcial_obras"
                abrir_capitulo(New documentos_Loe.Frm_doc_loe4, opcion)
            Case "acta_subsanacion_defectos_reservas"
                abrir_capitulo(New documentos_Loe.Frm_doc_loe5, opcion)
            Case "acta_edif_terminado_rechazo"
                abrir_capitulo(New documentos_Loe.Frm_doc_loe6, opcion)
            Case "acta_manifestaciones_pro_cons"
                abrir_capitulo(New documentos_Loe.Frm_doc_loe7, opcion)
            Case "liquidacion_final_loe"
                abrir_capitulo(New documentos_Loe.Frm_doc_loe8, opcion)
            Case "notif_final_loe"
                abrir_capitulo(New documentos_Loe.Frm_doc_loe9, opcion)
            Case "relacion_agentes"
                abrir_capitulo(New documentos_Loe.Frm_doc_loe10, opcion)
            Case "LE_informacion"
                abrir_capitulo(New Libro_Edificio.frm_LE_Informacion, opcion)
            Case "LE_proyecto"
                abrir_capitulo(New Libro_Edificio.frm_LE_Proyecto, opcion)
            Case "LE_agentes"
                abrir_capitulo(New Libro_Edificio.frm_LE_Agentes, opcion)
            Case "LE_InstalacionTermica"
                abrir_capitulo(New Libro_Edificio.frm_LE_InstalacionTermica, opcion)
            Case "LE_SituacionJuridica"
                abrir_capitulo(New Libro_Edificio.frm_LE_SituacionJuridica, opcion)
            Case "LE_DatosTecnicos"
                abrir_capitulo(New Libro_Edificio.frm_LE_DatosTecnicos, opcion)
            Case "LE_eficiencia_proyecto", "LE_certificacion_proyecto", "LE_certificado_proyecto", "LE_etiqueta_EE_proyecto"
                ' This window is created once and kept in its field, and later clicks reuse it;
                ' poner_subformulario does not close it when it is already current. LE_Closed is
                ' hooked once, when the window is created.
                If form_LE_Eficiencia_Proy Is Nothing Then
                    form_LE_Eficiencia_Proy = New Libro_Edificio.frm_LE_Certificacion_Proyecto
                    AddHandler form_LE_Eficiencia_Proy.Closed, AddressOf LE_Closed
                End If
                abrir_capitulo(form_LE_Eficiencia_Proy, opcion)
                ' A section's link goes on to that section's title page: certification 1, certificate 2, label 3.
                If Not opcion.StartsWith("LE_eficiencia") Then form_LE_Eficiencia_Proy.Ir_ao_panel("Panel_Titulo_seccion_0" & (Array.IndexOf(New String() {"certificacion", "certificado", "etiqueta"}, opcion.Split("_"c)(1)) + 1))
            Case "LE_eficiencia_edificio_terminado", "LE_certificacion_edificio_terminado", "LE_certificado_edificio_terminado", "LE_etiqueta_EE_edificio_terminado"
                If form_LE_Eficiencia_Edif_Terminado Is Nothing Then
                    form_LE_Eficiencia_Edif_Terminado = New Libro_Edificio.frm_LE_Certificacion_Edificio_Terminado
                    AddHandler form_LE_Eficiencia_Edif_Terminado.Closed, AddressOf LE_Closed
                End If
                abrir_capitulo(form_LE_Eficiencia_Edif_Terminado, opcion)
                ' The same index rule as the project's window: LE_certificacion_edificio_terminado
                ' gives certificacion, index 0, so panel Panel_Titulo_seccion_01.
                If Not opcion.StartsWith("LE_eficiencia") Then form_LE_Eficiencia_Edif_Terminado.Ir_ao_panel("Panel_Titulo_seccion_0" & (Array.IndexOf(New String() {"certificacion", "certificado", "etiqueta"}, opcion.Split("_"c)(1)) + 1))
            Case "contrato_pres"
                abrir_capitulo(New documentos_tortafen.contrato_pres_serv, opcion)
            Case "comunicacion_encargo"
                abrir_capitulo(New documentos_tortafen.frm_comunicacion_encargo, opcion)
            Case "minuta", "Fact_honorarios"
                abrir_capitulo(New documentos_tortafen.frm_FacturaHonorarios, opcion)
            Case "oficio_direcc", "oficio de direccion"
                abrir_capitulo(New documentos_tortafen.ficha_oficio_direccion, opcion)
            Case "final_obra_mayor"
                abrir_capitulo(New documentos_tortafen.frm_final_direcc_obra_mayor, opcion)
            Case "final_obra_menor"
                abrir_capitulo(New documentos_tortafen.frm_final_direcc_obra, opcion)
            Case "certificacion_tecnica_solidez"
                abrir_capitulo(New documentos_tortafen.frm_certificacion_solidez, opcion)
            Case "declaracion_compatibilidad", "reconocimento_comp"
                abrir_capitulo(New documentos_tortafen.frm_reconocimiento_compatibilidad, opcion)
            Case "solicitud_visado"
                abrir_capitulo(New documentos_tortafen.frm_solicitud_visado, opcion)
            Case "cuestionario_estadistica"
                abrir_capitulo(New documentos_tortafen.ficha_estadistica_edificacion, opcion)
            Case "definicion_trabajo"
                abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_def_trabajo, opcion)
            Case "antecedentes"
                abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_antecendentes, opcion)
            Case "datos_finca"
                ' This key, programa_necesidades and presupuesto each pick their window by the
                ' side menu showing: the basic project menu gets the Proy_Basico variant, any
                ' other menu the Proyecto_Basico one.
                If m_frmmenu_actual Is ofrm_menu_Proy_Bas Then
                    abrir_capitulo(New Proyecto_Basico.Form_Proy_Basico_definicion_finca_e_entorno, opcion)
                Else
                    abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_datos_finca, opcion)
                End If
            Case "equipamientos_urbanos"
                abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_equipamiento_urbano, opcion)
            Case "servidumbres_aparentes"
                abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_servidumbres_aparentes, opcion)
            Case "programa_necesidades"
                If m_frmmenu_actual Is ofrm_menu_Proy_Bas Then
                    abrir_capitulo(New Proyecto_Basico.Form_Proy_Basico_programa_necesidades(oConexion_G, oConexion_Proyecto, oConexion_CAT), opcion)
                Else
                    abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades(oConexion_G, oConexion_Proyecto, oConexion_CAT), opcion)
                End If
            Case "soluciones_adoptar"
                abrir_capitulo(New Proyecto_Basico.Form_solucion_adoptada, opcion)
            Case "cumplimiento_CTE"
                abrir_capitulo(New Proyecto_Basico.Form_cumplimiento_CTE, opcion)
            Case "normativa_urbanistica"
                ' The window follows the project's college: ComunidadValencia projects get their
                ' own planning window.
                If ObtenColexiodoProxecto() = Tipos_de_datos.Enumerados.Colegios_arquitectos.ComunidadValencia Then
                    abrir_capitulo(New Proyecto_Basico.Form_Proy_Basi_normativa_urbanistica_valencia, opcion)
                Else
                    abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_normativa_urbanistica, opcion)
                End If
            Case "habitabilidad_galicia"
                abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_habitabilidad_viviendas_galicia, opcion)
            Case "presupuesto"
                If m_frmmenu_actual Is ofrm_menu_Proy_Bas Then
                    abrir_capitulo(New Proyecto_Basico.Form_Proy_Bas_orzamento, opcion)
                Else
                    abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_presupuesto, opcion)
                End If
            Case "Normativa_obligado_cumplimiento"
                abrir_capitulo(New Proyecto_Basico.Form_normativa_oblig_cump, opcion)
            Case "decreto_de_accesibilidad"
                abrir_capitulo(New Proyecto_Basico.Form_Proyecto_Basico_accesibilidad_edificios, opcion)
            Case "para_prev_tecn"
                abrir_capitulo(New Proyecto_Basico.Form_Proy_Basico_param_prev_tecn, opcion)
            Case "requisitos_basicos"
                abrir_capitulo(New Proyecto_Basico.Form_Proy_Basico_requisitos_basicos, opcion)
            Case "sustentacion_edificio"
                abrir_capitulo(New Proyecto_Basico.Form_Proy_Basico_sustentacion_do_edificio, opcion)
            Case "CPI"
                ' The installation windows take the project id at construction and ubicacion
                ' through the object initialiser, so both are set before abrir_capitulo runs.
                abrir_capitulo(New Instalaciones.frm_instal_cpi(id_proyecto) With {.ubicacion = ubicacion}, opcion)
            Case "justificativa_DB_SI", "DB_SI_S1", "DB_SI_S2", "DB_SI_S3", "DB_SI_S4", "DB_SI_S5", "DB_SI_S6"
                ' Like the building book windows, DB-SI is created once, hooked to DBS_Closed
                ' once, and reused on later clicks.
                If Formulario_DB_SI Is Nothing Then
                    Formulario_DB_SI = New CTE.Form_Codigo_Tecnico_DB_SI
                    AddHandler Formulario_DB_SI.Closed, AddressOf DBS_Closed
                End If
                abrir_capitulo(Formulario_DB_SI, opcion)
                ' A section's link goes on to that section's title page.
                If opcion.StartsWith("DB_SI_S") Then Formulario_DB_SI.Ir_ao_panel("Panel_Titulo_seccion_0" & opcion.Substring(7))
            Case "Agua_fria"
                abrir_capitulo(New Instalaciones.frm_instal_aguaf(id_proyecto) With {.ubicacion = ubicacion}, opcion)
            Case "Agua_caliente"
                abrir_capitulo(New Instalaciones.frm_instal_aguacalsan(id_proyecto) With {.ubicacion = ubicacion}, opcion)
            Case "Saneamiento"
                abrir_capitulo(New Instalaciones.frm_instal_saneamiento(id_proyecto) With {.ubicacion = ubicacion}, opcion)
            Case "Electricidad"
                abrir_capitulo(New Instalaciones.frm_instal_electricidad(id_proyecto) With {.ubicacion = ubicacion}, opcion)
            Case "Telecomunicaciones"
                abrir_capitulo(New Instalaciones.frm_instal_teleco(id_proyecto) With {.ubicacion = ubicacion}, opcion)
            Case "Calefaccion_CTE"
                abrir_capitulo(New Instalaciones.frm_instal_calefaccion_CTE(id_proyecto, oConexion_Proyecto, oConexion_G, oConexion_CAT) With {.ubicacion = ubicacion}, opcion)
            Case "Calefaccion"
                abrir_capitulo(New Proyecto_ejecucion.Form_instal_calefaccion_CT79(id_proyecto, oConexion_Proyecto, oConexion_G, oConexion_CAT) With {.ubicacion = ubicacion}, opcion)
            Case "sistema_estructural_cte"
                abrir_capitulo(New Proyecto_ejecucion.Form_Proy_Ejecucion_sistema_estructural_CTE, opcion)
            Case "Memoria_estructuras"
                abrir_capitulo(New Proyecto_ejecucion.Form_Proy_Ejecucion_sistema_estructural, opcion)
            Case "envolvinte_compartimentacion"
                abrir_capitulo(New Proyecto_ejecucion.Form_Proy_Ejecucion_envolvinte_compartimentacion, opcion)
            Case "sistema_de_acabados"
                abrir_capitulo(New Proyecto_ejecucion.Form_Proy_Ejecucion_acabados, opcion)
            Case "sistema_acondicionamento"
                abrir_capitulo(New Proyecto_ejecucion.Form_Proy_Ejecucion_sistema_acodicionamento, opcion)
            Case "control_calidade_galiza"
                abrir_capitulo(New Proyecto_ejecucion.Form_Proy_Ejecucion_ctrl_calidade_galicia, opcion)
            Case "control_obra"
                abrir_capitulo(New Proyecto_ejecucion.Form_Proy_Ejecucion_control_obra, opcion)
            Case "pliego_condiciones_CTE"
                abrir_capitulo(New Proyecto_ejecucion.Form_proy_ejecucion_pliego_cte, opcion)
            Case "manual_uso", "manual_mantenimiento"
                ' The building book's two manuals are the specifications' tree window: the link's id names the
                ' document and its state, the type the tree's texts and the header the document starts with.
                Dim manual As New Proyecto_ejecucion.Form_proy_ejecucion_pliego_cte
                If opcion = "manual_uso" Then
                    manual.Id_Form = 114 : manual.TipoDocumento = Tipos_de_datos.Enumerados.tipo_documento_arbol.Manual_Uso
                Else
                    manual.Id_Form = 115 : manual.TipoDocumento = Tipos_de_datos.Enumerados.tipo_documento_arbol.Manual_mantemento
                End If
                abrir_capitulo(manual, opcion)
            Case "seguridad_salud_CTE"
                abrir_capitulo(New Proyecto_ejecucion.Form_Proy_Ejecucion_Pliego_cond_Seg_Sal, opcion)
            Case "PGCTE"
                abrir_capitulo(New Proyecto_ejecucion.Form_proy_ejec_PGCTE, opcion)
            Case "seguridad_salud"
                abrir_capitulo(New Form_estudio_bas_seguridad_salud, opcion)
            Case "NBE CT/79"
                abrir_capitulo(New frm_ficha(id_proyecto), opcion)
            Case "NBE CA/88"
                abrir_capitulo(New frm_ficha_acustica, opcion)
            Case "acustica_galicia"
                abrir_capitulo(New frm_contaminacion_acus_regulacion, opcion)
            Case "DB_HR"
                abrir_capitulo(New CTE.Form_DB_HR, opcion)
            Case "DB_SE"
                abrir_capitulo(New CTE.Form_Codigo_Tecnico_DB_SE, opcion)
            Case "justificativa_DB_HE", "DB_HE_S1", "DB_HE_S2", "DB_HE_S3", "DB_HE_S4", "DB_HE_S5"
                If Formulario_DB_HE Is Nothing Then
                    Formulario_DB_HE = New CTE.Form_DB_HE
                    AddHandler Formulario_DB_HE.Closed, AddressOf DBS_Closed
                End If
                abrir_capitulo(Formulario_DB_HE, opcion)
                ' A section's link goes on to that section's title page.
                If opcion.StartsWith("DB_HE_S") Then Formulario_DB_HE.Ir_ao_panel("pnl_HE_Titulo_seccion" & opcion.Substring(7))
            Case "justificativa_DB_SU", "DB_SU_S1", "DB_SU_S2", "DB_SU_S3", "DB_SU_S4", "DB_SU_S5", "DB_SU_S6", "DB_SU_S7", "DB_SU_S8"
                If Formulario_DB_SU Is Nothing Then
                    Formulario_DB_SU = New CTE.Form_Codigo_Tecnico_DB_SU
                    AddHandler Formulario_DB_SU.Closed, AddressOf DBS_Closed
                End If
                abrir_capitulo(Formulario_DB_SU, opcion)
                ' A section's link goes on to that section's title page (section 5 has none).
                If opcion.StartsWith("DB_SU_S") Then Formulario_DB_SU.Ir_ao_panel("Panel_Titulo_seccion_0" & opcion.Substring(7))
            Case "DB_HS"
                ' The DB-HS windows are built anew on every click and their field replaced; the
                ' events are hooked on each new instance, so the handlers hear the one just
                ' opened.
                Formulario_DB_HS = New CTE.FCodigo_Tecnico_DB_HS
                AddHandler Formulario_DB_HS.Evento_ir_a_seccion, AddressOf DB_HS_Ir_as_seccions
                abrir_capitulo(Formulario_DB_HS, opcion)
            Case "DB_HS1"
                Formulario_DB_HS1 = New CTE.Form_Codigo_Tecnico_DB_HS
                AddHandler Formulario_DB_HS1.Evento_ir_a_seccion, AddressOf DB_HS_Ir_as_seccions
                AddHandler Formulario_DB_HS1.Evento_HS_e_de_aplicacion, AddressOf DB_HS_e_de_aplicacion
                abrir_capitulo(Formulario_DB_HS1, opcion)
            Case "DB_HS2"
                Formulario_DB_HS2 = New CTE.Form_Codigo_Tecnico_DB_HS_S2
                AddHandler Formulario_DB_HS2.Evento_ir_a_seccion, AddressOf DB_HS_Ir_as_seccions
                AddHandler Formulario_DB_HS2.Evento_HS_e_de_aplicacion, AddressOf DB_HS_e_de_aplicacion
                abrir_capitulo(Formulario_DB_HS2, opcion)
            Case "DB_HS3"
                Formulario_DB_HS3 = New CTE.Form_Codigo_Tecnico_DB_HS_S3
                AddHandler Formulario_DB_HS3.Evento_ir_a_seccion, AddressOf DB_HS_Ir_as_seccions
                AddHandler Formulario_DB_HS3.Evento_HS_e_de_aplicacion, AddressOf DB_HS_e_de_aplicacion
                abrir_capitulo(Formulario_DB_HS3, opcion)
            Case "DB_HS4"
                Formulario_DB_HS4 = New CTE.Form_Codigo_Tecnico_DB_HS_S4
                AddHandler Formulario_DB_HS4.Evento_ir_a_seccion, AddressOf DB_HS_Ir_as_seccions
                AddHandler Formulario_DB_HS4.Evento_HS_e_de_aplicacion, AddressOf DB_HS_e_de_aplicacion
                abrir_capitulo(Formulario_DB_HS4, opcion)
            Case "DB_HS5"
                ' Section 5 gets no event handlers, unlike the summary and sections 1 to 4.
                Formulario_DB_HS5 = New CTE.Form_Codigo_Tecnico_DB_HS_S5
                abrir_capitulo(Formulario_DB_HS5, opcion)
            Case "crear_memoria"
                ' The composition windows take the CAT, project and G connections in that order.
                abrir_capitulo(New Crear_Memoria.Form_crear_memoria(oConexion_CAT, oConexion_Proyecto, oConexion_G), opcion)
            Case "comp_planos"
                abrir_capitulo(New Crear_Memoria.Form_crear_indice_planos(oConexion_CAT, oConexion_Proyecto, oConexion_G), opcion)
            Case "comp_otros_doc"
                abrir_capitulo(New Crear_Memoria.Form_crear_otros_documentos(oConexion_CAT, oConexion_Proyecto, oConexion_G), opcion)
            Case "comp_libro_edificio"
                abrir_capitulo(New Crear_Memoria.Form_crear_libro_edificio(oConexion_CAT, oConexion_Proyecto, oConexion_G), opcion)
            Case "xestion_residuos", "xestion_residuos_informacion", "xestion_residuos_ambito", "xestion_residuos_identificacion", "xestion_residuos_gestion", _
                "xestion_residuos_medidas", "xestion_residuos_lugares", "xestion_residuos_costes", "xestion_residuos_financiacion", "xestion_residuos_procedimiento"
                If form_xestion_residuos Is Nothing Then
                    ' All ten residue keys share one kept window; unlike the efficiency windows,
                    ' no section is chosen after opening.
                    form_xestion_residuos = New Libro_Edificio.frm_LE_Xestion_Residuos
                    AddHandler form_xestion_residuos.Closed, AddressOf LE_Closed
                End If
                abrir_capitulo(form_xestion_residuos, opcion)
        End Select
    End Sub

    ''' <summary>
    ''' The current chapter window has closed: the menus repaint their completion squares.
    ''' </summary>
    Private Sub m_frm_actual_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_frm_actual.Closed
        ' Clearing the field also drops the WithEvents subscription to the closed window;
        ' Actualizar_menus then runs with no current chapter.
        m_frm_actual = Nothing
        Actualizar_menus()
    End Sub

#End Region

#Region "Menu"

    Private Sub MenuItemEstudoAxentesXestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstudoAxentesXestion.Click
        ' The study's agents dialog works on the G connection, and its list is loaded from the
        ' database before it shows.
        Dim axentes As New Agentes.Form_xestion_axentes_estudo
        axentes.add_dir_idiomas(dir_idiomas)
        axentes.poner_idioma(idioma())
        axentes.ConexionPrincipal = oConexion_G
        axentes.ConexionSecundaria = oConexion_G
        axentes.ConexionCAT = oConexion_CAT
        axentes.Ruta_proxectos = _ruta_proxectos
        axentes.Version = Version
        axentes.Cargar_os_axentes_da_bd_na_lista()
        axentes.ShowDialog()
    End Sub

    Private Sub MenuItemEstudoPechesXestionPeches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstudoPechesXestionPeches.Click
        ' The same closures window serves the study and the work: the study passes G with ESTUDO,
        ' the work the project's connection with OBRA.
        Dim peches As New forms_comunes.Frm_cargarCerr(oConexion_G, Tipos_de_datos.Enumerados.tipo_conexion.ESTUDO, True)
        peches.add_dir_idiomas(dir_idiomas)
        peches.cargar_idioma(idioma())
        peches.ShowDialog()
    End Sub

    Private Sub MenuItemObraPechesXestionPeches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemObraPechesXestionPeches.Click
        Dim peches As New forms_comunes.Frm_cargarCerr(oConexion_Proyecto, Tipos_de_datos.Enumerados.tipo_conexion.OBRA, True)
        peches.add_dir_idiomas(dir_idiomas)
        peches.cargar_idioma(idioma())
        peches.ShowDialog()
    End Sub

    Private Sub MenuItemEstudoPechesXestionMateriais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstudoPechesXestionMateriais.Click
        ' Materials management and the thermal calculation both run in ESTUDO mode with the G and
        ' project connections.
        Dim materiais As New forms_comunes.frm_xestion_materiais(oConexion_G, oConexion_Proyecto, Tipos_de_datos.Enumerados.tipo_conexion.ESTUDO)
        materiais.add_dir_idiomas(dir_idiomas)
        materiais.cargar_idioma(idioma())
        materiais.ShowDialog()
    End Sub

    Private Sub MenuItemEstudoPechesCalculoTermico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstudoPechesCalculoTermico.Click
        Dim calculo As New forms_comunes.Form_Calculo_Termico_Dos_Peches(oConexion_G, oConexion_Proyecto, Tipos_de_datos.Enumerados.tipo_conexion.ESTUDO, Tipos_de_datos.Enumerados.tipo_acceso.acceso_comun)
        calculo.add_dir_idiomas(dir_idiomas)
        calculo.cargar_idioma(idioma())
        calculo.ShowDialog()
    End Sub

    Private Sub MenuItemEstudoPechesCalculoCondensacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstudoPechesCalculoCondensacion.Click
        ' The condensation window receives CAT, project and G in that order; after it closes,
        ' ver_temperaturas tells whether the temperatures were asked for.
        Dim calculo As New forms_comunes.Form_Calculo_Condensacion_Dos_Peches(oConexion_CAT, oConexion_Proyecto, oConexion_G, Tipos_de_datos.Enumerados.tipo_conexion.ESTUDO)
        calculo.add_dir_idiomas(dir_idiomas)
        calculo.cargar_idioma(idioma())
        calculo.ShowDialog()
        ' Its hint's image asks for the temperatures' window: the open work's heating (CT-79).
        If calculo.ver_temperaturas AndAlso oConexion_Proyecto IsNot Nothing Then menu_capitulo("Calefaccion")
    End Sub

    Private Sub MenuItemObraPechesCalculoCondensacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemObraPechesCalculoCondensacion.Click
        Dim calculo As New forms_comunes.Form_Calculo_Condensacion_Dos_Peches(oConexion_CAT, oConexion_Proyecto, oConexion_G, Tipos_de_datos.Enumerados.tipo_conexion.OBRA)
        calculo.add_dir_idiomas(dir_idiomas)
        calculo.cargar_idioma(idioma())
        calculo.ShowDialog()
        ' The works menu's condensation follows the same path in OBRA mode.
        If calculo.ver_temperaturas Then menu_capitulo("Calefaccion")
    End Sub

    ''' <summary>
    ''' Closures of another project: into the study's database or into the open project's.
    ''' </summary>
    Private Function proxecto_escollido_conexion() As OleDb.OleDbConnection
        Dim cartafol As New FolderBrowserDialog
        cartafol.SelectedPath = _ruta_proxectos
        ' Cancelling returns Nothing, which the callers read as nothing to import.
        If cartafol.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return Nothing
        ' The connection is only built here, not opened, on the P_000001.mdb file in the chosen
        ' folder through the Jet 4.0 provider; whether that file exists is left to the import
        ' window.
        Return New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & cartafol.SelectedPath & Path.DirectorySeparatorChar & "P_000001.mdb")
    End Function

    Private Sub importar_peches(ByVal destino As OleDb.OleDbConnection)
        ' The source project is chosen first, and destino is the database the closures go into.
        Dim orixe As OleDb.OleDbConnection = proxecto_escollido_conexion()
        If orixe Is Nothing Then Exit Sub
        Dim importar As New forms_comunes.Form_Importar_Peches_o_proxecto(destino, orixe)
        importar.add_dir_idiomas(dir_idiomas)
        importar.cargar_idioma(idioma())
        importar.ShowDialog()
    End Sub

    Private Sub MenuItemEstudoPechesImportarPeches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstudoPechesImportarPeches.Click
        ' Study closures go into G, and the works ones into the open project's database.
        importar_peches(oConexion_G)
    End Sub

    Private Sub MenuItemObraPechesImportarPeches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemObraPechesImportarPeches.Click
        importar_peches(oConexion_Proyecto)
    End Sub

    Private Sub MenuItemEstudoPechesXestionPeches_CTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstudoPechesXestionPeches_CTE.Click
        Dim peches As New CTE.frm_xestion_peches_CTE(oConexion_G, oConexion_Proyecto, oConexion_CAT, Tipos_de_datos.Enumerados.tipo_conexion.ESTUDO)
        peches.add_dir_idiomas(dir_idiomas)
        peches.cargar_idioma(idioma())
        peches.ShowDialog()
    End Sub

    Private Sub MenuItemObraPechesXestionPeches_CTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemObraPechesXestionPeches_CTE.Click
        Dim peches As New CTE.frm_xestion_peches_CTE(oConexion_G, oConexion_Proyecto, oConexion_CAT, Tipos_de_datos.Enumerados.tipo_conexion.OBRA)
        peches.add_dir_idiomas(dir_idiomas)
        peches.cargar_idioma(idioma())
        peches.ShowDialog()
    End Sub

    Private Sub MenuItemEstudoPechesXestionMateriais_CTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstudoPechesXestionMateriais_CTE.Click
        Dim materiais As New CTE.frm_xestion_materiais_CTE(oConexion_G, oConexion_Proyecto, oConexion_CAT, Tipos_de_datos.Enumerados.tipo_conexion.ESTUDO)
        materiais.add_dir_idiomas(dir_idiomas)
        materiais.cargar_idioma(idioma())
        materiais.ShowDialog()
    End Sub

    Private Sub MenuItemEstudoPechesImportarPeches_CTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstudoPechesImportarPeches_CTE.Click
        Dim orixe As OleDb.OleDbConnection = proxecto_escollido_conexion()
        If orixe Is Nothing Then Exit Sub
        ' The CTE import always goes into G, with the chosen project as its source.
        Dim importar As New CTE.Form_Importar_Peches_o_estudo_CTE(oConexion_G, orixe)
        importar.add_dir_idiomas(dir_idiomas)
        importar.cargar_idioma(idioma())
        importar.ShowDialog()
    End Sub

    ''' <summary>
    ''' The works data (name, description, location, storeys, type of work) through formscomunes' editor.
    ''' </summary>
    Private Sub modificar_proxecto(ByVal tipo As forms_comunes.tipo_datos_proxecto)
        Dim modificar As New forms_comunes.form_modificar_proxecto(oConexion_CAT, oConexion_Proyecto, oConexion_G, tipo)
        modificar.add_dir_idiomas(dir_idiomas)
        modificar.cargar_idioma(idioma())
        ' Only an OK result changes what the window shows; cancelling leaves the name and
        ' basements as they were.
        If modificar.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The open work's name and basements as saved; obtener_ubicacion reads the rest.
            obtener_ubicacion()
            nombre_proy = modificar.txt_nome_proxecto.Text
            lbl_nome_proxecto.Text = nombre_proy
            ' CInt turns the dialog's basements text into the count, so "2" becomes 2.
            _num_sotos = CInt(modificar.txt_numero_sotos_proxecto.Text)
        End If
    End Sub

    Private Sub MenuItemObraDatosNome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemObraDatosNome.Click
        ' Each works data item opens the same editor on a different part, picked by
        ' tipo_datos_proxecto.
        modificar_proxecto(forms_comunes.tipo_datos_proxecto.nome_proxecto)
    End Sub
    Private Sub MenuItemObraDatosDescripcion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemObraDatosDescripcion.Click
        modificar_proxecto(forms_comunes.tipo_datos_proxecto.descripcion)
    End Sub
    Private Sub MenuItemObraDatosLocalizacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemObraDatosLocalizacion.Click
        modificar_proxecto(forms_comunes.tipo_datos_proxecto.localizacion)
    End Sub
    Private Sub MenuItemObraDatosNumeroPlantas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemObraDatosNumeroPlantas.Click
        modificar_proxecto(forms_comunes.tipo_datos_proxecto.numero_plantas_sotos)
    End Sub
    Private Sub MenuItemObraDatosTipoObra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemObraDatosTipoObra.Click
        modificar_proxecto(forms_comunes.tipo_datos_proxecto.Tipo_de_obra)
    End Sub

    ''' <summary>
    ''' The folder new projects are proposed in, kept in G.Datos_Programa_Memorias.
    ''' </summary>
    Private Sub MenuItemFerramentasCambiardirectorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemFerramentasCambiardirectorio.Click
        Dim cartafol As New FolderBrowserDialog
        cartafol.SelectedPath = _ruta_proxectos
        ' Cancelling keeps the current folder.
        If cartafol.ShowDialog() = Windows.Forms.DialogResult.OK Then gardar_ruta_proxectos(cartafol.SelectedPath)
    End Sub

    Private Sub gardar_ruta_proxectos(ByVal ruta As String)
        ' The UPDATE has no WHERE clause, so every row of Datos_Programa_Memorias takes the new
        ' path; its result goes into error_txt.
        error_txt = ejecuta_actualizacion_parametros(oConexion_G, "UPDATE Datos_Programa_Memorias SET ruta_proxectos = ?", ruta)
        ' The in-memory path and the new-work window's copy change whatever error_txt holds.
        _ruta_proxectos = ruta
        ofrmtipo_obra.ruta_proxectos = ruta
    End Sub

    Private Sub MenuItemUtilidadesConversionUnidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesConversionUnidades.Click
        Dim conversion As New frm_conversion_unidades
        conversion.add_dir_idiomas(dir_idiomas)
        conversion.add_idioma(idioma())
        conversion.ShowDialog()
    End Sub

    ''' <summary>
    ''' opcion picks the text the about window shows; the three Help items pass 1, 3 and 2.
    ''' </summary>
    Private Sub acerca(ByVal opcion As Integer)
        Dim xanela As New controles.frm_acerca
        xanela.add_dir_idiomas(dir_idiomas)
        xanela.cargar_idioma(idioma())
        xanela.opcion = opcion
        xanela.ShowDialog()
    End Sub

    Private Sub MenuItemAxudaAcercaMemoriasDesenvolvemento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAxudaAcercaMemoriasDesenvolvemento.Click
        acerca(1)
    End Sub
    Private Sub MenuItemAxudaAcercaMemoriasCAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAxudaAcercaMemoriasCAT.Click
        acerca(3)
    End Sub
    Private Sub MenuItemAxudaAcercaMemoriasXuntaGoberno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAxudaAcercaMemoriasXuntaGoberno.Click
        acerca(2)
    End Sub

    Private Sub MenuItemAxudaAxuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAxudaAxuda.Click
        ' Help closes the current chapter and raises the help window, the same steps as the
        ' definition keys.
        cierra_form_actual()
        ofrmayuda_ppal.BringToFront()
    End Sub

    ''' <summary>
    ''' The conditions of use: the licence terms window.
    ''' </summary>
    Private Sub MenuItemAxudaCondicionsUso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAxudaCondicionsUso.Click
        ' Shown modally, so the main window waits until it closes.
        demo_aviso.ShowDialog()
    End Sub

#End Region

End Class
