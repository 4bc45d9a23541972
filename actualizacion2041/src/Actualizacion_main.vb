' Finds an installed application folder and upgrades its memorias content to version 2.0.41 as an
' ordered, resumable series of file steps. main takes the target folder from saved settings, or
' searches the drives for AppStart.exe on a worker thread, and passes it to Form_actualizacion.
' Iniciar_Actualizacion checks the installed version, then runs actualizacion on a worker thread
' while a modal progress form is shown. The worker reports through the module fields
' var_intercambio and msx_intercambio, and closes the form by setting its DialogResult. Each step
' writes the next state and the temporary folder to a state file, so an interrupted run resumes at
' the recorded step.
Imports System.IO
Imports System.Threading
Module Actualizacion_main
    ''' <summary>
    ''' Name of the launcher searched for on disk; its folder becomes the root that holds
    ''' AppStart.config and the version folders.
    ''' </summary>
    Private Const C_NOME_ARQUIVO_APPSTART As String = "AppStart.exe"
    ''' <summary>
    ''' Log file created in the root folder by Iniciar_Actualizacion and deleted again in the last
    ''' step of a successful run.
    ''' </summary>
    Private Const C_ARQUIVO_LOG As String = "LOGActualizacion_2_0_41.log"
    ''' <summary>
    ''' State file kept in the root folder between runs; its presence is what lets a run at the same
    ''' version resume instead of stopping.
    ''' </summary>
    Private Const C_ARQUIVO_ESTADO_ACTUALIZACION As String = "LOGEstadoActualizacion_2_0_41.log"
    ''' <summary>
    ''' Embedded resource extracted into the memorias folder, run with a blocking wait, then
    ''' deleted.
    ''' </summary>
    Private Const C_ARQUIVO_EXE As String = "actualizacion_memorias_2_0_41.exe"
    ''' <summary>
    ''' Embedded resource listing version folder names that are removed from the root in step 9.
    ''' </summary>
    Private Const C_ARQUIVO_VERSIONS As String = "versions.xml"
    Private Const C_ARQUIVO_VERSION As String = "version.xml"
    ''' <summary>
    ''' Prefix for temporary folders; step 12 also uses it, case-insensitively, to find and delete
    ''' leftovers from earlier runs.
    ''' </summary>
    Private Const C_DIRECTORIO_TEMPORAL As String = "MemoriasTemp"
    Private Const C_ARQUIVO_APP As String = "AppStart.config"
    ''' <summary>
    ''' Final folder name for the migrated content, and also the process name that counts as the
    ''' application being open.
    ''' </summary>
    Private Const C_DIRECTORIO_MEMORIAS As String = "memorias"
    ''' <summary>
    ''' Target version; an installed version above it stops the update, and an equal one only
    ''' continues an interrupted run.
    ''' </summary>
    Private Const C_VERSION_NEW As String = "2.0.41"
    ''' <summary>
    ''' File written into the memorias folder that records the version found before the update.
    ''' </summary>
    Private Const C_OLDVERSION_XML As String = "OldVersion.xml"
    
    Private proceso As System.Diagnostics.Process
    ''' <summary>
    ''' Root folder that holds AppStart.exe, set by main from saved settings or by the drive search.
    ''' </summary>
    Private ruta_app As String = ""
    Private directorio_raiz_memorias As String = ""
    Private directorio_temporal As String = ""
    ''' <summary>
    ''' Folder named by AppFolderName in AppStart.config, i.e. the content currently in use, before
    ''' it is renamed.
    ''' </summary>
    Private directorio_version_old As String = ""
    Private directorio_memorias As String = ""
    ''' <summary>
    ''' Full path of the state file; the empty default is replaced before the worker thread starts.
    ''' </summary>
    Private ruta_estado_actualizacion As String = ""

    'Variables interprocesos
    Private _mensaxe As String
    ''' <summary>
    ''' Single instance shared by the UI thread and both worker threads; it is shown modally twice,
    ''' and each worker closes it by writing DialogResult.
    ''' </summary>
    Private form_mensaxe_actualizando As Form_Mensaxe_Actualizando = New Form_Mensaxe_Actualizando
    ''' <summary>
    ''' Result code of the update worker: 0 while running, 1 on success, 2 after a failed step.
    ''' </summary>
    Private var_intercambio As Integer = 0
    ''' <summary>
    ''' Error text matching the log entry of the step that failed.
    ''' </summary>
    Private msx_intercambio As String = ""
    ''' <summary>
    ''' Result of the drive search; main polls it to decide whether to abort the search thread.
    ''' </summary>
    Private var_int_busqueda As String = ""
    'Log
    Private version_old As String = ""
    ''' <summary>
    ''' Placeholder instance; Iniciar_Actualizacion replaces it with a log bound to the root folder
    ''' before the worker starts.
    ''' </summary>
    Private log As Log = New Log
    'Estado da actualizacion
    Private estado_actualizacion As EstadoDaActualizacion.Estado_Actualizacion = EstadoDaActualizacion.Estado_Actualizacion.A_SEN_ESTADO

    ''' <summary>
    ''' Picks the root folder and opens the update form; if the application is already running, it
    ''' shows a message and returns before any search.
    ''' </summary>
    Public Sub main()
        Dim dir_destino As String
        Try
            ' GetSetting reads the DIR_DESTINO key from the Visual Basic program settings store;
            ' when it throws, the empty path fails the Directory.Exists test below and forces a
            ' search.
            dir_destino = GetSetting("DIR_DESTINO", "DIR_DESTINO", "DIR_DESTINO")
        Catch ex As Exception
            dir_destino = ""
        End Try

        ' Errors while listing processes are ignored, so the update goes on when the running check
        ' itself fails.
        Try
            If comprobar_se_memorias_esta_aberto() Then
                mostrar_mensaxe("15", True)
                Return
            End If
        Catch ex As Exception

        End Try
        ' The search runs on a worker while the progress dialog is modal; the worker ends the
        ' dialog by setting DialogResult, which returns ShowDialog.
        If Not IO.Directory.Exists(dir_destino) Then
            Dim th_busqueda As Thread
            th_busqueda = New Thread(AddressOf Buscar_Directorio_Memorias)
            th_busqueda.Start()
            form_mensaxe_actualizando.ShowInTaskbar = True
            _mensaxe = IdiomasUtilidades.cargar_mensaxe(17, IdiomasUtilidades.idiomas.windows_default)
            form_mensaxe_actualizando.mensaxe = _mensaxe
            ' Blocks the UI thread until the search worker writes DialogResult, so every search
            ' path must end by setting it.
            form_mensaxe_actualizando.ShowDialog()
            ' After the dialog closes, this spins until the search thread has ended, aborting it
            ' once a non-empty result has been posted.
            Do
                ruta_app = Thread.VolatileRead(var_int_busqueda)
                If (ruta_app <> "") And th_busqueda.IsAlive Then
                    th_busqueda.Abort()
                End If
            Loop While th_busqueda.IsAlive = True
        Else
            ruta_app = dir_destino
        End If

        ' The same form instance is reused as the progress dialog of the update, so the taskbar
        ' setting is reset here.
        form_mensaxe_actualizando.ShowInTaskbar = False
        Dim form_actualizacion As New Form_actualizacion
        form_actualizacion.txt_destino.Text = ruta_app
        form_actualizacion.ShowDialog()
    End Sub
    ''' <summary>
    ''' Searches every logical drive in the order returned, depth first, and stops at the first
    ''' drive that yields a folder with AppStart.exe.
    ''' </summary>
    Private Sub Buscar_Directorio_Memorias()
        Try
            Dim dir_arquivos_programa As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
            ' On a drive list such as A:\, C:\, D:\ the A: drive is skipped and C:\ is searched in
            ' full before D:\ is tried.
            Dim unidades() As String = Directory.GetLogicalDrives
            If Not unidades Is Nothing Then
                Dim unidade As String
                For Each unidade In unidades
                    ' Se non se pon o a consigo cun disquete vacio
                    If Not unidade.ToLower.EndsWith("a:\") Then
                        ' Writes the module field directly as well as through var_int_busqueda, so
                        ' main can read the result either way.
                        ruta_app = Buscar_Arquivo_AppStart(unidade)
                        If (ruta_app <> "") Then
                            Thread.VolatileWrite(var_int_busqueda, ruta_app)
                            Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                            Exit For
                        End If
                    End If
                Next
            End If
            ' Reached after a hit and also when no drive matches; in the latter case ruta_app
            ' keeps the last empty result and the dialog is still closed.
            Thread.VolatileWrite(var_int_busqueda, ruta_app)
            Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
        Catch ex As Exception
            ' On an exception the message text is posted as the result, so main receives a
            ' non-empty string and passes it to the update form as the folder.
            ruta_app = ex.Message
            Thread.VolatileWrite(var_int_busqueda, ruta_app)
            Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the first folder, depth first, containing a file whose name ends with AppStart.exe,
    ''' ignoring case; files of a folder are checked before its subfolders.
    ''' </summary>
    Private Function Buscar_Arquivo_AppStart(ByVal directorio As String) As String
        Dim rval As String = ""
        Try
            If Directory.Exists(directorio) Then
                ' Both lists are read before either is scanned, so a folder whose listing fails is
                ' skipped entirely through the catch below.
                Dim arquivos() As String = Directory.GetFiles(directorio)
                Dim directorios() As String = Directory.GetDirectories(directorio)
                If Not arquivos Is Nothing Then
                    For Each arquivo As String In arquivos
                        ' Each inspected file path is appended to the base text and shown on the
                        ' progress form while the search runs.
                        Thread.VolatileWrite(form_mensaxe_actualizando.mensaxe, _mensaxe & " " & arquivo)
                        ' The match is by suffix, so a file named for example OldAppStart.exe also
                        ' counts; the folder, not the file path, is returned.
                        If arquivo.ToLower.EndsWith(C_NOME_ARQUIVO_APPSTART.ToLower) Then Return directorio
                    Next
                End If
                If Not directorios Is Nothing Then
                    For Each subdirectorio As String In directorios
                        ' A subfolder that throws yields an empty result here and the scan
                        ' continues with its siblings.
                        rval = Buscar_Arquivo_AppStart(subdirectorio)
                        If (rval <> "") Then Return rval
                    Next
                End If
            End If
        Catch ex As Exception

        End Try
        ' Empty when nothing was found below this folder or when listing it failed.
        Return rval
    End Function
    ''' <summary>
    ''' Checks that the root holds a version folder, compares its version with the target, prepares
    ''' the state file, temp folder and log, and runs the worker while the progress form is modal.
    ''' </summary>
    Private Sub Iniciar_Actualizacion()
        'Esta variable permite a comunicacion con outros threads de maneira inmediata
        proceso = Process.GetCurrentProcess
        'Sen actualizacion
        Thread.VolatileWrite(var_intercambio, 0)
        ' PASO 1: Buscar o directorio das memorias
        directorio_raiz_memorias = ruta_app
        ' Each failed precondition shows its own message code and ends the method without touching
        ' any files.
        If IO.Directory.Exists(directorio_raiz_memorias) Then     ' Busca a versión anterior
            ' Empty when AppStart.config is missing, has no AppFolderName element, or names a
            ' folder that does not exist.
            directorio_version_old = get_directorio_version_old(directorio_raiz_memorias)
            If directorio_version_old <> "" Then
                version_old = get_version_memorias(directorio_version_old)
                ' A missing version value becomes "1", which always compares lower than the
                ' target, so the update proceeds and the backup folder is later named 1.
                If version_old = "" Then version_old = "1"
                ' Versions are compared number by number. For example, "2.0.40" is lower than
                ' "2.0.41" because of the last number.
                If comparar_versions(version_old, C_VERSION_NEW) <= 0 Then     ' Versión anterior igual ou inferior á nova
                    'Iniciar o estado da actualizacion
                    ruta_estado_actualizacion = directorio_raiz_memorias & Path.DirectorySeparatorChar & C_ARQUIVO_ESTADO_ACTUALIZACION
                    ' Equal versions without a state file mean the update is already complete;
                    ' with a state file the interrupted run continues.
                    If version_old = C_VERSION_NEW Then     ' Mesma versión
                        If Not IO.File.Exists(ruta_estado_actualizacion) Then
                            mostrar_mensaxe("1")
                            Return
                        End If
                    End If
                    ' Reads the saved step and temp folder; without a readable state file the
                    ' state is A_SEN_ESTADO and the temp name is empty, so every step runs.
                    estado_actualizacion = Get_actualizar_estado(ruta_estado_actualizacion)
                    ' Obter o directorio temporal co que traballar, no caso de que se continue unha actualización
                    directorio_temporal = Get_actualizar_temporal(ruta_estado_actualizacion)
                    ' A resumed run reuses the recorded temp folder, so copies it already holds
                    ' are overwritten rather than duplicated.
                    If directorio_temporal = "" Then
                        ' Crear o nome do directorio temporal
                        directorio_temporal = getDirectorioTemporal(directorio_raiz_memorias)
                    End If
                    'Crear log.
                    log = New Log(directorio_raiz_memorias & Path.DirectorySeparatorChar & C_ARQUIVO_LOG)
                    'Thread de actualización
                    Dim th_actualizacion As Thread
                    ' The worker starts before ShowDialog; it waits for the form to become visible
                    ' before it may close it.
                    th_actualizacion = New Thread(AddressOf actualizacion)
                    th_actualizacion.Start()
                    ' Returns when the worker sets DialogResult, after it has already written
                    ' var_intercambio.
                    form_mensaxe_actualizando.ShowDialog()
                    'Indicou a finalización. Agora pódese abortar sen problemas
                    Dim var_int As Integer
                    ' Waits for the worker to end, aborting it once any result code has been
                    ' posted; var_int keeps the last value read.
                    Do
                        var_int = Thread.VolatileRead(var_intercambio)
                        If (var_int <> 0) And th_actualizacion.IsAlive() Then
                            th_actualizacion.Abort()
                        End If
                    Loop While th_actualizacion.IsAlive() = True
                    ' On success the user is offered to launch AppStart.exe from the root; OK in
                    ' the second dialog starts it.
                    If var_int = 1 Then
                        mostrar_mensaxe("0")
                        ' The dialog uses DefaultButton2 for this question.
                        If mostrar_mensaxe("16", False, MsgBoxStyle.DefaultButton2) = MsgBoxResult.Ok Then
                            Process.Start(directorio_raiz_memorias & Path.DirectorySeparatorChar & C_NOME_ARQUIVO_APPSTART)
                        End If
                    Else
                        ' Any non-success code leaves the state file in place, so running again
                        ' resumes from the failed step.
                        mostrar_mensaxe("5")
                        Return
                    End If
                Else
                    ' Reached when the installed version is higher than the target; nothing is
                    ' changed.
                    mostrar_mensaxe("2")
                End If
            Else
                mostrar_mensaxe("3")
                Return
            End If
        Else
            mostrar_mensaxe("4")
            Return
        End If
    End Sub
    ''' <summary>
    ''' Runs the update steps in a fixed order. Each step runs only while the current state is at or
    ''' below its own state, and on success Set_actualizar_estado advances both the field and the
    ''' state file to the next step. A fresh run starts at A_SEN_ESTADO and passes every step; a run
    ''' resumed at G_COPIAR_RECURSO_ACTUALIZACION skips the copy, the config change and the rename.
    ''' Any failure logs, posts code 2 with its text, closes the dialog and returns.
    ''' </summary>
    Private Sub actualizacion()
        Dim string_nome_temporal As String = ""
        ' Waits until the progress dialog is shown, so that DialogResult is set after ShowDialog starts.
        Do While Not form_mensaxe_actualizando.Visible
            Thread.Sleep(10)
        Loop
        ' Keeps only the last path segment, e.g. C:\App\MemoriasTemp0 gives MemoriasTemp0, because
        ' AppStart.config holds a folder name relative to the root.
        string_nome_temporal = directorio_temporal.Substring(directorio_temporal.LastIndexOf(Path.DirectorySeparatorChar) + 1)
        ' PASO 2: Copiar o contido actual e renomealo como Temp
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.A_SEN_ESTADO Then
            ' The first recorded state also stores the temp folder path, so from here on a restart
            ' reuses the same folder.
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.C_COPIA_TEMPORAL_DE_V_ACTUAL)
        End If
        ' Progress texts are loaded by number from the language utilities and written for the form
        ' to display.
        Thread.VolatileWrite(form_mensaxe_actualizando.mensaxe, IdiomasUtilidades.cargar_mensaxe(12, IdiomasUtilidades.idiomas.windows_default))
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.C_COPIA_TEMPORAL_DE_V_ACTUAL Then
            ' The current content is copied first so the launcher can be pointed at a complete
            ' copy while the original folder is renamed.
            If Not copiar_directorio(directorio_version_old, directorio_temporal) Then
                ' PUNTO DE INTERCAMBIO 2
                log.grabar_mensaxe("Erro: Facendo a copia de memorias ao temporal")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Erro: Facendo a copia de memorias ao temporal")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Return
            End If
            ' Each step records the state of the next step only after it has succeeded, so a
            ' failure leaves its own state to be retried.
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.D_APUNTAR_APP_A_TEMPORAL)
        End If
        ' PASO 3: Modificar o AppStart.config apuntando o directorio ao temporal
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.D_APUNTAR_APP_A_TEMPORAL Then
            ' From here on, AppStart.config points at the temp copy until step 10 switches it to
            ' memorias.
            If Not actualizar_appConfig(directorio_raiz_memorias & Path.DirectorySeparatorChar & C_ARQUIVO_APP, string_nome_temporal) Then
                ' PUNTO DE INTERCAMBIO 3
                log.grabar_mensaxe("Erro: Non se modificou o arquivo AppStart.config para que apunte a versión temporal")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Erro: Non se modificou o arquivo AppStart.config para que apunte a versión temporal")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Return
            End If
            ' The state is recorded even when no rename is needed below, so a resumed run does not
            ' redo this check.
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.F_RENOMEAR_V_ACTUAL_A_MEMORIAS)

        End If
        ' PASO 4: Renomear o directorio orixinal a memorias
        directorio_memorias = directorio_raiz_memorias & Path.DirectorySeparatorChar & C_DIRECTORIO_MEMORIAS
        ' Built outside the state checks because later steps need it on every run, including
        ' resumed ones.
        Thread.VolatileWrite(form_mensaxe_actualizando.mensaxe, IdiomasUtilidades.cargar_mensaxe(13, IdiomasUtilidades.idiomas.windows_default))
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.F_RENOMEAR_V_ACTUAL_A_MEMORIAS Then
            ' When the current folder is already named memorias (compared ignoring case), no
            ' delete or rename is needed.
            If directorio_version_old.ToLower <> directorio_memorias.ToLower Then
                'Poderia darse o caso de executar a actualizacion dous cabos, tipo de baixar unha 
                ' versión anterior á x. Elimino o que haxa antes do directorio memorias
                'Se non hai directorio memorias, non pasa nada.
                Try
                    ' An existing memorias folder left by an earlier run is removed so the rename
                    ' below has a free target; any delete error goes to the outer catch and fails
                    ' the step.
                    If Directory.Exists(directorio_memorias) Then
                        Try
                            Directory.Delete(directorio_memorias, True)
                        Catch ex As Exception
                            Throw New Exception()
                        End Try
                    End If
                Catch ex As Exception
                    ' PUNTO DE INTERCAMBIO 4
                    log.grabar_mensaxe("Erro: Non se puido eliminar o directorio memorias")
                    Thread.VolatileWrite(var_intercambio, 2)
                    Thread.VolatileWrite(msx_intercambio, "Erro: Non se puido eliminar o directorio memorias")
                    Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                    Exit Sub
                End Try
                If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.F_RENOMEAR_V_ACTUAL_A_MEMORIAS Then
                    Try
                        ' The original folder becomes memorias; the temp copy keeps serving the
                        ' launcher meanwhile.
                        Directory.Move(directorio_version_old, directorio_memorias)
                    Catch ex As Exception
                        ' PUNTO DE INTERCAMBIO 5
                        log.grabar_mensaxe("Erro: Non se puido renomear a versión antiga")
                        Thread.VolatileWrite(var_intercambio, 2)
                        Thread.VolatileWrite(msx_intercambio, "Erro: Non se puido renomear a versión antiga")
                        Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                        Exit Sub
                    End Try
                End If              ' Estado
            End If
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.G_COPIAR_RECURSO_ACTUALIZACION)
        End If
        ' PASO 5: Xerar o programa de actualización (incrustado no resources)
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.G_COPIAR_RECURSO_ACTUALIZACION Then
            ' Extracts the embedded updater into memorias; a missing resource or an unwritable
            ' target makes the step fail.
            If Not copiar_Recurso_Incrustado(directorio_memorias, C_ARQUIVO_EXE) Then
                ' PUNTO DE INTERCAMBIO 6
                log.grabar_mensaxe("Erro: O arquivo de actualización non se copiou")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Erro: O arquivo de actualización non se copiou")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Exit Sub
            End If
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.H_EXECUTAR_RECURSO_ACTUALIZACION)
        End If
        ' PASO 6: Executar o programa de actualización (Bloqueante ata acabar o programa)
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.H_EXECUTAR_RECURSO_ACTUALIZACION Then
            ' Blocks this worker until the updater exits; a non-zero exit code fails the step and
            ' leaves the updater file in place.
            If Not executar_arquivo(directorio_memorias & Path.DirectorySeparatorChar & C_ARQUIVO_EXE) Then
                'PUNTO DE INTERCAMBIO 7
                log.grabar_mensaxe("Erro: Executando o arquivo da actualización")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Erro: Executando o arquivo da actualización")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Exit Sub
            End If
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.I_ELIMINAR_RECURSO_ACTUALIZACION)
        End If
        'PASO 7: Eliminar o programa de actualización
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.I_ELIMINAR_RECURSO_ACTUALIZACION Then
            ' A missing updater file is not an error, so a resumed run past this point can still
            ' record the step.
            If File.Exists(directorio_memorias & Path.DirectorySeparatorChar & C_ARQUIVO_EXE) Then
                Try
                    File.Delete(directorio_memorias & Path.DirectorySeparatorChar & C_ARQUIVO_EXE)
                Catch ex As Exception
                    ' PUNTO DE INTERCAMBIO 8
                    log.grabar_mensaxe("Erro: non se puido eliminar o arquivo da actualizacion")
                    Thread.VolatileWrite(var_intercambio, 2)
                    Thread.VolatileWrite(msx_intercambio, "Erro: non se puido eliminar o arquivo da actualizacion")
                    Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                    Exit Sub
                End Try
            End If
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.J_CREAR_VERSION_OLD_XML)
        End If
        ' PASO 7.5 Crear o arquivo Version_Antigua.xml na nova memorias
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.J_CREAR_VERSION_OLD_XML Then
            ' Records the version read before the update, or "1" when it could not be read.
            If Not Crear_Version_Old_XML(directorio_memorias & Path.DirectorySeparatorChar & C_OLDVERSION_XML, version_old) Then
                'PUNTO DE INTERCAMBIO 9
                log.grabar_mensaxe("Erro: Non se puido crear o arquivo Version.xml")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Non se puido copiar o arquivo Version.xml")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Exit Sub
            End If
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.K_COPIAR_RECURSO_VERSION)
        End If
        ' PASO 8: Copiar o arquivo version.xml
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.K_COPIAR_RECURSO_VERSION Then
            ' Overwrites version.xml in memorias with the embedded copy.
            If Not copiar_Recurso_Incrustado(directorio_memorias, C_ARQUIVO_VERSION) Then
                'PUNTO DE INTERCAMBIO 10
                log.grabar_mensaxe("Erro: Non se puido copiar o arquivo Version.xml")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Non se puido copiar o arquivo Version.xml")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Exit Sub
            End If
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.L_ELIMINAR_VERSIONS_RESIDUAIS)
        End If

        Thread.VolatileWrite(form_mensaxe_actualizando.mensaxe, IdiomasUtilidades.cargar_mensaxe(14, IdiomasUtilidades.idiomas.windows_default))
        ' PASO 9: Eliminar as versions antigas do directorio memorias
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.L_ELIMINAR_VERSIONS_RESIDUAIS Then
            Try
                ' With Nothing as the exclusion list, every folder named in the embedded list is
                ' deleted from the root; a missing resource or unreadable XML throws and fails the
                ' step.
                eliminar_versions_antigas(get_versions(), Nothing)
            Catch ex As Exception
                ' PUNTO DE INTERCAMBIO 11
                log.grabar_mensaxe("Erro: Eliminando as versions antigas")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Erro: Eliminando as versións antigas")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Exit Sub
            End Try
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.M_APUNTAR_APP_A_MEMORIAS)
        End If
        ' PASO 10: Modificar o AppStart.config para que funcione coas novas versions
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.M_APUNTAR_APP_A_MEMORIAS Then
            ' Switches the launcher back from the temp copy to the updated memorias folder.
            If Not actualizar_appConfig(directorio_raiz_memorias & Path.DirectorySeparatorChar & C_ARQUIVO_APP, C_DIRECTORIO_MEMORIAS) Then
                ' PUNTO DE INTERCAMBIO 12
                log.grabar_mensaxe("Erro: Non se modificou o arquivo AppStart.config para que apunte a versión memorias")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Non se modificou o arquivo AppStart.config para que apunte a versión memorias")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Exit Sub
            End If
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.N_RENOMEAR_TEMPORAL_A_SUA_VERSION)
        End If

        ' PASO 11: Renomear o directorio temporal
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.N_RENOMEAR_TEMPORAL_A_SUA_VERSION Then
            ' The temp copy is kept as a backup named after the old version, e.g. root\2.0.40,
            ' after step 9 has already deleted listed version folders.
            Dim directorio_temporal_renomeado As String = directorio_raiz_memorias & Path.DirectorySeparatorChar & version_old
            Try
                ' Fails if a folder with that name already exists, which happens when the old
                ' version was also listed for deletion but its folder could not be removed.
                Directory.Move(directorio_temporal, directorio_temporal_renomeado)
            Catch ex As Exception
                ' PUNTO DE INTERCAMBIO 13
                log.grabar_mensaxe("Erro: Non se puido renomear o directorio temporal")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Erro: Non se puido renomear o directorio temporal")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Exit Sub
            End Try
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.O_ELIMINAR_ARQUIVOS_TEMPORAIS)
        End If

        ' PASO 12: Eliminar os directorios temporais
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.O_ELIMINAR_ARQUIVOS_TEMPORAIS Then
            Try
                ' By this point the current temp folder has been renamed, so only leftovers from
                ' earlier runs match the prefix.
                Dim directorios() As String = Directory.GetDirectories(directorio_raiz_memorias)
                Dim nome_temporal As String
                If Not directorios Is Nothing Then
                    ' The loop variable is local and hides the module field, so the recorded temp
                    ' path is not changed here.
                    For Each directorio_temporal As String In directorios
                        nome_temporal = directorio_temporal.Substring(directorio_temporal.LastIndexOf(Path.DirectorySeparatorChar) + 1)
                        ' Matches any folder whose name contains MemoriasTemp ignoring case, e.g.
                        ' MemoriasTemp or MemoriasTemp3.
                        If nome_temporal.ToLower.IndexOf(C_DIRECTORIO_TEMPORAL.ToLower) > -1 Then
                            Try
                                ' A folder that cannot be deleted is left in place without failing
                                ' the step.
                                Directory.Delete(directorio_temporal, True)
                            Catch ex As Exception
                                ' Como non pode borrar o directorio, xa tentara borrar as versións con anterioridade
                                'PUNTO DE INTERCAMBIO 15
                            End Try
                        End If
                    Next
                End If
            Catch ex As Exception
                ' PUNTO DE INTERCAMBIO 14
                log.grabar_mensaxe("Erro: Eliminando directorios temporais")
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Erro: Eliminando directorios temporais")
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Exit Sub
            End Try
            Set_actualizar_estado(ruta_estado_actualizacion, EstadoDaActualizacion.Estado_Actualizacion.P_ELIMINAR_LOGS)
        End If
        ' PASO 13: Eliminar logs
        If estado_actualizacion <= EstadoDaActualizacion.Estado_Actualizacion.P_ELIMINAR_LOGS Then
            ' Tracks which file is being deleted so the error text names it.
            Dim nome_arquivo As String = ruta_estado_actualizacion
            Try
                ' Once the state file is gone, no further state is written, so a later run at the
                ' same version stops as already updated.
                If File.Exists(ruta_estado_actualizacion) Then File.Delete(ruta_estado_actualizacion)
                nome_arquivo = log.Arquivo_Log
                If File.Exists(log.Arquivo_Log) Then File.Delete(log.Arquivo_Log)
            Catch ex As Exception
                ' PUNTO DE INTERCAMBIO 16
                log.grabar_mensaxe("Erro: Non se puido eliminar o arquivo: " & nome_arquivo)
                Thread.VolatileWrite(var_intercambio, 2)
                Thread.VolatileWrite(msx_intercambio, "Erro: Non se puido eliminar o arquivo: " & nome_arquivo)
                Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)
                Exit Sub
            End Try
        End If
        'Todo foi Ok
        Thread.VolatileWrite(var_intercambio, 1)
        ' Closes the progress dialog after the success code 1 has been posted.
        Thread.VolatileWrite(form_mensaxe_actualizando.DialogResult, DialogResult.OK)

    End Sub


    ''' <summary>
    ''' Reads AppFolderName from the first node of AppStart.config in the root and returns root\name
    ''' when that folder exists, otherwise an empty string.
    ''' </summary>
    Private Function get_directorio_version_old(ByVal directorio As String) As String
        Dim nome_memorias_cli As String
        Dim dir_memorias_cli As String
        If Directory.Exists(directorio) Then
            If File.Exists(directorio & Path.DirectorySeparatorChar & C_ARQUIVO_APP) Then
                Dim doc As New Xml.XmlDocument
                doc.XmlResolver = Nothing
                doc.Load(directorio & Path.DirectorySeparatorChar & C_ARQUIVO_APP)
                ' The element is looked up under the document's first child, so the file is
                ' expected to start with its root element.
                Dim appFolderName As Xml.XmlElement = doc.FirstChild.Item("AppFolderName")
                If Not appFolderName Is Nothing Then
                    nome_memorias_cli = appFolderName.InnerText
                    dir_memorias_cli = directorio & Path.DirectorySeparatorChar & nome_memorias_cli
                    If Directory.Exists(dir_memorias_cli) Then
                        Return dir_memorias_cli
                    End If
                End If
            End If
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Returns the text of an element in version.xml of the given folder, or an empty string when
    ''' the folder, file or element is missing.
    ''' </summary>
    Private Function get_version_memorias(ByVal dir_memorias As String) As String
        Dim rval As String = ""
        If Directory.Exists(dir_memorias) Then
            Dim arque_ver As String = dir_memorias & Path.DirectorySeparatorChar & "version.xml"
            If File.Exists(arque_ver) Then
                Dim doc As New Xml.XmlDocument()
                Dim element As Xml.XmlElement
                doc.XmlResolver = Nothing
                doc.Load(arque_ver)
                ' Only the second lookup decides the result, since it overwrites the first.
                element = doc.FirstChild.Item("AvailableVersion")
                element = doc.FirstChild.Item("TipoChave")
                If Not element Is Nothing Then
                    rval = element.InnerText
                End If
            End If
        End If
        Return rval
    End Function

    ''' <summary>
    ''' Lets the user pick AppStart.exe and returns its folder, or an empty string when the dialog
    ''' is cancelled.
    ''' </summary>
    Private Function buscar_directorio(ByVal dir_inicial As String) As String
        Dim rval As String = ""
        Dim paths() As String = {"", ""}
        Dim openfile As New OpenFileDialog
        Dim path_completo As String
        If Directory.Exists(dir_inicial) Then openfile.InitialDirectory = dir_inicial
        openfile.Multiselect = False
        openfile.Filter = "AppStart (AppStart.exe)|AppStart.exe"
        If openfile.ShowDialog = DialogResult.OK Then
            ' Existe o directorio
            path_completo = openfile.FileName
            ' Cuts the file name off, e.g. C:\App\AppStart.exe gives C:\App.
            rval = path_completo.Substring(0, path_completo.LastIndexOf(Path.DirectorySeparatorChar))
            If Not Directory.Exists(rval) Then rval = ""
        End If
        openfile.Dispose()
        openfile = Nothing

        Return rval
    End Function
    ''' <summary>
    ''' Returns True when any running process is named memorias, ignoring case and surrounding
    ''' spaces.
    ''' </summary>
    Private Function comprobar_se_memorias_esta_aberto() As Boolean
        Dim tick As Integer
        Dim process() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcesses
        Dim nome_app As String
        Dim rval As Boolean = False
        If Not process Is Nothing Then
            tick = process.Length
            For Each prog As System.Diagnostics.Process In process
                nome_app = prog.ProcessName.Trim.ToLower
                If (nome_app = C_DIRECTORIO_MEMORIAS) Then
                    rval = True
                    Exit For
                End If
            Next
        End If
        Return rval
    End Function

    ''' <summary>
    ''' Sets AppFolderName in the given config file and saves it; returns False when the file is
    ''' missing, cannot be parsed or cannot be saved.
    ''' </summary>
    Private Function actualizar_appConfig(ByVal appFile As String, ByVal valor_nuevo As String) As Boolean
        If File.Exists(appFile) Then
            Dim doc As New Xml.XmlDocument()
            doc.XmlResolver = Nothing
            Try
                doc.Load(appFile)
            Catch ex As Exception
                doc = Nothing
            End Try
            If Not doc Is Nothing Then
                ' The caller passes a folder name relative to the root, such as MemoriasTemp0 or
                ' memorias.
                Dim element As Xml.XmlNode = doc.FirstChild.Item("AppFolderName")
                element.InnerText = valor_nuevo
                Try
                    doc.Save(appFile)
                Catch ex As Exception
                    Return False
                End Try
                Return True
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' Recursively copies files and subfolders, overwriting by default, and stops with False at the
    ''' first failed create or copy; a missing source counts as success with nothing copied.
    ''' </summary>
    Private Function copiar_directorio(ByVal dir_origen As String, ByVal dir_destino As String, _
        Optional ByVal sobreescribir As Boolean = True) As Boolean
        If Directory.Exists(dir_origen) Then
            Dim arquivos() As String = Directory.GetFiles(dir_origen)
            Dim directorios() As String = Directory.GetDirectories(dir_origen)

            ' The target is created only when needed, so copying into an existing folder merges
            ' into it.
            If Not Directory.Exists(dir_destino) Then
                Try
                    Directory.CreateDirectory(dir_destino)
                Catch ex As Exception
                    Return False
                End Try
            End If
            Dim nome_arquivo As String
            If Not arquivos Is Nothing Then
                For i As Integer = 0 To arquivos.Length - 1
                    nome_arquivo = arquivos(i).Substring(arquivos(i).LastIndexOf(Path.DirectorySeparatorChar) + 1)
                    Try
                        File.Copy(arquivos(i), dir_destino & Path.DirectorySeparatorChar & nome_arquivo, sobreescribir)
                    Catch ex As Exception
                        Return False
                    End Try
                Next
            End If
            Dim nome_subdirectorio As String
            If Not directorios Is Nothing Then
                For i As Integer = 0 To directorios.Length - 1
                    nome_subdirectorio = directorios(i).Substring(directorios(i).LastIndexOf(Path.DirectorySeparatorChar) + 1)
                    ' Subfolders are copied with the default overwrite setting, whatever was
                    ' passed for this level.
                    If Not copiar_directorio(directorios(i), dir_destino & Path.DirectorySeparatorChar & nome_subdirectorio) Then Return False
                Next
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Deletes subfolders, then files, then the folder itself, returning False at the first
    ''' failure; a missing folder returns True.
    ''' </summary>
    Private Function eliminar_directorio(ByVal directorio As String) As Boolean
        If Directory.Exists(directorio) Then
            Dim arquivos() As String = Directory.GetFiles(directorio)
            Dim directorios() As String = Directory.GetDirectories(directorio)
            Dim nome_direc, nomo_arq As String
            If Not directorios Is Nothing Then
                For Each direc As String In directorios
                    nome_direc = direc.Substring(direc.LastIndexOf(Path.DirectorySeparatorChar) + 1)
                    Try
                        Directory.Delete(direc, True)
                    Catch ex As Exception
                        Return False
                    End Try
                Next
            End If
            If Not arquivos Is Nothing Then
                For Each arqui As String In arquivos
                    nomo_arq = arqui.Substring(arqui.LastIndexOf(Path.DirectorySeparatorChar) + 1)
                    Try
                        File.Delete(arqui)
                    Catch ex As Exception
                        Return False
                    End Try
                Next
            End If
            Try
                Directory.Delete(directorio, True)
            Catch ex As Exception
                Return False
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns the first free temp path: MemoriasTemp, then MemoriasTemp0, MemoriasTemp1 and so on.
    ''' With MemoriasTemp and MemoriasTemp0 present, the loop moves to MemoriasTemp0, then
    ''' MemoriasTemp1, and returns MemoriasTemp1.
    ''' </summary>
    Private Function getDirectorioTemporal(ByVal directorio As String) As String
        Dim i As Integer = 0, rval As String = directorio & Path.DirectorySeparatorChar & C_DIRECTORIO_TEMPORAL
        While Directory.Exists(rval)
            rval = directorio & Path.DirectorySeparatorChar & C_DIRECTORIO_TEMPORAL & CStr(i)
            i += 1
        End While
        Return rval
    End Function
    ''' <summary>
    ''' Copies into destino embedded resources whose name contains dir_recursos between separators;
    ''' returns False only when opening a resource stream throws.
    ''' </summary>
    Private Function copiar_Recursos_Incrustado(ByVal destino As String, ByVal dir_recursos As String) As Boolean
        Dim index_recursos As Integer = -1
        Dim file_stream() As String
        Dim memoria As IO.Stream
        Dim ficheros() As IO.FileStream
        Dim stream As IO.FileStream
        Dim array() As Byte
        Dim leidos As Integer

        Dim asm As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
        ficheros = asm.GetFiles
        Dim recursos() As String = asm.GetManifestResourceNames
        index_recursos = -1
        If Not recursos Is Nothing Then
            ' The name array has one slot more than there are resources, and a match is stored at
            ' its own resource index.
            ReDim file_stream(recursos.Length)
            For i As Integer = 0 To recursos.Length - 1
                Dim p As Reflection.ManifestResourceInfo = asm.GetManifestResourceInfo(recursos(i))
                ' The loop stops at the first matching resource, so at most one name is collected.
                If recursos(i).IndexOf(Path.DirectorySeparatorChar & dir_recursos & Path.DirectorySeparatorChar) > -1 Then
                    file_stream(i) = recursos(i)
                    index_recursos += 1
                    Exit For
                End If
            Next
        End If
        For indice As Integer = 0 To index_recursos
            Try
                memoria = asm.GetManifestResourceStream(file_stream(indice))
            Catch ex As Exception
                Return False
            End Try
            If Directory.Exists(destino) Then
                Dim nome As String = destino & Path.DirectorySeparatorChar & file_stream(indice).Substring(file_stream(indice).LastIndexOf(Path.DirectorySeparatorChar))
                stream = New IO.FileStream(nome, IO.FileMode.Create)
                ' A VB array bound of 2048 gives 2049 bytes per read.
                array = New Byte(2048) {}
                Do
                    Try
                        leidos = memoria.Read(array, 0, array.Length)
                    Catch ex As Exception
                        leidos = 0
                    End Try
                    If leidos > 0 Then
                        stream.Write(array, 0, leidos)
                    Else
                        Exit Do
                    End If
                Loop
                stream.Flush()
                stream.Close()
                memoria.Flush()
                memoria.Close()
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Extracts the first embedded resource whose name ends with nome_recurso into destino under
    ''' that bare name, overwriting any existing file.
    ''' </summary>
    Private Function copiar_Recurso_Incrustado(ByVal destino As String, ByVal nome_recurso As String) As Boolean
        Dim nome_completo_recurso As String
        Dim memoria As IO.Stream
        Dim stream As IO.FileStream
        Dim array() As Byte
        Dim leidos As Integer

        Dim asm As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
        Dim recursos() As String = asm.GetManifestResourceNames
        nome_completo_recurso = ""
        If Not recursos Is Nothing Then
            For i As Integer = 0 To recursos.Length - 1
                ' Manifest names carry a namespace prefix, so the match is by suffix.
                If recursos(i).EndsWith(nome_recurso) Then
                    nome_completo_recurso = recursos(i)
                    Exit For
                End If
            Next
        End If
        ' Obtendo o arquivo
        Try
            ' With no match the name is empty and GetManifestResourceStream throws, so the method
            ' returns False.
            memoria = asm.GetManifestResourceStream(nome_completo_recurso)
        Catch ex As Exception
            Return False
        End Try
        ' Escribindo o arquivo
        If Directory.Exists(destino) Then
            ' FileMode.Create replaces an existing file of the same name.
            Dim nome As String = destino & Path.DirectorySeparatorChar & nome_recurso
            Try
                stream = New IO.FileStream(nome, IO.FileMode.Create)
            Catch ex As Exception
                If Not memoria Is Nothing Then memoria.Close()
                Return False
            End Try
            ' Copies in chunks of 2049 bytes until a read returns nothing; a read error also ends
            ' the copy.
            array = New Byte(2048) {}
            Do
                Try
                    leidos = memoria.Read(array, 0, array.Length)
                Catch ex As Exception
                    leidos = 0
                End Try
                If leidos > 0 Then
                    stream.Write(array, 0, leidos)
                Else
                    Exit Do
                End If
            Loop
            stream.Flush()
            stream.Close()
        End If
        memoria.Flush()
        memoria.Close()
        ' A missing destination folder still returns True, with nothing written.
        Return True
    End Function

    ''' <summary>
    ''' Shows the language-aware message dialog for a message code in the Windows default language
    ''' and returns its result, which callers compare with MsgBoxResult values.
    ''' </summary>
    Private Function mostrar_mensaxe(ByVal cod_mensaxe As String, _
        Optional ByVal mostrar_en_barra_de_tareas As Boolean = False, _
        Optional ByVal tipo_mensaxe As MsgBoxStyle = MsgBoxStyle.OKOnly) As MsgBoxResult

        Dim formulario As Form_mensaxe_idioma = New Form_mensaxe_idioma(cod_mensaxe, _
            "titulo", IdiomasUtilidades.idiomas.windows_default, mostrar_en_barra_de_tareas, tipo_mensaxe)
        Return formulario.ShowDialog
    End Function
    ''' <summary>
    ''' Shows the same dialog built with code "0", then replaces its text with the given message.
    ''' </summary>
    Private Function mostrar_un_mensaxe(ByVal mensaxe As String, _
        Optional ByVal mostrar_en_barra_de_tareas As Boolean = False, _
        Optional ByVal tipo_mensaxe As MsgBoxStyle = MsgBoxStyle.OKOnly) As MsgBoxResult

        Dim formulario As Form_mensaxe_idioma = New Form_mensaxe_idioma("0", _
            "titulo", IdiomasUtilidades.idiomas.windows_default, mostrar_en_barra_de_tareas)
        formulario.mensaxe = mensaxe
        Return formulario.ShowDialog
    End Function

    ''' <summary>
    ''' The working directory is switched to the executable's folder while it runs, then restored.
    ''' This call blocks until the program exits; a non-zero exit code counts as failure.
    ''' </summary>
    Private Function executar_arquivo(ByVal arquivo As String) As Boolean
        Try
            If File.Exists(arquivo) Then
                Dim directorio_exeucion_orixinal As String
                ' Directory part of the path, e.g. C:\App\memorias\x.exe gives C:\App\memorias.
                Dim directorio_exeucion_nuevo As String = arquivo.Substring(0, arquivo.LastIndexOf(Path.DirectorySeparatorChar))
                directorio_exeucion_orixinal = Directory.GetCurrentDirectory()
                Directory.SetCurrentDirectory(directorio_exeucion_nuevo)
                Dim proceso_exe As Process = Process.Start(arquivo)
                ' Priority is raised right after start, before the blocking wait.
                proceso_exe.PriorityClass = ProcessPriorityClass.High
                proceso_exe.WaitForExit()
                Directory.SetCurrentDirectory(directorio_exeucion_orixinal)
                If proceso_exe.ExitCode <> 0 Then Return False
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Reads the embedded versions list and returns the trimmed text of each child of its first
    ''' node, in document order.
    ''' </summary>
    Private Function get_versions() As String()
        Dim recurso_versions As String
        Dim stream As System.IO.Stream
        Dim versions() As String

        Dim asm As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
        Dim recursos() As String = asm.GetManifestResourceNames
        recurso_versions = ""
        If Not recursos Is Nothing Then
            For i As Integer = 0 To recursos.Length - 1
                ' The first resource whose name ends with versions.xml is used.
                If recursos(i).EndsWith(C_ARQUIVO_VERSIONS) Then
                    recurso_versions = recursos(i)
                    Exit For
                End If
            Next
        End If
        Try
            stream = asm.GetManifestResourceStream(recurso_versions)
        Catch ex As Exception
            stream = Nothing
        End Try
        If Not stream Is Nothing Then
            Dim doc As System.Xml.XmlDocument
            Dim nodo_raiz As Xml.XmlElement
            Dim nodo_versions As Xml.XmlElement
            Dim indice_array As Integer

            doc = New System.Xml.XmlDocument
            indice_array = 0
            doc.Load(stream)
            ' Children of the first node form the list, so the document is expected to start with
            ' its root element.
            nodo_raiz = doc.FirstChild
            If nodo_raiz.ChildNodes.Count > 0 Then
                ' Sized to the child count, e.g. three children give indices 0 to 2.
                ReDim versions(CInt(nodo_raiz.ChildNodes.Count - 1))
                For Each nodo_versions In nodo_raiz
                    versions(indice_array) = nodo_versions.InnerText.Trim()
                    indice_array += 1
                Next
            End If
            stream.Flush()
            stream.Close()
        End If

        ' Nothing when the resource is missing or its root has no children.
        Return versions
    End Function

    ''' <summary>
    ''' Deletes root\name for each listed name not in the exclusion list; with Nothing as that list
    ''' all are deleted. Delete errors are ignored and the result is always True.
    ''' </summary>
    Private Function eliminar_versions_antigas(ByVal versions() As String, _
        ByVal versions_a_non_eliminar() As String) As Boolean
        For Each ver As String In versions
            If Not versions_a_non_eliminar Is Nothing Then
                If Array.IndexOf(versions_a_non_eliminar, ver) = -1 Then
                    Try
                        Directory.Delete(directorio_raiz_memorias & Path.DirectorySeparatorChar & ver, True)
                    Catch ex As Exception
                    End Try
                End If
            Else
                Try
                    Directory.Delete(directorio_raiz_memorias & Path.DirectorySeparatorChar & ver, True)
                Catch ex As Exception
                End Try
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Stores the state as "value | temp path", e.g. a state of value 5 with temp
    ''' C:\App\MemoriasTemp0 gives "5 | C:\App\MemoriasTemp0".
    ''' </summary>
    Private Function Set_actualizar_estado(ByVal arquivo As String, _
        ByVal estado As EstadoDaActualizacion.Estado_Actualizacion) As Boolean
        Dim string_estado As String
        string_estado = CInt(estado).ToString & " | " & directorio_temporal
        ' The field is updated before the write and regardless of its result, so the following
        ' step runs in this session even if the file was not updated.
        estado_actualizacion = estado
        Return EstadoDaActualizacion.set_estado(arquivo, string_estado)
    End Function

    ''' <summary>
    ''' Parses the number before the first "|"; any failure, such as empty or non-numeric text,
    ''' yields A_SEN_ESTADO so all steps run.
    ''' </summary>
    Private Function Get_actualizar_estado(ByVal arquivo As String) As EstadoDaActualizacion.Estado_Actualizacion
        Dim estado_text As String = EstadoDaActualizacion.get_estado(arquivo)
        Dim estados() As String
        Try
            estados = estado_text.Split("|"c)
            Return CType(Integer.Parse(estados(0).Trim), EstadoDaActualizacion.Estado_Actualizacion)
        Catch ex As Exception
            Return EstadoDaActualizacion.Estado_Actualizacion.A_SEN_ESTADO
        End Try
    End Function
    ''' <summary>
    ''' Returns the trimmed text after the first "|", e.g. "5 | C:\App\MemoriasTemp0" gives
    ''' C:\App\MemoriasTemp0; text without a "|" gives an empty string.
    ''' </summary>
    Private Function Get_actualizar_temporal(ByVal arquivo As String) As String
        Dim estado_text As String = EstadoDaActualizacion.get_estado(arquivo)
        Dim estados() As String
        Try
            estados = estado_text.Split("|"c)
            Return estados(1).Trim
        Catch ex As Exception

        End Try
        Return ""
    End Function
    ''' <summary>
    ''' Compares dot-separated versions part by part as integers, treating missing parts as 0, so
    ''' "2.0" equals "2.0.0", "2.1" is above "2.0.41" and "1" is below it.
    ''' </summary>
    Private Function comparar_versions(ByVal v1 As String, ByVal v2 As String) As Integer
        Dim p1() As String = v1.Split("."c)
        Dim p2() As String = v2.Split("."c)
        Dim n1, n2 As Integer
        For i As Integer = 0 To Math.Max(p1.Length, p2.Length) - 1
            n1 = 0
            n2 = 0
            ' A part that is not an integer makes the whole comparison fall back to an ordinal
            ' string compare of both full strings.
            If i < p1.Length AndAlso Not Integer.TryParse(p1(i).Trim, n1) Then Return String.Compare(v1, v2, StringComparison.Ordinal)
            If i < p2.Length AndAlso Not Integer.TryParse(p2(i).Trim, n2) Then Return String.Compare(v1, v2, StringComparison.Ordinal)
            If n1 <> n2 Then Return n1.CompareTo(n2)
        Next
        Return 0
    End Function
    ''' <summary>
    ''' Replaces the file with a document whose single root element Version_Antigua holds the old
    ''' version text; returns False if the old file cannot be deleted or the new one saved.
    ''' </summary>
    Private Function Crear_Version_Old_XML(ByVal arquivo As String, ByVal oldVersion As String) As Boolean
        If File.Exists(arquivo) Then
            Try
                File.Delete(arquivo)
            Catch ex As Exception
                Return False
            End Try
        End If
        Try
            Dim doc As New Xml.XmlDocument
            Dim nodo_versao As Xml.XmlElement = doc.CreateElement("Version_Antigua")
            nodo_versao.InnerText = oldVersion
            doc.AppendChild(nodo_versao)
            doc.Save(arquivo)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
End Module
