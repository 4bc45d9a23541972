' Updates an application folder tree to version 2.0.41. The root folder comes from the stored
' registry setting, a file dialog pointed at AppStart.exe, or a background disk search for
' AppStart.config. btn_Aceptar_Click checks the folder, the installed version and the license
' acceptance, then starts a worker thread that runs the numbered steps in actualizacion while a
' progress dialog is shown modally. Each finished step writes the next state and the temporary
' folder path to a state file, so a later run resumes where the last one stopped. The worker
' reports back through var_intercambio and closes the dialog by setting its DialogResult; embedded
' resources supply the files it installs.
Imports System.IO
Imports System.IO.Path
Imports System.ComponentModel
Imports System.Xml
Imports System.Resources
Imports System.Threading
Imports System.Reflection


Public Class Form_actualizacion

#Region "Constantes"
    '****************************************************
    '*************             Constantes         *******
    '****************************************************
    Private Const C_ARQUIVO_LOG As String = "LOGActualizacion_2_0_41.log"
    ''' <summary>
    ''' State file in the root folder holding "&lt;numeric state&gt; | &lt;temporary folder&gt;".
    ''' Its absence, when the installed version already equals the target, makes the accept handler
    ''' ask before starting again.
    ''' </summary>
    Private Const C_ARQUIVO_ESTADO_ACTUALIZACION As String = "LOGEstadoActualizacion_2_0_41.log"
    ''' <summary>
    ''' Embedded executable that steps 10 to 12 copy into the memorias folder, run and then delete.
    ''' </summary>
    Private Const C_ARQUIVO_EXE As String = "actualizacion_memorias_2_0_41.exe"
    ''' <summary>
    ''' Embedded resource whose root children each name a version folder under the root; step 15
    ''' deletes those folders.
    ''' </summary>
    Private Const C_ARQUIVO_VERSIONS As String = "versions.xml"
    ''' <summary>
    ''' Name of the file read from the old version folder for AvailableVersion and TipoChave, and
    ''' also of the embedded resource copied into memorias in step 14.
    ''' </summary>
    Private Const C_ARQUIVO_VERSION As String = "version.xml"
    ''' <summary>
    ''' Base name of the temporary copy folder. getDirectorioTemporal adds a counter to it, and step
    ''' 18 deletes every root subfolder whose name contains it.
    ''' </summary>
    Private Const C_DIRECTORIO_TEMPORAL As String = "MemoriasTemp"
    ''' <summary>
    ''' Configuration file in the root whose AppFolderName element names the active version folder
    ''' relative to the root. Step 8 points it at the temporary copy and step 16 at memorias.
    ''' </summary>
    Private Const C_ARQUIVO_APP As String = "AppStart.config"
    ''' <summary>
    ''' Folder name the old version is renamed to. The load handler also compares it with running
    ''' process names.
    ''' </summary>
    Private Const C_DIRECTORIO_MEMORIAS As String = "memorias"
    ''' <summary>
    ''' Target version, compared numerically part by part in comparar_versions.
    ''' </summary>
    Private Const C_VERSION_NEW As String = "2.0.41"
    ''' <summary>
    ''' File written into memorias that records the version being replaced.
    ''' </summary>
    Private Const C_OLDVERSION_XML As String = "OldVersion.xml"
    ''' <summary>
    ''' Prefix of the embedded license RTF; the language extension and ".rtf" are appended to it.
    ''' </summary>
    Private Const C_CLUF As String = "cluf_"
#End Region

#Region "Variables locais"
    '****************************************************
    '*************         Variables locais        *******
    '****************************************************
    Private directorio_raiz_memorias As String = ""
    ''' <summary>
    ''' Full path of the copy of the old version. When a run resumes, it is restored from the state
    ''' file so the same copy is reused and later moved.
    ''' </summary>
    Private directorio_temporal As String = ""
    ''' <summary>
    ''' Full path of the folder named by AppStart.config, or "" when that folder cannot be found.
    ''' </summary>
    Private directorio_version_old As String = ""
    ''' <summary>
    ''' Root folder plus "memorias". It is set before step 9 on every run because later steps need
    ''' it even when earlier ones are skipped.
    ''' </summary>
    Private directorio_memorias As String = ""
    Private ruta_estado_actualizacion As String = ""
    ''' <summary>
    ''' Modal progress dialog. The worker changes its mensaxe text and closes it by assigning
    ''' DialogResult.
    ''' </summary>
    Private form_actualizando As New Form_Mensaxe_Actualizando
    ''' <summary>
    ''' Search dialog; the automatic search handler replaces it on each click.
    ''' </summary>
    Private form_mensaxe As New Form_mensaxe_idioma("17", "titulo", idiomas.windows_default, False, MsgBoxStyle.OkCancel)
    ''' <summary>
    ''' Result shared with the worker thread through VolatileRead and VolatileWrite: 0 while
    ''' running, 1 on success, 2 on failure.
    ''' </summary>
    Private var_intercambio As Integer = 0
    ''' <summary>
    ''' Error text the worker writes next to each failure code.
    ''' </summary>
    Private msx_intercambio As String = ""
    ''' <summary>
    ''' Version read from the old folder, or "1" when none is found. Step 13 records it and step 17
    ''' uses it as the folder name for the preserved copy.
    ''' </summary>
    Private version_old As String = ""
    Private log_actualizacion As New Log
    Private proceso As Process
    ''' <summary>
    ''' Last state reached. A step runs only while this value is at or below that step's own state.
    ''' </summary>
    Private estado_actual As Estado_Actualizacion = Estado_Actualizacion.A_SEN_ESTADO
    ''' <summary>
    ''' Folder found by the disk search, shared with the search thread; "" means nothing has been
    ''' found.
    ''' </summary>
    Private var_int_busqueda As String = ""
    ''' <summary>
    ''' Text prefix shown before each file path the disk search examines.
    ''' </summary>
    Private _mensaxe As String = ""
