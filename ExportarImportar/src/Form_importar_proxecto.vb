' Imports a project packed in a .mem archive into a chosen folder. The browse buttons fill the
' file and folder boxes, and Importar checks both before starting three threads: one unpacks, one
' copies progress into a modal progress window, and one waits for that window's cancel button. All
' three share the zip object and the abortar flag. When the window closes, the click handler
' either reports that the project folder already exists or, if nothing was cancelled, stores the
' unpacked folder in ruta_proxecto and whether it holds P_000001.mdb in importacion_hecha.
Imports System.IO
Imports System.Threading

Partial Public Class Form_importar_proxecto
    Inherits formulario_resx.form_resx
    Private path_directorio_a_importar_proxecto As String
    Private nome_arquivo As String = ""
    Private arquivo_dialog As OpenFileDialog
    Private directorio_dialog As FolderBrowserDialog
    Private path_directorio_proxecto As String = ""
    ''' <summary>
    ''' Shared by the three threads and kept across imports, so its parar and flag_continuar must be
    ''' put back after each run, as cancelar and btn_Importar_Click do.
    ''' </summary>
    Private zip As New zip.ZipUtil

    Private extension As String = ".mem"
    ''' <summary>
    ''' Replaced at each import because cancelar disposes the previous window.
    ''' </summary>
    Private form_barra As New Form_Barra_de_Progreso
    ''' <summary>
    ''' The bound of 2 gives three slots: 0 unpacks, 1 feeds the progress window, 2 watches for
    ''' cancel.
    ''' </summary>
    Private hilos(2) As Thread

    Public importacion_hecha As Boolean = False
    Public ruta_proxecto As String = ""

    Private abortar As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler btn_Importar.Click, AddressOf btn_Importar_Click
    End Sub

    Private Sub btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Public Property Arquivo_mem() As String
        Get
            Return txt_Arquivo.Text
        End Get
        Set(ByVal Value As String)
            txt_Arquivo.Text = Value
            If Value <> "" Then
                ' Keeps only the folder part, so "C:\obras\casa.mem" gives "C:\obras". The value
                ' must contain a separator, or LastIndexOf returns -1 and Substring throws.
                path_directorio_proxecto = Value.Substring(0, Value.LastIndexOf(System.IO.Path.DirectorySeparatorChar))
            End If
        End Set
    End Property

    Private Structure tipo_proxecto
        Dim nome_proxecto As String
        Dim descripcion As String
        Dim data As String
        Dim num_plantas As String
        Dim num_sotanos As String
        Dim direccion As String
        Dim municipio As String
        Dim provincia As String
        Dim ruta_proxecto As String
        Dim num_direccion As String
        Dim tipo_edificio As String
    End Structure

    Private Sub Form_importar_proxecto_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Runs on every close, so callers read importacion_hecha and ruta_proxecto rather than the
        ' DialogResult.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btn_Examinar_Directorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Examinar_Directorio.Click
        directorio_dialog = New FolderBrowserDialog
        directorio_dialog.SelectedPath = path_directorio_a_importar_proxecto
        If directorio_dialog.ShowDialog() = DialogResult.OK Then
            path_directorio_a_importar_proxecto = directorio_dialog.SelectedPath
            ' Drops a trailing separator, so "/home/obras/" becomes "/home/obras".
            If path_directorio_a_importar_proxecto.EndsWith(System.IO.Path.DirectorySeparatorChar) Then path_directorio_a_importar_proxecto = path_directorio_a_importar_proxecto.Substring(0, path_directorio_a_importar_proxecto.Length - 1)
            txt_Directorio.Text = path_directorio_a_importar_proxecto
        End If
    End Sub

    Private Sub cancelar()
        While True
            If form_barra.cancelar Then
                ' Set before stopping the unpacker, so the exception filter in descomprimir lets
                ' errors caused by the stop pass without a message.
                abortar = True
                Do
                    zip.parar = True
                Loop While Not zip.parado

                If hilos(0).IsAlive Then hilos(0).Abort()

                ' Reset because the same zip object serves the next import, which would otherwise
                ' stop at once.
                zip.parar = False

                If hilos(1).IsAlive Then hilos(1).Abort()

                ' Removes whatever the cancelled run had already unpacked.
                If zip.directorio_destino <> "" Then Directory.Delete(zip.directorio_destino, True)

                Exit While
            End If
        End While

        Try
            form_barra.Dispose()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub descomprimir()
        Try
            ' Runs on hilos(0). It blocks until the unpacker finishes, is stopped through parar,
            ' or is aborted.
            zip.Descomprimir(path_directorio_a_importar_proxecto, nome_arquivo, False, False, True)
        Catch ex As Exception When Not abortar
            ' An archive that can't be read is told, and the import doesn't open what it left.
            abortar = True
            mostrar_mensaje(123, True, MsgBoxStyle.Exclamation, " " & nome_arquivo)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the unpacker's progress into the progress window until it ends, or until it waits
    ''' because the project's folder already stands in the destination, and then closes the window.
    ''' </summary>
    Private Sub formularioZip()
        ' Invoke needs the window's handle, and ShowDialog on the UI thread may not have created
        ' it yet.
        While Not form_barra.IsHandleCreated
            Thread.Sleep(10)
        End While
        ' Ends when the unpacker thread finishes or when the unpacker clears flag_continuar
        ' because the project folder already exists.
        While hilos(0).IsAlive And zip.flag_continuar
            form_barra.Invoke(New MethodInvoker(AddressOf mostrar_progreso))
            Thread.Sleep(50)
        End While
        ' A modal window ends through its DialogResult: Mono drops a Close while another modal window (the start's splash) is over it.
        form_barra.Invoke(New MethodInvoker(Sub() form_barra.DialogResult = DialogResult.OK))
    End Sub

    Private Sub mostrar_progreso()
        form_barra.setPorcentaxe(zip.porcentaxe)
        form_barra.setNomeArquivo(zip.arquivo)
    End Sub

    ''' <summary>
    ''' Unpacks the chosen .mem file into the chosen folder: the unpacker runs on hilos(0), the
    ''' progress window is fed from hilos(1) and cancelar watches its button on hilos(2). The
    ''' project's folder is left in ruta_proxecto for the caller to open.
    ''' </summary>
    Private Sub btn_Importar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        nome_arquivo = txt_Arquivo.Text
        path_directorio_a_importar_proxecto = txt_Directorio.Text
        If Not arquivo_correcto(nome_arquivo) Then
            mostrar_mensaje(123, True, MsgBoxStyle.Exclamation, " " & nome_arquivo)
            Exit Sub
        End If
        If Not directorio_correcto(path_directorio_a_importar_proxecto) Then
            mostrar_mensaje(9, True, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        abortar = False
        form_barra = New Form_Barra_de_Progreso
        form_barra.Text = mostrar_mensaje("importando_proxecto", False, MsgBoxStyle.Information, "")
        hilos(0) = New Thread(AddressOf descomprimir)
        hilos(1) = New Thread(AddressOf formularioZip)
        hilos(2) = New Thread(AddressOf cancelar)
        hilos(0).Start()
        hilos(1).Start()
        hilos(2).Start()
        form_barra.ShowDialog()
        ' Without a cancel, the watcher is still looping, so it is ended here.
        If hilos(2).IsAlive Then hilos(2).Abort()

        If Not zip.flag_continuar Then
            ' Nothing is written over a project that is already there.
            zip.parar = True
            ' Waits for the unpacker to obey parar before flag_continuar is reset, so the next run
            ' starts clear.
            hilos(0).Join()
            zip.flag_continuar = True
            mostrar_mensaje(6, True, MsgBoxStyle.Exclamation)
        ElseIf Not abortar Then
            hilos(0).Join()
            ruta_proxecto = zip.directorio_destino
            ' The separator is added because existe_P_000001 appends the file name directly to the
            ' folder.
            importacion_hecha = existe_P_000001(ruta_proxecto & Path.DirectorySeparatorChar)
            Me.Close()
        End If
    End Sub

    Private Sub btn_Examinar_Arquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Examinar_Arquivo.Click
        arquivo_dialog = New OpenFileDialog
        arquivo_dialog.Filter = "Proxectos de memoria (*.mem)|*.mem"

        arquivo_dialog.ShowReadOnly = False
        ' Puts the process's current directory back after the dialog closes.
        arquivo_dialog.RestoreDirectory = True
        arquivo_dialog.InitialDirectory = path_directorio_a_importar_proxecto

        If arquivo_dialog.ShowDialog() = DialogResult.OK Then
            If arquivo_dialog.FileName.Length > 0 Then
                Dim path_arquivo As String = arquivo_dialog.FileName
                path_directorio_proxecto = path_arquivo.Substring(0, path_arquivo.LastIndexOf(System.IO.Path.DirectorySeparatorChar))
                txt_Arquivo.Text = path_arquivo
            End If
        End If
    End Sub

    Private Function directorio_correcto(ByVal dir As String) As Boolean
        If Directory.Exists(dir) Then
            ' Walks from the root down to the chosen folder: "C:\obras\casa" gives "C:\",
            ' "C:\obras\" and "C:\obras\casa\". On Unix, "/home/x" splits with an empty first
            ' part, which becomes "/".
            Dim directorios() As String = dir.Split(System.IO.Path.DirectorySeparatorChar)

            If (directorios.Length > 0) Then
                directorios(0) = directorios(0) + System.IO.Path.DirectorySeparatorChar
            End If

            Dim arquivos() As String
            For indice_directorio As Integer = 0 To directorios.Length - 1
                If indice_directorio > 0 Then
                    directorios(indice_directorio) = directorios(indice_directorio - 1) + directorios(indice_directorio) + System.IO.Path.DirectorySeparatorChar
                End If

                arquivos = Directory.GetFiles(directorios(indice_directorio))

                For indice_arquivo As Integer = 0 To arquivos.Length - 1
                    ' A folder on that path that holds a file ending in P_000001.mdb is taken to
                    ' be a project, and importing inside it is refused.
                    If arquivos(indice_arquivo).EndsWith("P_000001.mdb") Then
                        Return False
                    End If
                Next
            Next
            Return True
        Else
            Return False
        End If
    End Function

    Private Function existe_P_000001(ByVal dir As String) As Boolean
        If Directory.Exists(dir) Then
            ' dir must already end in a separator.
            If File.Exists(dir + "P_000001.mdb") Then
                Return True
            End If
        End If
        Return False
    End Function

    Private Function arquivo_correcto(ByVal arq As String) As Boolean
        If File.Exists(arq) Then
            ' The comparison is case-sensitive, so "casa.MEM" is rejected.
            If arq.EndsWith(extension) Then
                Return True
            End If
        End If

        Return False
    End Function

    Private Sub btn_pechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_pechar.Click
        Me.Close()
    End Sub

    Private Sub Form_importar_proxecto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs at load, before any Importar click can start the unpacker.
        zip.add_idioma(dir_idiomas, idioma)
    End Sub
End Class
