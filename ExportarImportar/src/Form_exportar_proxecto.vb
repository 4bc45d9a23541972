' Exports a loaded project folder to a single compressed .mem file. The constructor reads the
' project record from P_000001.mdb in the given folder, builds the paths of three subfolders and
' sets a checkbox for each, and the checkbox handlers keep the incluir array in step with those
' boxes. On Exportar the form checks the file name and target folder, then starts three threads
' that share the zip object and the progress window: one compresses, one watches for a cancel and
' cleans up, and one copies progress into the window. The export click blocks on the modal
' progress window and returns once it closes.
Imports System.IO
Imports Acceso_datos.Acceso_datos
Imports funciones.mensaxes_idiomas
Imports controles.Utilidades
Imports zip
Imports formulario_resx

Partial Public Class Form_exportar_proxecto
    Inherits form_resx

#Region "Variables proxecto"
    ''' <summary>
    ''' Starts as the process's current directory; a successful load replaces it with the project
    ''' folder, and Examinar or the text box replace it later.
    ''' </summary>
    Private path_directorio_a_exportar_proxecto As String = System.Environment.CurrentDirectory
    ''' <summary>
    ''' Fallback name, kept when the project record has an empty name.
    ''' </summary>
    Private nome_arquivo As String = "Proxecto1.mem"
    Private directorio_dialog As New System.Windows.Forms.FolderBrowserDialog
    Private nome_directorio_memoria As String = "01 Memoria"
    Private nome_directorio_direccion As String = "03 Direccion de obra"
    Private nome_directorio_documentos As String = "05 Documentos asociados"
    Private path_directorio_memoria As String = ""
    Private path_directorio_direccion As String = ""
    Private path_directorio_documentos As String = ""
    Private oConnexion_P As OleDb.OleDbConnection
    Private path_directorio_proxecto As String = ""
    ''' <summary>
    ''' Filled once by cargar_datos_proxecto and only read afterwards to build the file name and the
    ''' summary text.
    ''' </summary>
    Private proxecto As tipo_proxecto
    'funciona a partir de 0 tendo en conta calás carpetas nomé se van a comprimir. Para iso ao principio
    'recolliste o que está marcado no formulario
    Private incluir() As String = {path_directorio_direccion, path_directorio_documentos, path_directorio_memoria}
    ''' <summary>
    ''' Public result of the load in the constructor, so the caller can tell whether the project
    ''' record was read.
    ''' </summary>
    Public proxecto_cargado As Boolean
#End Region

#Region "Variables comprimir"
    ''' <summary>
    ''' One instance shared by the compress, cancel and progress threads; parar, parado, porcentaxe
    ''' and arquivo are the values they exchange.
    ''' </summary>
    Private zip As New zip.ZipUtil
    Private [extension] As String = ".mem"
#End Region

#Region "Variables form. barra"
    ''' <summary>
    ''' A single progress window reused for every export from this form, so its cancelar flag has to
    ''' be reset before each run.
    ''' </summary>
    Private form_barra As New Form_Barra_de_Progreso
    ''' <summary>
    ''' Upper bound 2 gives three slots: 0 compresses, 1 watches for a cancel, 2 updates the
    ''' progress window.
    ''' </summary>
    Private hilos(2) As System.Threading.Thread
#End Region

    ''' <summary>
    ''' Loading runs after InitializeComponent because it sets the checkboxes and text boxes that
    ''' the designer creates.
    ''' </summary>
    Public Sub New(ByVal path_proxecto As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        proxecto_cargado = cargar_datos_proxecto(path_proxecto)
    End Sub

#Region "Funciones do formulario"
    Private Sub btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancelar.Click
        Me.Close()
    End Sub

    Private Sub Form_exportar_proxecto_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Sets the form's DialogResult to Cancel once it has closed, whichever control closed it.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btn_Examinar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Examinar.Click
        ' A new dialog each time, opened at the current export folder; only an OK answer changes
        ' the path and the text box.
        directorio_dialog = New System.Windows.Forms.FolderBrowserDialog
        directorio_dialog.SelectedPath = path_directorio_a_exportar_proxecto
        If directorio_dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            path_directorio_a_exportar_proxecto = directorio_dialog.SelectedPath
            txt_Directorio.Text = path_directorio_a_exportar_proxecto
        End If
    End Sub

    'estas funciones realizan accions cando cambia o estado de chk_... tanto para comprimir
    'como para amosar no formulario se foi marcado ou non
    Private Sub chk_Memoria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Memoria.CheckedChanged
        ' An unchecked box stores its folder path in its slot of incluir, and a checked box
        ' empties the slot; the array then goes unchanged to zip.Comprimir.
        If chk_Memoria.Checked = False Then
            incluir(2) = path_directorio_memoria
        Else
            incluir(2) = ""
        End If

    End Sub
    Private Sub chk_dirObra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_dirObra.CheckedChanged
        If chk_dirObra.Checked = False Then
            incluir(0) = path_directorio_direccion
        Else
            incluir(0) = ""
        End If
    End Sub
    Private Sub chk_docAsociados_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_docAsociados.CheckedChanged
        If chk_docAsociados.Checked = False Then
            incluir(1) = path_directorio_documentos
        Else
            incluir(1) = ""
        End If
    End Sub
    ''' <summary>
    ''' When P_000001.mdb is missing, no branch assigns the result, so the function returns False
    ''' and leaves every field and checkbox as it was.
    ''' </summary>
    Private Function cargar_datos_proxecto(ByVal path_proxecto As String) As Boolean
        Dim xconsulta As String = "SELECT * FROM Datos_Proyecto"
        Dim oAcceso_datos As New Acceso_datos.Acceso_datos()
        Dim DataSet_proxecto As DataSet
        Dim err_bd As String

        If File.Exists(path_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb") = True Then
            path_directorio_proxecto = path_proxecto
            path_directorio_a_exportar_proxecto = path_proxecto
            oConnexion_P = New OleDb.OleDbConnection _
                ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & path_directorio_proxecto & Path.DirectorySeparatorChar & "P_000001.mdb")
            oAcceso_datos.conexion = oConnexion_P
            ' The query reports failure through err_bd, and only an empty value counts as success;
            ' the connection is closed at once because the values are then read from the DataSet.
            DataSet_proxecto = oAcceso_datos.ejecuta_consulta(xconsulta, err_bd)
            oAcceso_datos.cerrar_conexion()
            If err_bd = "" Then
                Try
                    ' Only the first row is read. Any exception while reading it, such as a table
                    ' with no rows, makes the load return False before the folder paths are built.
                    proxecto.nome_proxecto = funciones.funciones.PonCominhasNoFormulario(DataSet_proxecto.Tables(0).Rows(0).Item("nombre_proy"))
                    proxecto.data = DataSet_proxecto.Tables(0).Rows(0).Item("fecha")
                    proxecto.descripcion = funciones.funciones.PonCominhasNoFormulario(DataSet_proxecto.Tables(0).Rows(0).Item("descripcion"))
                    proxecto.direccion = funciones.funciones.PonCominhasNoFormulario(DataSet_proxecto.Tables(0).Rows(0).Item("direccion"))
                    proxecto.municipio = funciones.funciones.PonCominhasNoFormulario(DataSet_proxecto.Tables(0).Rows(0).Item("municipio"))
                    proxecto.num_plantas = DataSet_proxecto.Tables(0).Rows(0).Item("num_plantas")
                    proxecto.num_sotanos = DataSet_proxecto.Tables(0).Rows(0).Item("num_sotanos")
                    proxecto.provincia = funciones.funciones.PonCominhasNoFormulario(DataSet_proxecto.Tables(0).Rows(0).Item("provincia"))
                    proxecto.ruta_proxecto = DataSet_proxecto.Tables(0).Rows(0).Item("ruta_proyecto")
                    proxecto.tipo_edificio = DataSet_proxecto.Tables(0).Rows(0).Item("tipo_edificio")
                    proxecto.num_direccion = DataSet_proxecto.Tables(0).Rows(0).Item("numero_direccion")
                Catch ex As Exception
                    cargar_datos_proxecto = False
                    Exit Function
                End Try
                ' The paths must be set before the checkboxes below, because changing Checked
                ' fires the CheckedChanged handlers, which copy these paths into incluir.
                path_directorio_direccion = path_directorio_proxecto & Path.DirectorySeparatorChar & nome_directorio_direccion
                path_directorio_documentos = path_directorio_proxecto & Path.DirectorySeparatorChar & nome_directorio_documentos
                path_directorio_memoria = path_directorio_proxecto & Path.DirectorySeparatorChar & nome_directorio_memoria

                ' A missing subfolder disables its box and leaves it unchecked, so the user can't
                ' select something that does not exist.
                If Directory.Exists(path_directorio_direccion) Then
                    chk_dirObra.Enabled = True
                    chk_dirObra.Checked = True
                Else
                    chk_dirObra.Enabled = False
                    chk_dirObra.Checked = False
                End If
                If Directory.Exists(path_directorio_documentos) Then
                    chk_docAsociados.Enabled = True
                    chk_docAsociados.Checked = True
                Else
                    chk_docAsociados.Enabled = False
                    chk_docAsociados.Checked = False
                End If
                If Directory.Exists(path_directorio_memoria) Then
                    chk_Memoria.Enabled = True
                    chk_Memoria.Checked = True
                Else
                    chk_Memoria.Enabled = False
                    chk_Memoria.Checked = False
                End If
                ' For example, a project named Casa gives Casa.mem; an empty name keeps
                ' Proxecto1.mem.
                If proxecto.nome_proxecto <> "" Then
                    nome_arquivo = proxecto.nome_proxecto & [extension]
                End If
                txt_Arquivo.Text = nome_arquivo
                txt_Directorio.Text = path_directorio_a_exportar_proxecto
                cargar_datos_proxecto = True
            Else
                cargar_datos_proxecto = False
            End If
        End If
    End Function
    Public Sub cargar_datos_proxecto_no_formulario()
        ' An upper bound of 5 gives six lines, one for each labelled field below.
        Dim lineas_texbox(5) As String
        Me.txt_datos_proxecto.ReadOnly = False
        ' Each line is the text returned by mostrar_mensaje for a message number, then a space and
        ' the field value; if the load failed, the values are empty and only the labels show.
        lineas_texbox(0) = _
            mostrar_mensaje(105, False, MsgBoxStyle.Information, "") & " " & proxecto.nome_proxecto
        lineas_texbox(1) = _
            mostrar_mensaje(106, False, MsgBoxStyle.Information, "") & " " & proxecto.descripcion
        lineas_texbox(2) = _
            mostrar_mensaje(107, False, MsgBoxStyle.Information, "") & " " & proxecto.data
        lineas_texbox(3) = _
            mostrar_mensaje(108, False, MsgBoxStyle.Information, "") & " " & proxecto.provincia
        lineas_texbox(4) = _
            mostrar_mensaje(109, False, MsgBoxStyle.Information, "") & " " & proxecto.municipio
        lineas_texbox(5) = _
            mostrar_mensaje(110, False, MsgBoxStyle.Information, "") & " " & proxecto.ruta_proxecto
        Me.txt_datos_proxecto.Lines = lineas_texbox
        Me.txt_datos_proxecto.ReadOnly = True
    End Sub
    'accede a zip e comprime o proxecto
    Private Sub comprimir()
        Try
            ' Runs on hilos(0). Any exception shows message 0 and ends the thread, which
            ' formularioZip takes as the end of compression.
            zip.Comprimir(path_directorio_proxecto, incluir, nome_arquivo, path_directorio_a_exportar_proxecto, False, True, True)
        Catch ex As Exception
            mostrar_mensaje(0, True, MsgBoxStyle.Information, "")
        End Try
    End Sub
    'funcion para cancelar, enviada a un thread
    Private Sub cancelar()
        ' Runs on hilos(1) and polls without pausing until the progress window reports a cancel or
        ' zip.parar becomes set.
        While True
            If form_barra.cancelar = True Then
                ' The progress thread is stopped first so it no longer invokes into the window
                ' that is about to close.
                If hilos(2).IsAlive = True Then hilos(2).Abort()
                form_barra.lbl_arquivo.Text = _
                mostrar_mensaje(104, False, MsgBoxStyle.Information, "")
                ' Keep asking the compressor to stop until it reports parado or has ended, and only
                ' then abort its thread.
                While True
                    zip.parar = True
                    If zip.parado = True Or hilos(0).IsAlive = False Then Exit While
                End While
                If hilos(0).IsAlive = True Then hilos(0).Abort()
                ' Partial output left by the stopped compressor is removed, and a failed delete is
                ' ignored so the window still closes.
                If File.Exists(zip.arquivo_ruta) = True Then
                    Try
                        File.Delete(zip.arquivo_ruta)
                    Catch ex As Exception
                    End Try
                End If
                If File.Exists(zip.arquivo_zip) = True Then
                    Try
                        File.Delete(zip.arquivo_zip)
                    Catch ex As Exception
                    End Try
                End If
                ' Clearing parar here lets the next export start with the compressor free to run.
                zip.parar = False
                form_barra.Close()
                Exit While
            Else
                If zip.parar = True Then
                    ' While it runs, formularioZip closes the window once the compressor has stopped.
                    If hilos(2).IsAlive = False Then form_barra.Close()
                    Exit While
                End If
            End If
        End While

    End Sub
    'función que enviamolas a un thread e que acceden as propiedades da clase zip para actualizar os datos
    'do formulario
    Private Sub formularioZip()
        ' Wait for the progress window to be shown, then copy the percentage and current file into
        ' it until hilos(0) ends. The window is only touched on its own thread.
        While form_barra.IsHandleCreated = False
            System.Threading.Thread.Sleep(10)
        End While
        ' Copies progress every 50 ms for as long as the compress thread is alive, through Invoke
        ' so the controls are touched on their own thread.
        While hilos(0).IsAlive = True
            form_barra.Invoke(New MethodInvoker(AddressOf mostrar_progreso))
            System.Threading.Thread.Sleep(50)
        End While
        ' Once compression is over, no cancel can be needed, so the watcher thread is stopped.
        If hilos(1).IsAlive = True Then hilos(1).Abort()
        ' A modal window ends through its DialogResult: Mono drops a Close while another modal window (the start's splash) is over it.
        form_barra.Invoke(New MethodInvoker(Sub() form_barra.DialogResult = DialogResult.OK))
    End Sub
    Private Sub mostrar_progreso()
        ' Called through Invoke on the window's thread, and reads the values the compress thread
        ' keeps updating.
        form_barra.setPorcentaxe(zip.porcentaxe)
        form_barra.setNomeArquivo(zip.arquivo)
    End Sub
    'ao pulsar sobre o botón de formulario
    Private Sub btn_Exportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exportar.Click
        'if necesarios para o correcto funcionamento do aplicativo nas diferentes situacións en que pode atoparse
        If chk_Memoria.Enabled Or chk_docAsociados.Enabled Or chk_dirObra.Enabled = True Then
            ' At least one box is enabled here, but the export still needs at least one of them
            ' checked.
            If chk_Memoria.Checked = False And chk_docAsociados.Checked = False And chk_dirObra.Checked = False Then
                mostrar_mensaje(136, True)
                Exit Sub
            End If
            If txt_Arquivo.Text = "" Then
                mostrar_mensaje(133, True)
                Exit Sub
            End If
            ' Only an existing folder is accepted, and the typed folder replaces any path chosen
            ' earlier.
            If System.IO.Directory.Exists(txt_Directorio.Text) = False Then
                mostrar_mensaje(134, True)
                Exit Sub
            Else
                path_directorio_a_exportar_proxecto = txt_Directorio.Text
            End If
            ' The import reads only names ending in .mem.
            If Not txt_Arquivo.Text.EndsWith([extension]) Then txt_Arquivo.Text &= [extension]
            'chequeamos que o arquivo non esté xa creado
            If File.Exists(path_directorio_a_exportar_proxecto & Path.DirectorySeparatorChar & txt_Arquivo.Text) Then
                If Idiomas.IdiomasUtilidades.MsgBox_mensaxe("145", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), MsgBoxStyle.YesNo, "", False) = MsgBoxResult.Ok Then
                Else
                    Exit Sub
                End If
            End If
            ' nome_arquivo is taken exactly as typed, as the existence check above reads it.
            nome_arquivo = txt_Arquivo.Text
            ' hilos(1) watches the progress window's Cancelar and zip.parar, so a cancel left set by
            ' an earlier export is cleared first.
            zip.parar = False
            form_barra.cancelar = False
            ' All three threads are started before the window is shown, and formularioZip waits
            ' for the window's handle before it touches it.
            hilos(0) = New System.Threading.Thread(AddressOf comprimir)
            hilos(1) = New System.Threading.Thread(AddressOf cancelar)
            hilos(2) = New System.Threading.Thread(AddressOf formularioZip)
            hilos(0).Start()
            hilos(1).Start()
            hilos(2).Start()
            form_barra.ProgressBar1.Minimum = 0
            form_barra.formulario_padre = Me
            form_barra.add_dir_idiomas(dir_idiomas)
            form_barra.cargar_idioma(idioma)
            ' Blocks this thread until the window closes, either through the DialogResult that
            ' formularioZip sets or through Close from cancelar. Message 144 then follows in both
            ' cases.
            form_barra.ShowDialog()
            mostrar_mensaje(144, False, MsgBoxStyle.Information, "")
        Else
            'mensaxe de error
            MsgBox("err", MsgBoxStyle.Critical, "mensaje de error")
        End If

    End Sub

    'ao cargar o formulario engade cada treito de texto ao formulario
    Private Sub Form_exportar_proxecto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs after the constructor has filled proxecto, so the summary can be built here;
        ' the compressor is given the language settings first.
        zip.add_idioma(dir_idiomas, idioma)
        cargar_datos_proxecto_no_formulario()
    End Sub

#End Region

    ' datos do proxecto cargado
    Private Structure tipo_proxecto
        ''' <summary>
        ''' All members are strings, so the date and the numeric columns are converted on assignment
        ''' from the database row.
        ''' </summary>
        Public nome_proxecto As String
        Public descripcion As String
        Public data As String
        Public num_plantas As String
        Public num_sotanos As String
        Public direccion As String
        Public municipio As String
        Public provincia As String
        Public ruta_proxecto As String
        Public num_direccion As String
        Public tipo_edificio As String
    End Structure
End Class