#End Region

    Public Sub New()
        MyBase.new()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' All captions come from cargar_mensaxe in the Windows default language.
        Me.Text = cargar_mensaxe(11, idiomas.windows_default)

        Me.lbl_titulo.Text = cargar_mensaxe(6, idiomas.windows_default)
        Me.lbl_destino.Text = cargar_mensaxe(7, idiomas.windows_default)
        Me.btn_busqueda_manual.Text = cargar_mensaxe(8, idiomas.windows_default)
        Me.Btn_busqueda_automatica.Text = cargar_mensaxe(19, idiomas.windows_default)
        Me.btn_Aceptar.Text = cargar_mensaxe(9, idiomas.windows_default)
        Me.btn_Cancelar.Text = cargar_mensaxe(10, idiomas.windows_default)

    End Sub

    ''' <summary>
    ''' WinForms entry point; STAThread is required for the modal dialogs and the file dialog.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form_actualizacion)
    End Sub

    Private Sub btn_Aceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click
        Me.proceso = Process.GetCurrentProcess

        ' Clears any result from an earlier attempt so the wait loop below does not act on a stale
        ' value.
        Thread.VolatileWrite(Me.var_intercambio, 0)
        ' Disables the form during the checks and the run; each early exit turns it back on.
        Me.Enabled = False

        '3 comprobar se o directorio indicado existe
        Me.directorio_raiz_memorias = Me.txt_destino.Text
        ' The root folder typed or chosen by the user must exist before anything else is checked.
        If Directory.Exists(Me.directorio_raiz_memorias) Then

            '4 comprobar a existencia dun arquivo AppStart.config co compo AppFolderName
            Me.directorio_version_old = Me.get_directorio_version_old(Me.directorio_raiz_memorias)
            ' A result of "" covers a missing AppStart.config, a missing AppFolderName element,
            ' and a named folder that does not exist.
            If Me.directorio_version_old <> "" Then

                ' A non-empty TipoChave element in the old version.xml stops the update with
                ' message 23, before any file is touched.
                If Me.get_tipo_memorias(Me.directorio_version_old) <> "" Then
                    Me.mostrar_mensaxe("23", True, MsgBoxStyle.Exclamation)
                    Me.Enabled = True
                    Exit Sub
                End If

                '4b comprobar que a version a actualizar é inferior a que se vai a poñer
                Me.version_old = Me.get_version_memorias(Me.directorio_version_old)
                If Me.version_old = "" Then Me.version_old = "1"
                ' The versions are compared part by part as numbers. "" was already mapped to "1", which
                ' compares below "2.0.41". An equal version also continues, so that an interrupted
                ' update can be resumed.
                If Me.comparar_versions(Me.version_old, Me.C_VERSION_NEW) <= 0 Then

                    '6 comprobar que non existe o arquivo co estado de la actualizacion
                    Me.ruta_estado_actualizacion = Me.directorio_raiz_memorias & DirectorySeparatorChar & Me.c_arquivo_estado_actualizacion

                    'aceptamos para volver a empezar
                    If Me.version_old = Me.C_VERSION_NEW Then
                        ' The state file is gone only after a completed run, so re-running on an
                        ' already current install asks first and closes the form unless the dialog
                        ' returns Ok.
                        If Not (File.Exists(Me.ruta_estado_actualizacion)) Then

                            If Me.mostrar_mensaxe("1", False, MsgBoxStyle.YesNo) <> MsgBoxResult.Ok Then
                                Me.Enabled = True
                                Me.Close()
                                Exit Sub
                            End If


                        End If
                    End If

                    ' A missing or unparsable state file gives A_SEN_ESTADO through the catch in
                    ' Get_actualizar_estado, so every step runs.
                    Me.estado_actual = Me.Get_actualizar_estado(Me.ruta_estado_actualizacion)

                    'Rescatamos o directorio temporal do arquivo de estado
                    Me.directorio_temporal = Me.Get_actualizar_temporal(Me.ruta_estado_actualizacion)

                    'Doulle valor ao direcotrio temporal
                    If Me.directorio_temporal = "" Then
                        ' No stored temporary path, so a new unused name is chosen under the root.
                        Me.directorio_temporal = Me.getDirectorioTemporal(Me.directorio_raiz_memorias)
                    End If

                    'Mostrar o formulario de actualizacion
                    Dim licencia_litixio As New Form_aviso_inicial

                    With licencia_litixio
                        .Titulo = cargar_mensaxe(20, idiomas.windows_default)
                        .Radio_licencia_si.Text = cargar_mensaxe(21, idiomas.windows_default)
                        .Radio_licencia_no.Text = cargar_mensaxe(22, idiomas.windows_default)
                        .Btn_Aceptar.Text = cargar_mensaxe("btn_aceptar", idiomas.windows_default)
                        .Btn_cancelar.Text = cargar_mensaxe("btn_cancelar", idiomas.windows_default)
                        ' The license text is the embedded resource C_CLUF, then the language
                        ' extension, then ".rtf", which varies with the Windows language.
                        .Cargar_stream_rtf(Get_Stream_Recurso_Incrustado(Me.C_CLUF & get_extension_do_idioma(idiomas.windows_default) & ".rtf"))
                    End With


                    ' Cancelling here leaves the disk untouched, because no state or log file has
                    ' been written yet.
                    If licencia_litixio.ShowDialog() = DialogResult.Cancel Then
                        Me.Enabled = True
                        Exit Sub
                    End If

                    'Creamos o logs
                    Me.log_actualizacion = New Log(Me.directorio_raiz_memorias & DirectorySeparatorChar & Me.C_ARQUIVO_LOG)

                    ' The worker first waits until the progress dialog is visible, so its
                    ' DialogResult assignment is not overwritten by ShowDialog.
                    Dim thread_actualizacion As New Thread(AddressOf Me.actualizacion_tras_mostrar)
                    thread_actualizacion.Start()
                    ' Blocks here until the worker sets the dialog's DialogResult.
                    Me.form_actualizando.ShowDialog()


                    'ESPERAMOS A QUE FINALICE O THREAD DA ACTUALIZACION
                    Dim intercambio As Integer
                    ' After the dialog closes, spins until the worker ends. If a result code is
                    ' already set while the thread is still alive, it is aborted.
                    Do
                        intercambio = Thread.VolatileRead(Me.var_intercambio)
                        If intercambio <> 0 And thread_actualizacion.IsAlive Then
                            thread_actualizacion.Abort()
                        End If

                    Loop While thread_actualizacion.IsAlive

                    'Se Acabou sen erros
                    If intercambio = 1 Then

                        ' Offers to launch AppStart.exe from the root folder, then closes the
                        ' updater.
                        If Me.mostrar_mensaxe("16", False, MsgBoxStyle.YesNo) = MsgBoxResult.Ok Then
                            Process.Start(Me.directorio_raiz_memorias & DirectorySeparatorChar & "AppStart.exe")
                        End If
                        Me.Enabled = True
                        Me.Close()

                        'TERMINOU CON ERROS AVISAMOS
                    Else
                        Me.mostrar_mensaxe("5", False, MsgBoxStyle.OkOnly)
                    End If

                    'VERSION ANTIGA MAIOR QUE A NOVA
                Else
                    ' The installed version is newer than 2.0.41, so nothing is changed.
                    Me.mostrar_mensaxe("2", False, MsgBoxStyle.OkOnly)
                    Me.Enabled = True
                    Me.Close()
                End If

                'Non se atopa o directorio sinonimo de versión
            Else
                ' AppStart.config is missing or names a folder that does not exist.
                Me.mostrar_mensaxe("3", False, MsgBoxStyle.OkOnly)
            End If

            'NON EXISTE O DIRECTORIO
        Else
            ' The root folder entered does not exist.
            Me.mostrar_mensaxe("4", False, MsgBoxStyle.OkOnly)
        End If

        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs steps 7 to 19 in order on the worker thread, skipping any step whose state is below
    ''' estado_actual. After each success, Set_actualizar_estado stores the next state. On failure
    ''' it logs, writes 2 and a message, closes the progress dialog and returns, leaving the state
    ''' file at the failed step so the next run retries it.
    ''' </summary>
    Private Sub actualizacion()

        Dim str_directorio_temporal As String = ""
        ' Leaf name of the temporary folder, because AppFolderName holds a name relative to the
        ' root. For example, C:\Root\MemoriasTemp0 gives "MemoriasTemp0".
        str_directorio_temporal = Me.directorio_temporal.Substring(Me.directorio_temporal.LastIndexOf(DirectorySeparatorChar) + 1)

        '******************************************************
        '************ PASOS DA ACTUALIZACION ******************
        '******************************************************

        '**************
        '********Paso 7
        '**************
        If Me.estado_actual <= Estado_Actualizacion.A_SEN_ESTADO Then
            ' A fresh run records the copy state before copying, so an interruption during the
            ' copy resumes with the copy.
            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.C_COPIA_TEMPORAL_DE_V_ACTUAL)
        End If
        Me.form_actualizando.mensaxe = cargar_mensaxe(12, idiomas.windows_default)
        If Me.estado_actual <= Estado_Actualizacion.C_COPIA_TEMPORAL_DE_V_ACTUAL Then

            ' The copy overwrites existing files, so a partial copy left by an interrupted run is
            ' completed rather than rejected.
            If Not (copiar_directorio(Me.directorio_version_old, Me.directorio_temporal)) Then
                Me.log_actualizacion.grabar_mensaxe("Erro: Facendo a copia de memorias ao temporal")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Erro: Facendo a copia de memorias ao temporal")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            End If

            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.D_APUNTAR_APP_A_TEMPORAL)

        End If

        '**************
        '********Paso 8
        '**************
        If Me.estado_actual <= Estado_Actualizacion.D_APUNTAR_APP_A_TEMPORAL Then

            ' AppStart.config now points at the temporary copy, so the application can still start
            ' while the old folder is renamed.
            If Not (actualizar_appConfig(Me.directorio_raiz_memorias & DirectorySeparatorChar & Me.C_ARQUIVO_APP, str_directorio_temporal)) Then
                Me.log_actualizacion.grabar_mensaxe("Erro: Non se modificou o arquivo AppStart.config para que apunte a versión temporal")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Erro: Non se modificou o arquivo AppStart.config para que apunte a versión temporal")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            End If

            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.F_RENOMEAR_V_ACTUAL_A_MEMORIAS)

        End If

        Me.directorio_memorias = Me.directorio_raiz_memorias & DirectorySeparatorChar & Me.C_DIRECTORIO_MEMORIAS

        '**************
        '********Paso 9
        '**************
        Me.form_actualizando.mensaxe = cargar_mensaxe(13, idiomas.windows_default)
        If Me.estado_actual <= Estado_Actualizacion.F_RENOMEAR_V_ACTUAL_A_MEMORIAS Then

            ' When the version folder already is memorias (compared case-insensitively), there is
            ' nothing to delete or rename.
            If Me.directorio_version_old.ToLower <> Me.directorio_memorias.ToLower Then


                Try
                    'Comprobamos se existe o directrio
                    If Directory.Exists(Me.directorio_memorias) Then

                        'Se existe tentamos eliminalo
                        Try
                            ' A delete failure is rethrown so the outer catch reports it as a
                            ' failed step.
                            Directory.Delete(Me.directorio_memorias, True)
                            'Con erro na eliminacion 
                        Catch ex As Exception
                            Throw New Exception
                        End Try

                    End If

                Catch ex As Exception
                    Me.log_actualizacion.grabar_mensaxe("Erro: Non se puido eliminar o directorio memorias")
                    Thread.VolatileWrite(Me.var_intercambio, 2)
                    Thread.VolatileWrite(Me.msx_intercambio, "Erro: Non se puido eliminar o directorio memorias")
                    Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                    Exit Sub

                End Try

                'RENOMEAMOS A VERISON ANTIGA
                If Me.estado_actual <= Estado_Actualizacion.F_RENOMEAR_V_ACTUAL_A_MEMORIAS Then
                    Try
                        ' The old version folder becomes memorias; the temporary copy still
                        ' preserves its old contents.
                        Directory.Move(Me.directorio_version_old, Me.directorio_memorias)
                    Catch ex As Exception
                        Me.log_actualizacion.grabar_mensaxe("Erro: Non se puido renomear a versión antiga")
                        Thread.VolatileWrite(Me.var_intercambio, 2)
                        Thread.VolatileWrite(Me.msx_intercambio, "Erro: Non se puido renomear a versión antiga")
                        Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                        Exit Sub
                    End Try
                End If

            End If

            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.G_COPIAR_RECURSO_ACTUALIZACION)

        End If


        '**************
        '********Paso 10
        '**************
        If Me.estado_actual <= Estado_Actualizacion.G_COPIAR_RECURSO_ACTUALIZACION Then

            ' Finds the embedded update executable by name suffix and writes it into memorias,
            ' replacing any earlier copy.
            If Not (copiar_Recurso_Incrustado(Me.directorio_memorias, Me.C_ARQUIVO_EXE)) Then
                Me.log_actualizacion.grabar_mensaxe("Erro: O arquivo de actualización non se copiou")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Erro: O arquivo de actualización non se copiou")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            Else

                Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.H_EXECUTAR_RECURSO_ACTUALIZACION)

            End If

        End If

        '**************
        '********Paso 11
        '**************
        If Me.estado_actual <= Estado_Actualizacion.H_EXECUTAR_RECURSO_ACTUALIZACION Then

            ' Runs the executable with memorias as its working directory and waits for it; a
            ' non-zero exit code fails the step.
            If Not (executar_arquivo(Me.directorio_memorias & DirectorySeparatorChar & Me.C_ARQUIVO_EXE)) Then
                Me.log_actualizacion.grabar_mensaxe("Erro: Executando o arquivo da actualización")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Erro: Executando o arquivo da actualización")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            End If

            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.I_ELIMINAR_RECURSO_ACTUALIZACION)

        End If

        '**************
        '********Paso 12
        '**************
        If Me.estado_actual <= Estado_Actualizacion.I_ELIMINAR_RECURSO_ACTUALIZACION Then

            ' If the executable is already gone, the step counts as done.
            If File.Exists(Me.directorio_memorias & DirectorySeparatorChar & Me.C_ARQUIVO_EXE) Then

                Try
                    File.Delete(Me.directorio_memorias & DirectorySeparatorChar & Me.C_ARQUIVO_EXE)
                Catch ex As Exception
                    Me.log_actualizacion.grabar_mensaxe("Erro: non se puido eliminar o arquivo da actualizacion")
                    Thread.VolatileWrite(Me.var_intercambio, 2)
                    Thread.VolatileWrite(Me.msx_intercambio, "Erro: non se puido eliminar o arquivo da actualizacion")
                    Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                    Exit Sub
                End Try

            End If

            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.J_CREAR_VERSION_OLD_XML)

        End If


        '**************
        '********Paso 13
        '**************
        If Me.estado_actual <= Estado_Actualizacion.J_CREAR_VERSION_OLD_XML Then

            ' Records the replaced version in memorias. For example, an install without a version
            ' gives <Version_Antigua>1</Version_Antigua>.
            If Not (Crear_Version_Old_XML(Me.directorio_memorias & DirectorySeparatorChar & Me.C_OLDVERSION_XML, Me.version_old)) Then
                Me.log_actualizacion.grabar_mensaxe("Erro: Non se puido crear o arquivo Version.xml")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Non se puido copiar o arquivo Version.xml")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            Else

                Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.K_COPIAR_RECURSO_VERSION)

            End If

        End If

        '**************
        '********Paso 14
        '**************
        If Me.estado_actual <= Estado_Actualizacion.K_COPIAR_RECURSO_VERSION Then

            ' Overwrites memorias\version.xml with the embedded copy for the new version.
            If Not (copiar_Recurso_Incrustado(Me.directorio_memorias, Me.C_ARQUIVO_VERSION)) Then
                Me.log_actualizacion.grabar_mensaxe("Erro: Non se puido copiar o arquivo Version.xml")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Non se puido copiar o arquivo Version.xml")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            Else

                Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.L_ELIMINAR_VERSIONS_RESIDUAIS)

            End If

        End If

        '**************
        '********Paso 15
        '**************
        Me.form_actualizando.mensaxe = cargar_mensaxe(14, idiomas.windows_default)
        If Me.estado_actual <= Estado_Actualizacion.L_ELIMINAR_VERSIONS_RESIDUAIS Then

            Try
                ' Passing Nothing spares no entry. Each folder named in versions.xml is deleted
                ' under the root, and a failure on one folder is ignored.
                Me.eliminar_versions_antigas(Me.get_versions, Nothing)
            Catch ex As Exception
                Me.log_actualizacion.grabar_mensaxe("Erro: Eliminando as versions antigas")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Erro: Eliminando as versións antigas")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            End Try

            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.M_APUNTAR_APP_A_MEMORIAS)

        End If

        '**************
        '********Paso 16
        '**************
        If Me.estado_actual <= Estado_Actualizacion.M_APUNTAR_APP_A_MEMORIAS Then

            ' AppStart.config goes back to the fixed memorias folder name.
            If Not (actualizar_appConfig(Me.directorio_raiz_memorias & DirectorySeparatorChar & Me.C_ARQUIVO_APP, Me.C_DIRECTORIO_MEMORIAS)) Then
                Me.log_actualizacion.grabar_mensaxe("Erro: Non se modificou o arquivo AppStart.config para que apunte a versión memorias")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Non se modificou o arquivo AppStart.config para que apunte a versión memorias")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            End If

            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.N_RENOMEAR_TEMPORAL_A_SUA_VERSION)

        End If

        '**************
        '********Paso 17
        '**************
        If Me.estado_actual <= Estado_Actualizacion.N_RENOMEAR_TEMPORAL_A_SUA_VERSION Then

            ' The temporary copy is kept under the old version number. For example, version_old
            ' "1.9" gives C:\Root\1.9.
            Dim nombre_nuevo_directorio_version_antigua As String = Me.directorio_raiz_memorias & DirectorySeparatorChar & Me.version_old
            Try
                Directory.Move(Me.directorio_temporal, nombre_nuevo_directorio_version_antigua)
            Catch ex As Exception
                Me.log_actualizacion.grabar_mensaxe("Erro: Non se puido renomear o directorio temporal")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Erro: Non se puido renomear o directorio temporal")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub
            End Try

            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.O_ELIMINAR_ARQUIVOS_TEMPORAIS)

        End If

        '**************
        '********Paso 18
        '**************
        If Me.estado_actual <= Estado_Actualizacion.O_ELIMINAR_ARQUIVOS_TEMPORAIS Then
            Try

                ' Removes every remaining temporary folder, including counter-suffixed ones left
                ' by earlier runs.
                Dim directorios() As String = Directory.GetDirectories(Me.directorio_raiz_memorias)
                Dim nome_directorio As String
                If Not (directorios Is Nothing) Then

                    For Each directorio As String In directorios


                        nome_directorio = directorio.Substring(directorio.LastIndexOf(DirectorySeparatorChar) + 1)

                        ' Matches the base name anywhere in the folder name, case-insensitively,
                        ' and ignores failures on individual folders.
                        If nome_directorio.ToLower.IndexOf(Me.C_DIRECTORIO_TEMPORAL.ToLower) > -1 Then
                            Try
                                Directory.Delete(directorio, True)
                            Catch ex As Exception

                            End Try
                        End If

                    Next 'ao proximo directorio

                End If

            Catch ex As Exception
                Me.log_actualizacion.grabar_mensaxe("Erro: Eliminando directorios temporais")
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Erro: Eliminando directorios temporais")
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK

                Exit Sub

            End Try

            Me.Set_actualizar_estado(Me.ruta_estado_actualizacion, Estado_Actualizacion.P_ELIMINAR_LOGS)

        End If

        '**************
        '********Paso 19
        '**************
        If Me.estado_actual <= Estado_Actualizacion.P_ELIMINAR_LOGS Then
            ' Tracks which file is being deleted so the error message can name it.
            Dim nome_arquivo As String = Me.ruta_estado_actualizacion
            Try
                ' Removing the state file marks the update as complete for later runs.
                If File.Exists(Me.ruta_estado_actualizacion) Then File.Delete(Me.ruta_estado_actualizacion)
                nome_arquivo = Me.log_actualizacion.Arquivo_Log
                If File.Exists(Me.log_actualizacion.Arquivo_Log) Then File.Delete(Me.log_actualizacion.Arquivo_Log)

            Catch ex As Exception
                Me.log_actualizacion.grabar_mensaxe("Erro: Non se puido eliminar o arquivo: " & nome_arquivo)
                Thread.VolatileWrite(Me.var_intercambio, 2)
                Thread.VolatileWrite(Me.msx_intercambio, "Erro: Non se puido eliminar o arquivo: " & nome_arquivo)
                Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK

                Exit Sub

            End Try

        End If

        'DICOLLELO AO FORMULARIO PRINCIPAL DA PARADA DA ESPERA QUE FINALICE O THREAD
        Thread.VolatileWrite(Me.var_intercambio, 1)
        ' Closing the dialog releases the accept handler, which then reads code 1.
        Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    'esta funcion sirve para obtener de la carpeta principal de memorias el directorio version anterior

    Private Function get_directorio_version_old(ByVal directorio As String) As String
        ' Returns root plus AppFolderName only when the config loads and names an existing folder;
        ' otherwise returns "". Clearing XmlResolver keeps the loader from fetching external
        ' resources.
        If Directory.Exists(directorio) Then
            Dim arquivo_app_global As String = directorio & DirectorySeparatorChar & Me.C_ARQUIVO_APP
            If File.Exists(arquivo_app_global) Then
                Dim doc_xml As New XmlDocument
                doc_xml.XmlResolver = Nothing
                doc_xml.Load(arquivo_app_global)
                ' FirstChild is the document's first node, so AppFolderName must be a direct child
                ' of it. A file that starts with an XML declaration yields Nothing here.
                Dim elem_folder_name As XmlElement = doc_xml.FirstChild("AppFolderName")
                If Not (elem_folder_name Is Nothing) Then
                    Dim directorio_version As String = elem_folder_name.InnerText
                    If Directory.Exists(directorio & DirectorySeparatorChar & directorio_version) Then
                        Return directorio & DirectorySeparatorChar & directorio_version
                    End If
                End If
            End If
        End If

        Return ""

    End Function

    'esta funcion saca do arquivo version.xml do directorio da versión indicada

    Private Function get_version_memorias(ByVal dir_memorias As String) As String
        Dim res As String = ""

        ' Reads the AvailableVersion child of version.xml's first node. It returns "" when the
        ' folder, the file or the element is missing.
        If Directory.Exists(dir_memorias) Then

            Dim arquivo_version As String = dir_memorias & DirectorySeparatorChar & "version.xml"
            If File.Exists(arquivo_version) Then
                Dim doc_xml As New XmlDocument
                doc_xml.XmlResolver = Nothing
                doc_xml.Load(arquivo_version)
                Dim availableVersion As XmlElement = doc_xml.FirstChild("AvailableVersion")
                If Not (availableVersion Is Nothing) Then
                    res = availableVersion.InnerText
                End If
            End If

        End If

        Return res


    End Function

    ''' <summary>
    ''' Reads the TipoChave child of version.xml's first node and returns "" when it is absent; a
    ''' failed lookup is caught and treated as absent.
    ''' </summary>
    Private Function get_tipo_memorias(ByVal dir_memorias As String) As String
        Dim res As String = ""
        If Directory.Exists(dir_memorias) Then

            Dim arquivo_version As String = dir_memorias & DirectorySeparatorChar & "version.xml"
            If File.Exists(arquivo_version) Then
                Dim doc_xml As New XmlDocument
                doc_xml.XmlResolver = Nothing
                doc_xml.Load(arquivo_version)
                Dim nodo As XmlElement
                Try
                    nodo = doc_xml.FirstChild("TipoChave")
                Catch ex As Exception

                End Try

                If Not (nodo Is Nothing) Then
                    res = nodo.InnerText
                End If
            End If

        End If

        Return res

    End Function

    ''' <summary>
    ''' Compares dotted versions part by part as integers and returns the sign from CompareTo;
    ''' missing or non-numeric parts count as 0. For example, "2.0.9" against "2.0.41" compares 9
    ''' with 41 and returns -1, while "2.0" against "2.0.0" returns 0.
    ''' </summary>
    Private Function comparar_versions(ByVal v1 As String, ByVal v2 As String) As Integer
        Dim p1() As String = v1.Split("."c)
        Dim p2() As String = v2.Split("."c)
        For i As Integer = 0 To Math.Max(p1.Length, p2.Length) - 1
            Dim n1 As Integer = 0
            Dim n2 As Integer = 0
            If i < p1.Length Then Integer.TryParse(p1(i).Trim, n1)
            If i < p2.Length Then Integer.TryParse(p2(i).Trim, n2)
            If n1 <> n2 Then Return n1.CompareTo(n2)
        Next
        Return 0
    End Function

    ' Waits until the progress dialog is open, so that ShowDialog does not reset the result.
    Private Sub actualizacion_tras_mostrar()
        ' Polls every 50 ms; Visible turns true once the caller's ShowDialog has displayed the
        ' form.
        Do While Not Me.form_actualizando.Visible
            Thread.Sleep(50)
        Loop
        Me.actualizacion()
    End Sub

    Private Sub btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancelar.Click
        ' Closes the updater without changing anything.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btn_examinar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_busqueda_manual.Click
        Dim str_dir_escollido As String

        'Invocamos a funcion que busca un directorio
        str_dir_escollido = Me.buscar_directorio(Me.txt_destino.Text)

        ' An empty result means the dialog was cancelled or the chosen folder is gone, so the
        ' current text is kept.
        If str_dir_escollido <> "" Then
            Me.txt_destino.Text = str_dir_escollido
        End If
    End Sub

    'esta funcion saca un control unicamente os oos direcoris que nos interesan

    Private Function buscar_directorio(ByVal dir_inicial As String) As String
        ' Lets the user pick AppStart.exe and returns the folder that contains it, or "".
        Dim str_dir As String = ""

        Dim op_dialog As New OpenFileDialog

        Dim matriz_arquivos() As String = New String() {"", ""}

        If Directory.Exists(dir_inicial) Then
            op_dialog.InitialDirectory = dir_inicial
        End If
        op_dialog.Multiselect = False

        ' Only a file named AppStart.exe can be chosen, so the returned folder is an install root.
        op_dialog.Filter = "AppStart (AppStart.exe)|AppStart.exe"

        Dim respuesta As DialogResult
        respuesta = op_dialog.ShowDialog()

        If respuesta = DialogResult.OK Then
            Dim dir_memorias As String = op_dialog.FileName

            ' Strips the file name; for example, C:\App\AppStart.exe gives C:\App.
            str_dir = dir_memorias.Substring(0, dir_memorias.LastIndexOf(DirectorySeparatorChar))

            If Not Directory.Exists(str_dir) Then str_dir = ""
        End If

        op_dialog.Dispose()
        op_dialog = Nothing

        Return str_dir


    End Function

    Private Sub Form_actualizacion_2_0_07_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' A running process named memorias blocks the update, and the form closes after
            ' message 15.
            If Me.comprobar_se_memorias_esta_aberto Then
                Me.mostrar_mensaxe("15", True)
                Me.Close()
                Me.Dispose()
            End If
        Catch ex As Exception

        End Try

        Dim dir_a_buscar As String
        Try

            ' Reads a path stored in the per-user VB settings registry area; read errors are
            ' treated as no value.
            dir_a_buscar = GetSetting("DIR_DESTINO", "DIR_DESTINO", "DIR_DESTINO", "")

        Catch ex As Exception
            dir_a_buscar = ""
        End Try

        If dir_a_buscar <> "" Then
            Me.txt_destino.Text = dir_a_buscar
            ' With a stored path present, the automatic disk search is not offered.
            Me.Btn_busqueda_automatica.Visible = False
        End If
    End Sub

    Private Function comprobar_se_memorias_esta_aberto() As Boolean

        Dim procesos() As Process = Process.GetProcesses


        Dim aberto As Boolean = False
        If Not (procesos Is Nothing) Then

            Dim num As Integer = procesos.Length

            For Each proceso As Process In procesos


                ' ProcessName has no extension, so it is compared with the plain folder name
                ' "memorias".
                Dim nombre As String = proceso.ProcessName.Trim.ToLower

                If nombre = Me.C_DIRECTORIO_MEMORIAS Then
                    aberto = True
                    Exit For
                End If

            Next

        End If

        Return aberto


    End Function

    'esta funcion actualiza o archivo de configuracion AppStart.config

    Private Function actualizar_appConfig(ByVal appFile As String, ByVal valor_nuevo As String) As Boolean

        ' Sets the text of AppFolderName and saves the file. It returns False when the file is
        ' missing, cannot be loaded, or cannot be saved.
        If File.Exists(appFile) Then

            Dim doc_xml As New XmlDocument
            doc_xml.XmlResolver = Nothing

            'intentamos carglo
            Try
                doc_xml.Load(appFile)
            Catch ex As Exception
                doc_xml = Nothing
            End Try


            If Not (doc_xml Is Nothing) Then

                Dim node_folder_name As XmlNode = doc_xml.FirstChild("AppFolderName")
                node_folder_name.InnerText = valor_nuevo

                'Intentamos guardalo
                Try
                    doc_xml.Save(appFile)
                Catch ex As Exception
                    Return False
                End Try

                Return True

            End If

        End If


        Return False

    End Function

    ''' <summary>
    ''' Recursively copies files first, then subfolders, creating the destination as needed. The
    ''' first failure returns False and leaves a partial copy; a missing source returns True without
    ''' copying.
    ''' </summary>
    Private Function copiar_directorio(ByVal dir_origen As String, ByVal dir_destino As String, Optional ByVal sobreescribir As Boolean = True) As Boolean
        If Directory.Exists(dir_origen) Then
            Dim arquivos_dir_origen() As String = Directory.GetFiles(dir_origen)
            Dim directorios_dir_origen() As String = Directory.GetDirectories(dir_origen)
            If Not (Directory.Exists(dir_destino)) Then
                Try
                    Directory.CreateDirectory(dir_destino)
                Catch ex As Exception
                    Return False
                End Try
            End If

            Dim arq_shortname As String
            Dim dir_shortname As String

            If Not (arquivos_dir_origen Is Nothing) Then

                For i As Integer = 0 To arquivos_dir_origen.Length - 1
                    arq_shortname = arquivos_dir_origen(i).Substring(arquivos_dir_origen(i).LastIndexOf(DirectorySeparatorChar) + 1)
                    Try
                        File.Copy(arquivos_dir_origen(i), dir_destino & DirectorySeparatorChar & arq_shortname, sobreescribir)
                    Catch ex As Exception
                        Return False
                    End Try
                Next

            End If

            If Not (directorios_dir_origen Is Nothing) Then
                For i As Integer = 0 To directorios_dir_origen.Length - 1
                    dir_shortname = directorios_dir_origen(i).Substring(directorios_dir_origen(i).LastIndexOf(DirectorySeparatorChar) + 1)
                    If Not (copiar_directorio(directorios_dir_origen(i), dir_destino & DirectorySeparatorChar & dir_shortname)) Then
                        Return False
                    End If
                Next
            End If
        End If
        Return True
    End Function

    Private Function eliminar_directorio(ByVal directorio As String) As Boolean
        ' Deletes subfolders, then files, then the folder itself, returning False on the first
        ' failure. A missing folder returns True.
        If Directory.Exists(directorio) Then
            Dim arquivos_dir() As String = Directory.GetFiles(directorio)
            Dim directorios() As String = Directory.GetDirectories(directorio)

            If Not (directorios Is Nothing) Then
                Dim nome_directorio As String
                For Each subdir As String In directorios
                    nome_directorio = subdir.Substring(subdir.LastIndexOf(DirectorySeparatorChar) + 1)
                    Try
                        Directory.Delete(subdir, True)
                    Catch ex As Exception
                        Return False
                    End Try
                Next
            End If

            If Not (arquivos_dir Is Nothing) Then
                Dim nome_arquivo As String
                For Each arquivo As String In arquivos_dir
                    nome_arquivo = arquivo.Substring(arquivo.LastIndexOf(DirectorySeparatorChar) + 1)
                    Try
                        File.Delete(arquivo)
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
    ''' Picks the first unused name. If MemoriasTemp and MemoriasTemp0 both exist, the loop tries
    ''' MemoriasTemp0 and then returns MemoriasTemp1.
    ''' </summary>
    Private Function getDirectorioTemporal(ByVal directorio As String) As String
        Dim i As Integer = 0
        Dim dir_temp As String = directorio & DirectorySeparatorChar & Me.C_DIRECTORIO_TEMPORAL
        Do While Directory.Exists(dir_temp)
            dir_temp = directorio & DirectorySeparatorChar & Me.C_DIRECTORIO_TEMPORAL & i.ToString
            i += 1

        Loop

        Return dir_temp


    End Function


    Private Function copiar_Recursos_Incrustado(ByVal destino As String, ByVal dir_recursos As String) As Boolean

        Dim assembly_actual As Assembly
        Dim bytes As FileStream()
        Dim recursos() As String
        Dim num_obxectos As Integer
        Dim stream_arquivo As Stream
        Dim arquivos() As String


        assembly_actual = Assembly.GetExecutingAssembly
        bytes = assembly_actual.GetFiles
        recursos = assembly_actual.GetManifestResourceNames

        'enchemos o array con nomes e de arquivos
        num_obxectos = -1
        If Not (recursos Is Nothing) Then
            ReDim arquivos(recursos.Length)
        End If


        If Not (recursos Is Nothing) Then

            'vamod poñer o nome dos arquivos
            For i As Integer = 0 To recursos.Length - 1
                Dim recurso As ManifestResourceInfo = assembly_actual.GetManifestResourceInfo(recursos(i))

                If recursos(i).IndexOf(DirectorySeparatorChar & dir_recursos & DirectorySeparatorChar) > -1 Then

                    arquivos(i) = recursos(i)
                    num_obxectos += 1
                    Exit For
                End If
            Next


        End If

        For i As Integer = 0 To num_obxectos
            Try
                stream_arquivo = assembly_actual.GetManifestResourceStream(arquivos(i))
            Catch ex As Exception
                Return False
            End Try

            If Directory.Exists(destino) Then

                Dim ar_destino As String = destino & DirectorySeparatorChar & arquivos(i).Substring(arquivos(i).LastIndexOf(DirectorySeparatorChar))

                Dim fs_destino As New FileStream(ar_destino, System.IO.FileMode.Create)

                Dim bytes_temp As Byte() = New Byte(2048) {}
                Dim num_bytes_lidos As Integer
                Do
                    Try
                        num_bytes_lidos = stream_arquivo.Read(bytes_temp, 0, bytes_temp.Length)
                    Catch ex As Exception
                        num_bytes_lidos = 0
                    End Try

                    If num_bytes_lidos > 0 Then
                        fs_destino.Write(bytes_temp, 0, num_bytes_lidos)
                    Else
                        Exit Do
                    End If
                Loop

                fs_destino.Flush()
                fs_destino.Close()

                stream_arquivo.Flush()
                stream_arquivo.Close()

            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Finds the first manifest resource whose name ends with nome_recurso, since resource names
    ''' carry a namespace prefix, and writes it to destino\nome_recurso. If destino does not exist,
    ''' nothing is written and True is still returned.
    ''' </summary>
    Private Function copiar_Recurso_Incrustado(ByVal destino As String, ByVal nome_recurso As String) As Boolean
        Dim stream_arquivo As Stream
        Dim assembly_actual As Assembly = Assembly.GetExecutingAssembly
        Dim recursos() As String = assembly_actual.GetManifestResourceNames
        Dim nome_arquivo As String = ""


        If Not (recursos Is Nothing) Then

            For i As Integer = 0 To recursos.Length - 1

                If recursos(i).EndsWith(nome_recurso) Then
                    nome_arquivo = recursos(i)
                    Exit For
                End If
            Next

        End If

        'Intentamos rescatar os recursos incrustados
        Try
            stream_arquivo = assembly_actual.GetManifestResourceStream(nome_arquivo)
        Catch ex As Exception
            Return False
        End Try

        'Comprobamos se existe o directorio destino
        If Directory.Exists(destino) Then

            'Creamos o valor do nome dos recursos en disco
            Dim ar_destino As String = destino & DirectorySeparatorChar & nome_recurso

            'creamos o stream de escritura
            Dim fs_destino As FileStream

            ' New Byte(2048) gives 2049 bytes, because VB array bounds are inclusive.
            Dim bytes_temp As Byte() = New Byte(2048) {}
            Dim num_bytes_lidos As Integer

            Try
                fs_destino = New FileStream(ar_destino, System.IO.FileMode.Create)
                'lemos ata o final 
                Do
                    Try
                        ' A read error is treated as end of stream, so the copy stops with what
                        ' was already written.
                        num_bytes_lidos = stream_arquivo.Read(bytes_temp, 0, bytes_temp.Length)
                    Catch ex As Exception
                        num_bytes_lidos = 0
                    End Try

                    If num_bytes_lidos > 0 Then
                        fs_destino.Write(bytes_temp, 0, num_bytes_lidos)
                    Else
                        Exit Do
                    End If
                Loop

                'barramolle de escritura
                fs_destino.Flush()
                fs_destino.Close()
            Catch ex As Exception
                Try
                    ' On a write failure both streams are closed before returning False.
                    fs_destino.Close()
                Catch ex2 As Exception
                End Try
                stream_arquivo.Close()
                Return False
            End Try

            'pechamos o stream de entrada
        End If

        stream_arquivo.Flush()
        stream_arquivo.Close()

        Return True


    End Function

    ''' <summary>
    ''' Shows a coded message in the Windows default language and returns the dialog's result as a
    ''' MsgBoxResult.
    ''' </summary>
    Private Function mostrar_mensaxe(ByVal cod_mensaxe As String, Optional ByVal mostrar_en_barra_de_tareas As Boolean = False, Optional ByVal tipo_mensaxe As MsgBoxStyle = MsgBoxStyle.OkOnly) As MsgBoxResult
        Dim mens As New Form_mensaxe_idioma(cod_mensaxe, "titulo", idiomas.windows_default, mostrar_en_barra_de_tareas, tipo_mensaxe)
        Return mens.ShowDialog()
    End Function


    Private Function mostrar_un_mensaxe(ByVal mensaxe As String, Optional ByVal mostrar_en_barra_de_tareas As Boolean = False, Optional ByVal tipo_mensaxe As MsgBoxStyle = MsgBoxStyle.OkOnly) As MsgBoxResult
        ' Shows free text by overwriting the mensaxe of a dialog built with code "0".
        Dim mens As New Form_mensaxe_idioma("0", "titulo", idiomas.windows_default, mostrar_en_barra_de_tareas, MsgBoxStyle.OkOnly)

        mens.mensaxe = mensaxe
        Return mens.ShowDialog()
    End Function

    Private Function executar_arquivo(ByVal arquivo As String) As Boolean
        Try
            If File.Exists(arquivo) Then
                Dim dir_anterior As String
                ' Runs the executable from its own folder so relative paths inside it resolve
                ' there, then restores the previous current directory.
                Dim dir_actual As String = arquivo.Substring(0, arquivo.LastIndexOf(DirectorySeparatorChar))
                dir_anterior = Directory.GetCurrentDirectory()
                Directory.SetCurrentDirectory(dir_actual)
                Dim procecso2 As Process = Process.Start(arquivo)
                procecso2.PriorityClass = System.Diagnostics.ProcessPriorityClass.High

                ' Waits for the process to exit; a non-zero exit code, a missing file or any
                ' exception returns False.
                procecso2.WaitForExit()
                Directory.SetCurrentDirectory(dir_anterior)
                If procecso2.ExitCode <> 0 Then Return False
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    Private Function get_versions() As String()

        Dim assembly_actual As Assembly = Assembly.GetExecutingAssembly
        ' Reads the embedded versions.xml and returns the trimmed text of each child of its first
        ' node. It returns Nothing when the resource is missing or that node has no children.
        Dim recursos() As String = assembly_actual.GetManifestResourceNames
        Dim res() As String
        Dim nome_arquivo As String = ""


        If Not (recursos Is Nothing) Then

            For i As Integer = 0 To recursos.Length - 1

                If recursos(i).EndsWith(Me.C_ARQUIVO_VERSIONS) Then
                    nome_arquivo = recursos(i)
                    Exit For
                End If
            Next

        End If

        'Intentamos rescatar os recursos incrustados
        Dim stream_arquivo As Stream
        Try
            stream_arquivo = assembly_actual.GetManifestResourceStream(nome_arquivo)
        Catch ex As Exception
            stream_arquivo = Nothing
        End Try


        If Not (stream_arquivo Is Nothing) Then

            Dim doc_xml As New XmlDocument
            Dim i As Integer = 0
            doc_xml.Load(stream_arquivo)
            Dim el_root As XmlElement = doc_xml.FirstChild
            If el_root.ChildNodes.Count > 0 Then
                ReDim res(el_root.ChildNodes.Count - 1)

                For Each version As XmlElement In el_root

                    res(i) = version.InnerText.Trim
                    i += 1
                Next
            End If

            'barramolle de escritura
            stream_arquivo.Flush()
            stream_arquivo.Close()

        End If

        Return res


    End Function

    'sen tilde para poder facer matching
    Private Function eliminar_versions_antigas(ByVal versions() As String, ByVal versions_a_non_eliminar() As String) As Boolean
        ' Deletes root\version for each entry not in versions_a_non_eliminar, or for every entry
        ' when that list is Nothing. Failures are ignored and the result is always True.
        For Each version As String In versions
            If Not (versions_a_non_eliminar Is Nothing) Then

                If Array.IndexOf(versions_a_non_eliminar, version) = -1 Then
                    Try
                        Directory.Delete(Me.directorio_raiz_memorias & DirectorySeparatorChar & version, True)
                    Catch ex As Exception

                    End Try

                End If
            Else

                Try
                    Directory.Delete(Me.directorio_raiz_memorias & DirectorySeparatorChar & version, True)
                Catch ex As Exception

                End Try

            End If
        Next

        Return True


    End Function

    Private Function Set_actualizar_estado(ByVal arquivo As String, ByVal estado As Estado_Actualizacion) As Boolean
        Dim cont_actualizacion As String
        ' Writes the state as its number, then " | ", then the temporary path, for example
        ' "<state> | C:\Root\MemoriasTemp". estado_actual is updated first so later guards in
        ' actualizacion see the new state.
        cont_actualizacion = estado & " | " & Me.directorio_temporal
        Me.estado_actual = estado
        Return set_estado(arquivo, cont_actualizacion)
    End Function

    Private Function Get_actualizar_estado(ByVal arquivo As String) As Estado_Actualizacion
        Dim matriz_val() As String
        ' Parses the part before "|" as the state number; an unreadable file or text gives
        ' A_SEN_ESTADO.
        Dim cont_estado As String = get_estado(arquivo)
        Try
            matriz_val = cont_estado.Split("|"c)
            Return CType(Integer.Parse(matriz_val(0).Trim), Estado_Actualizacion)
        Catch ex As Exception
            Return Estado_Actualizacion.A_SEN_ESTADO
        End Try


    End Function

    Private Function Get_actualizar_temporal(ByVal arquivo As String) As String
        Dim matriz_val() As String
        ' Returns the trimmed part after "|", or "" when it is missing.
        Dim cont_estado As String = get_estado(arquivo)
        Try
            matriz_val = cont_estado.Split("|"c)
            Return matriz_val(1).Trim

        Catch ex As Exception

        End Try

        Return ""

    End Function

    'creamos un arquivo co elemento raiz version antigua
    Private Function Crear_Version_Old_XML(ByVal arquivo As String, ByVal oldVersion As String) As Boolean
        'comprobamos se existe
        If File.Exists(arquivo) Then

            ' An existing file is deleted first; failing to delete it returns False.
            Try
                File.Delete(arquivo)

            Catch ex As Exception
                Return False
            End Try
        End If

        'creamos o noso arquivo
        Try

            ' The document holds a single root element with the old version as its text.
            Dim docXml As New XmlDocument
            Dim elemXml As XmlElement = docXml.CreateElement("Version_Antigua")
            elemXml.InnerText = oldVersion
            docXml.AppendChild(elemXml)
            docXml.Save(arquivo)

        Catch ex As Exception
            Return False

        End Try

        Return True

    End Function


    'Buscar directorio memorias

    Private Sub Btn_busqueda_automatica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_busqueda_automatica.Click
        ' Creates a new search dialog on each click; the search thread updates its text with each
        ' file examined.
        Me.form_mensaxe = New Form_mensaxe_idioma("17", cargar_mensaxe("18", idiomas.windows_default), idiomas.windows_default, False, MsgBoxStyle.OkCancel)
        Me._mensaxe = cargar_mensaxe("17", idiomas.windows_default)
        Me.var_int_busqueda = ""

        ' The search runs on a background thread while the dialog stays modal.
        Dim thread_busqueda As New Thread(AddressOf Me.Buscar_Directorio_Memorias)
        thread_busqueda.Start()

        ' Cancelling aborts the search thread repeatedly until it is no longer alive.
        If Me.form_mensaxe.ShowDialog = DialogResult.Cancel Then

            Do
                thread_busqueda.Abort()
            Loop While thread_busqueda.IsAlive

        End If

        Me.form_mensaxe.Visible = False


        'ESPERAMOS A QUE FINALICE O THREAD
        Dim dir_atopado As String
        ' Waits for the search thread to end, reading its published result on each pass.
        Do
            dir_atopado = Thread.VolatileRead(Me.var_int_busqueda)


            If dir_atopado <> "" And thread_busqueda.IsAlive Then
                thread_busqueda.Abort()
            End If

        Loop While thread_busqueda.IsAlive

        ' The text box changes only when a folder was found.
        If dir_atopado <> "" Then Me.txt_destino.Text = dir_atopado

    End Sub

    'busca en todos los discos logicos un directorio que contenga un AppStart.config

    Private Sub Buscar_Directorio_Memorias()
        Dim directorio_buscado As String
        Try

            Dim directorio_raiz_usuario As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
            ' Searches every logical drive except those whose root ends with "a:\", stopping at
            ' the first drive that yields a match.
            Dim subdirs() As String = System.IO.Directory.GetLogicalDrives

            If Not (subdirs Is Nothing) Then
                For Each drive As String In subdirs
                    If Not (drive.ToLower.EndsWith("a:\")) Then

                        directorio_buscado = Buscar_Arquivo_AppStart(drive)
                        If directorio_buscado <> "" Then
                            ' Publishes the found folder for the waiting UI thread.
                            Thread.VolatileWrite(Me.var_int_busqueda, directorio_buscado)

                            Me.form_actualizando.DialogResult = Windows.Forms.DialogResult.OK
                            Exit For
                        End If


                    End If

                Next
            End If

            Thread.VolatileWrite(Me.var_int_busqueda, directorio_buscado)
            ' Closes the search dialog so ShowDialog in the click handler returns.
            Me.form_mensaxe.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            Thread.VolatileWrite(Me.var_int_busqueda, directorio_buscado)
            Me.form_mensaxe.DialogResult = Windows.Forms.DialogResult.OK
        End Try


    End Sub


    'Faise en funcion do feito de que a version actual teña un nome de directirio fixo co appstar

    Private Function Buscar_Arquivo_AppStart(ByVal directorio As String) As String
        ' Searches depth-first. The folder's own files are checked first, then each subfolder in
        ' turn, returning the first folder that holds a file ending in appstart.config. Exceptions
        ' such as access errors are swallowed, so that branch gives "".
        Dim resul As String = ""

        Try

            If Directory.Exists(directorio) Then

                Dim files() As String
                Dim dirs() As String

                files = Directory.GetFiles(directorio)
                dirs = Directory.GetDirectories(directorio)

                'Primero miramos os arquivos
                If Not (files Is Nothing) Then
                    For Each arquivo As String In files

                        ' Shows each file path being examined in the search dialog.
                        Me.form_mensaxe.mensaxe = Me._mensaxe & " " & arquivo

                        ' The match is case-insensitive and on the name suffix only.
                        If (arquivo.ToLower.EndsWith(Me.C_ARQUIVO_APP.ToLower)) Then
                            Return directorio

                        End If
                    Next
                End If


                'Se no directorio no que estamos nonestá nos outro
                If Not (dirs Is Nothing) Then
                    For Each subdir As String In dirs
                        resul = Buscar_Arquivo_AppStart(subdir)
                        If Not (resul = "") Then
                            Return resul
                        End If

                    Next

                End If

            End If

        Catch ex As Exception
        End Try

        Return resul

    End Function


End Class
