' Packs a directory tree into a zip archive and restores it, carrying the folder layout in a small
' text manifest. The manifest is written into the source folder, zipped with the files, and read
' back first on extraction. Comprimir walks the tree with getSubdirectories and getDirectoryFiles
' and drops paths that match filtrar_ficheros prefixes. It then streams each file into a
' ZipOutputStream, setting a CRC before each entry. Descomprimir makes two passes over the
' archive: the first extracts only manifest candidates and recreates the folders, the second
' writes the remaining entries under the target folder. Public flag fields are polled inside
' loops, so another thread can show progress, stop the work, or answer overwrite prompts while
' these methods run.
Imports System.IO
Imports ICSharpCode.SharpZipLib.Checksum
Imports ICSharpCode.SharpZipLib.Zip

Imports Idiomas

''' <summary>
''' Every method shares the fields below, and each run resets some of them at its start, so two runs
''' at once on one instance would overwrite each other's flags and counters.
''' </summary>
Public Class ZipUtil

    ''' <summary>
    ''' Written as the first line of the manifest; Descomprimir keeps only an extracted candidate
    ''' whose first line equals this text exactly.
    ''' </summary>
    Private clave_ruta As String = "Este arquivo conten as rutas dos directorios"
    ''' <summary>
    ''' Parent folder of the compressed directory, with its trailing separator; set by Comprimir and
    ''' written to the manifest, then read back by Descomprimir to cut that prefix from stored
    ''' paths.
    ''' </summary>
    Private dir_raiz As String = ""
    ''' <summary>
    ''' Base name of the manifest file; Comprimir appends "s" to it until the name is free, and
    ''' Descomprimir treats any entry whose file name contains this text as a manifest candidate.
    ''' </summary>
    Private nom_fich_ruta As String = "ruta"

    ''' <summary>
    ''' Status flags a caller can poll: comprimindo is True while Comprimir runs, descomprimindo
    ''' while Descomprimir writes real files in its second pass.
    ''' </summary>
    Public comprimindo As Boolean = False
    Public descomprimindo As Boolean = False
    ''' <summary>
    ''' Progress from 0 to 100, updated only when the progressBar argument is True.
    ''' </summary>
    Public porcentaxe As Integer

    ''' <summary>
    ''' arquivo names the file being processed, for display; arquivo_ruta is the manifest path,
    ''' which the Comprimir overload deletes on a finished or stopped run.
    ''' </summary>
    Public arquivo_zip, arquivo, arquivo_ruta, tempo As String
    ''' <summary>
    ''' Total bytes used for progress: getTamDir's result when compressing, the size line of the
    ''' manifest when extracting.
    ''' </summary>
    Private tam_arquivos As Integer
    Private filtro() As String

    ''' <summary>
    ''' parar is the stop request checked inside loops; parado is set to True when a run ends
    ''' because of it, and Descomprimir also sets it when it completes.
    ''' </summary>
    Public parar As Boolean = False
    Public parado As Boolean = False

    ''' <summary>
    ''' Set by Descomprimir to the folder the archive will recreate; if that folder already exists,
    ''' flag_continuar is cleared and Descomprimir waits until another thread sets it back or sets
    ''' parar.
    ''' </summary>
    Public directorio_destino As String
    Public existe_directorio_destino As Boolean = False
    Public flag_continuar As Boolean = True
    ''' <summary>
    ''' Overwrite handshake: Descomprimir sets esperando and spins until it is cleared; the
    ''' responder may set saltar_arquivo to skip that one entry, si_a_todo to stop asking for later
    ''' ones, or parar to abort.
    ''' </summary>
    Public esperando As Boolean = False
    Public saltar_arquivo As Boolean = False
    Public si_a_todo As Boolean = False

    Private dir_idiomas As String = ""
    Private idioma As String = ""
    Private fichero_resx As String


    ''' <summary>
    ''' Stores the language folder and name; the name also picks the message language in getTamDir,
    ''' where "galego" in any letter case selects Galician and anything else Spanish. The resx path
    ''' joins the folder with the platform separator, but its fixed tail uses backslashes.
    ''' </summary>
    Public Sub add_idioma(ByVal dir_idiomas As String, ByVal idioma As String)
        Me.dir_idiomas = dir_idiomas
        Me.idioma = idioma

        fichero_resx = Me.dir_idiomas & System.IO.Path.DirectorySeparatorChar & Me.idioma & "\mensajes\mensajes.resx"
    End Sub

    ''' <summary>
    ''' Compresses a folder. If directorio exists and incluir_dir is True, the manifest is written
    ''' inside it first, so the file listing picks it up and it travels in the archive; the overload
    ''' below deletes it afterwards. If directorio is empty, filtro is used as the list of files to
    ''' pack instead of as exclusions.
    ''' </summary>
    Public Sub Comprimir(ByVal directorio As String, ByVal filtro() As String, ByVal zipFic As String, ByVal dir_destino As String, _
                         Optional ByVal crearAuto As Boolean = True, Optional ByVal incluir_dir As Boolean = True, Optional ByVal progressBar As Boolean = False)

        Dim n As Integer
        Dim ficheros() As String = Nothing

        Me.parar = False : Me.parado = False
        comprimindo = True
        ' Only recorded for callers; the overload builds its own output path from the same parts.
        arquivo_zip = dir_destino & System.IO.Path.DirectorySeparatorChar & zipFic

        Me.filtro = filtro

        ' Without an existing source folder there is no tree to describe, so no manifest is
        ' written.
        If System.IO.Directory.Exists(directorio) = False Then
            incluir_dir = False
        End If

        If System.IO.Directory.Exists(dir_destino) = False And dir_destino <> "" Then
            System.IO.Directory.CreateDirectory(dir_destino)
        End If

        If incluir_dir = True Then
            arquivo_ruta = directorio & System.IO.Path.DirectorySeparatorChar & nom_fich_ruta

            ' Appends "s" to the manifest name while a file of that name is already in the folder,
            ' so "ruta" becomes "rutas", "rutass" and so on; after 20 tries it returns without
            ' compressing. GetFiles returns paths built from directorio as passed, so the
            ' comparison matches.
            n = 0
            While Array.IndexOf(System.IO.Directory.GetFiles(directorio), arquivo_ruta) > -1
                arquivo_ruta += "s" : n += 1
                If n = 20 Then Exit Sub
            End While

            ' Measured before the manifest exists, so the manifest's own bytes are not in the
            ' total. A Cancel in getTamDir's error dialog sets parar, which the folder loop below
            ' acts on.
            tam_arquivos = getTamDir(directorio)


            Dim dir As String
            Dim fh As New IO.StreamWriter(arquivo_ruta)
            Dim directorios_t() As String = Nothing
            Dim numero_directorios As Integer

            ' getSubdirectories seeds the list with directorio itself, so the manifest always
            ' lists the root unless a filter removes it.
            getSubdirectories(directorio, directorios_t)
            directorios_t = filtrar_ficheros(directorios_t, filtro)
            If Not directorios_t Is Nothing Then numero_directorios = directorios_t.Length

            ' Manifest layout, one item per line: the key, the root, the folder name relative to
            ' the root, the manifest path relative to the root, the total size, then one full
            ' folder path per line. Descomprimir reads them in this order.
            fh.Write(clave_ruta) : fh.Write(fh.NewLine)

            ' Example: "C:\datos\proxecto" gives dir_raiz "C:\datos\", the folder line "proxecto"
            ' and the manifest line "proxecto\ruta". A path with no separator gives an empty root.
            dir_raiz = directorio.Substring(0, directorio.LastIndexOf(System.IO.Path.DirectorySeparatorChar) + 1)

            fh.Write(dir_raiz)
            fh.Write(fh.NewLine)

            dir = directorio.Substring(dir_raiz.Length)

            fh.Write(dir)
            fh.Write(fh.NewLine)

            fh.Write(arquivo_ruta.Substring(dir_raiz.Length))
            fh.Write(fh.NewLine)

            fh.Write(tam_arquivos)
            fh.Write(fh.NewLine)

            ' A stop here deletes the half-written manifest and returns before any archive is
            ' created.
            For i As Integer = 0 To numero_directorios - 1
                If Me.parar = True Then
                    fh.Close()
                    IO.File.Delete(arquivo_ruta)
                    Me.parado = True
                    comprimindo = False
                    Exit Sub
                Else
                    fh.Write(directorios_t(i))
                    fh.Write(fh.NewLine)
                End If
            Next

            fh.Close()

        End If

        If directorio = "" Then
            ficheros = filtro

        Else
            ' Each folder's files come before those of its subfolders, depth first; the manifest
            ' is included because it now sits in directorio.
            getDirectoryFiles(directorio, ficheros) ' obxeter ruta (default), nome de ficheiro ou directorio
            If Not filtro Is Nothing Then
                ficheros = filtrar_ficheros(ficheros, filtro)
            End If

        End If

        ' A tree with no files, or one where every file is filtered out, yields Nothing, and no
        ' archive is created.
        If Not ficheros Is Nothing Then
            Comprimir(ficheros, zipFic, dir_destino, crearAuto, progressBar)
        End If

        comprimindo = False


    End Sub

    ''' <summary>
    ''' Obtener o tamaño dunha ruta, que pode ser un ficheiro ou un directorio
    ''' </summary>
    Public Function getTamDir(ByVal dir As String, Optional ByVal filtro() As String = Nothing) As Integer

        'Esta función obtiene o tamaño entero, dun ficheiro ou de todos os ficheiros que hai dentro dun directorio
        'tamén lle pasamos como parámetro o filtro, para obtener o tamaño dos ficheiros que van a ser copiados
        'nos directorios ou non

        Dim ficheiros() As String = Nothing
        Dim tam As Integer = 0
        Dim lingua As IdiomasUtilidades.Idiomas = If(LCase(idioma) = "galego", IdiomasUtilidades.Idiomas.galego, IdiomasUtilidades.Idiomas.espanol)

        ' The whole tree is listed and filtered before the stop check, so a stop that was already
        ' requested still costs the listing.
        getDirectoryFiles(dir, ficheiros)
        ficheiros = filtrar_ficheros(ficheiros, filtro)


        If parar = True Then
            Return 0
        End If

        ' Only an existing folder is summed; any other path returns 0.
        If System.IO.Directory.Exists(dir) AndAlso Not ficheiros Is Nothing Then
            For i As Integer = 0 To ficheiros.Length - 1
                Try
                    Dim fs As System.IO.FileStream
                    fs = System.IO.File.OpenRead(ficheiros(i))
                    ' Each file adds its length minus one, so files of 100 and 50 bytes give 148.
                    ' The sum stops at Integer.MaxValue.
                    tam = CInt(Math.Min(tam + (fs.Length - 1), Integer.MaxValue))
                    fs.Close()
                Catch excepcion As Exception
                    ' When a file cannot be opened, OK retries the same file by stepping i back,
                    ' as often as the user chooses. Cancel sets parar, which the callers' loops
                    ' act on, while this loop carries on with the remaining files.
                    Dim f As New Idiomas.Form_mensaxe(IdiomasUtilidades.cargar_mensaxe(123, lingua) & " " & ficheiros(i) & IdiomasUtilidades.cargar_mensaxe(124, lingua), "&Aceptar", "&Cancelar", "", MsgBoxStyle.DefaultButton2)
                    If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        i -= 1
                    Else
                        parar = True
                    End If

                End Try
            Next
        End If

        Return tam

    End Function

    ''' <summary>
    ''' Strips everything up to and including the first ":" plus separator, so "C:\datos\a.txt"
    ''' gives "datos\a.txt"; a path without that pair, or Nothing, comes back unchanged.
    ''' </summary>
    Public Function getRoot(ByVal ruta As String) As String

        getRoot = ruta

        If Not ruta Is Nothing Then
            Dim c As Integer = ruta.IndexOf(":" & System.IO.Path.DirectorySeparatorChar)
            If c > -1 Then
                getRoot = ruta.Substring(c + 2)
            End If
        End If

    End Function


    ''' <summary>
    ''' Appends every file under directorio, recursively, to ficheros; callers start a new list by
    ''' passing Nothing. A missing folder leaves ficheros unchanged, and a tree with no files leaves
    ''' it Nothing.
    ''' </summary>
    Public Sub getDirectoryFiles(ByVal directorio As String, ByRef ficheros() As String)

        Dim NumeroFicheros, NumeroDirectorios, NumeroTotal, i As Integer

        NumeroFicheros = 0 : NumeroDirectorios = 0 : NumeroTotal = 0 : i = 0

        If System.IO.Directory.Exists(directorio) Then
            Dim directorios() As String = System.IO.Directory.GetDirectories(directorio)
            Dim ficheros_t() As String = System.IO.Directory.GetFiles(directorio)

            ' With no list yet, this folder's file array itself becomes the list; if the folder
            ' has no files, the list stays Nothing and a subfolder starts it.
            If ficheros Is Nothing Then
                Dim j As Integer

                NumeroFicheros = ficheros_t.Length
                NumeroDirectorios = directorios.Length
                NumeroTotal = ficheros_t.Length + directorios.Length - 1

                If NumeroFicheros > 0 Then
                    ficheros = ficheros_t
                End If

                If NumeroDirectorios > 0 Then
                    For j = 0 To NumeroDirectorios - 1
                        getDirectoryFiles(directorios(j), ficheros)
                    Next
                End If

            Else
                Dim tam_ficheros_maior As Integer
                tam_ficheros_maior = ficheros.Length

                If ficheros_t.Length > 0 Then
                    NumeroTotal = ficheros_t.Length + tam_ficheros_maior - 1

                    ' Grows the array to the old length plus the new files: 3 existing paths and 2
                    ' new files give an upper bound of 4, and the new files fill indices 3 and 4.
                    ReDim Preserve ficheros(NumeroTotal)

                    i = 0
                    For j As Integer = tam_ficheros_maior To NumeroTotal
                        ficheros(j) = ficheros_t(i)
                        i += 1
                    Next

                End If

                If directorios.Length > 0 Then
                    Dim j As Integer

                    For j = 0 To directorios.Length - 1
                        getDirectoryFiles(directorios(j), ficheros)
                    Next

                End If
            End If

        End If


    End Sub



    ''' <summary>
    ''' Like getDirectoryFiles, but after each folder's files it also appends that folder's
    ''' immediate subfolders and then recurses into them. For A holding f1 and folder B holding f2,
    ''' the list is A\f1, A\B, A\B\f2.
    ''' </summary>
    Public Sub getDirectoriesAndFiles(ByVal directorio As String, ByRef ficheros() As String)

        Dim NumeroFicheros, NumeroDirectorios, NumeroTotal, i As Integer

        NumeroFicheros = 0 : NumeroDirectorios = 0 : NumeroTotal = 0 : i = 0

        If System.IO.Directory.Exists(directorio) Then
            Dim directorios() As String = System.IO.Directory.GetDirectories(directorio)
            Dim ficheros_t() As String = System.IO.Directory.GetFiles(directorio)

            If ficheros Is Nothing Then
                Dim j As Integer

                NumeroFicheros = ficheros_t.Length
                NumeroDirectorios = directorios.Length
                NumeroTotal = ficheros_t.Length + directorios.Length - 1

                If NumeroFicheros > 0 Then
                    ficheros = ficheros_t
                End If

                If NumeroDirectorios > 0 Then
                    ' If the folder has no files, the list is still Nothing here, and ReDim
                    ' Preserve creates it with room for the subfolders only, filled from index 0
                    ' because NumeroFicheros is 0.
                    ReDim Preserve ficheros(NumeroTotal)
                    i = 0

                    For j = NumeroFicheros To NumeroTotal
                        ficheros(j) = directorios(i)
                        i += 1
                    Next

                    For j = 0 To NumeroDirectorios - 1
                        getDirectoriesAndFiles(directorios(j), ficheros)
                    Next
                End If

            Else
                Dim tam_ficheros_maior As Integer

                If ficheros_t.Length > 0 Then
                    NumeroFicheros = ficheros_t.Length
                    tam_ficheros_maior = ficheros.Length
                    NumeroTotal = NumeroFicheros + tam_ficheros_maior - 1

                    ReDim Preserve ficheros(NumeroTotal)

                    i = 0
                    For j As Integer = tam_ficheros_maior To NumeroTotal
                        ficheros(j) = ficheros_t(i)
                        i += 1
                    Next
                End If

                If directorios.Length > 0 Then
                    tam_ficheros_maior = ficheros.Length
                    NumeroDirectorios = directorios.Length
                    NumeroTotal = tam_ficheros_maior + NumeroDirectorios - 1

                    ReDim Preserve ficheros(NumeroTotal)

                    i = 0
                    For j As Integer = tam_ficheros_maior To NumeroTotal
                        ficheros(j) = directorios(i)
                        i += 1
                    Next

                    For j As Integer = 0 To NumeroDirectorios - 1
                        getDirectoriesAndFiles(directorios(j), ficheros)
                    Next

                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Collects a folder and every folder under it. An empty list is seeded with dir_inicial; each
    ''' call appends the immediate subfolders, then recurses into each, so for A with B and C, where
    ''' B holds D, the result is A, B, C, D.
    ''' </summary>
    Public Sub getSubdirectories(ByVal dir_inicial As String, ByRef directorios() As String)

        If System.IO.Directory.Exists(dir_inicial) Then
            Dim i As Integer
            Dim directorios_t() As String = System.IO.Directory.GetDirectories(dir_inicial)
            Dim num_directorios_t As Integer = directorios_t.Length
            Dim tam_directorios As Integer

            If directorios Is Nothing Then
                ReDim directorios(0) : directorios(0) = dir_inicial
            End If

            tam_directorios = directorios.Length

            ' With no subfolders, the upper bound stays at the current last index and the array is
            ' unchanged.
            Dim num_directorios_siguiente As Integer = num_directorios_t + tam_directorios - 1
            i = 0
            ReDim Preserve directorios(num_directorios_siguiente)

            For j As Integer = tam_directorios To num_directorios_siguiente
                directorios(j) = directorios_t(i)
                i += 1
            Next

            For j As Integer = 0 To directorios_t.Length - 1
                getSubdirectories(directorios_t(j), directorios)
            Next

        End If

    End Sub


    ''' <summary>
    ''' Writes the given files into a new archive at compression level 6. Each file is read whole
    ''' into memory, and its CRC is computed and set on the entry before the entry is added. On a
    ''' finished or stopped run, the manifest file named by arquivo_ruta is deleted if it exists.
    ''' </summary>
    Public Sub Comprimir(ByVal fileNames() As String, ByVal zipFic As String, ByVal dir_destino As String, _
                         Optional ByVal crearAuto As Boolean = False, Optional ByVal progressBar As Boolean = False)

        Dim tamTotal As Integer = 0
        porcentaxe = 0
        ' Progress counter; the total stays 0 unless progressBar is set, which keeps porcentaxe at
        ' 0.
        Dim tamInicial As Long = tamTotal
        If progressBar Then
            tamTotal = tam_arquivos
        End If
        Dim buffer() As [Byte]
        Dim crcs As New Crc32()
        Dim Ficheiro As String
        Dim salida As ZipOutputStream
        Dim entrada As ZipEntry
        Dim fluxo As FileStream

        ' An empty name forces an automatic one: "ZIP" plus a twelve-digit year-to-second stamp,
        ' placed under the path built so far and joined with a literal backslash, as in
        ' "D:\copias\.\ZIP" followed by the stamp and ".zip".
        If zipFic = "" Then
            zipFic = "."
            crearAuto = True
        End If
        zipFic = dir_destino & System.IO.Path.DirectorySeparatorChar & zipFic

        If crearAuto Then
            zipFic = zipFic & "\ZIP" & DateTime.Now.ToString("yyMMddHHmmss") & ".zip"
        End If

        ' File.Create overwrites an existing archive of the same name.
        salida = New ZipOutputStream(File.Create(zipFic))
        salida.SetLevel(6)
        Try
        For Each Ficheiro In fileNames
            fluxo = System.IO.File.OpenRead(Ficheiro)
            ' A stop leaves a valid but partial archive holding the entries written so far; the
            ' file just opened is closed without being written.
            If Me.parar Then
                fluxo.Close()
                salida.Finish()
                salida.Close()
                If System.IO.File.Exists(arquivo_ruta) Then System.IO.File.Delete(arquivo_ruta)
                Me.parado = True
                Exit Sub
            End If

            ' The manifest is not reported as the current file.
            If progressBar And Ficheiro <> arquivo_ruta Then
                arquivo = Ficheiro
            End If

            ReDim buffer(CInt(fluxo.Length - 1))
            ' Adds length minus one, matching getTamDir. Example: files of 100 and 50 bytes give a
            ' total of 148; after the first file, 99 of 148 sets porcentaxe to 67. The unmeasured
            ' manifest can push the ratio past 100, and Math.Min caps it.
            tamInicial += buffer.Length - 1

            fluxo.Read(buffer, 0, buffer.Length)
            ' The entry name is the path as passed in, stored by the package in its clean form, so
            ' its leading text must match the manifest root for Descomprimir to place it.
            entrada = New ZipEntry(Ficheiro)
            Dim info_F As New FileInfo(Ficheiro)

            entrada.DateTime = info_F.LastWriteTime
            entrada.Size = fluxo.Length
            fluxo.Close()
            ' The checksum is reset per file, so each entry's CRC covers only its own bytes.
            crcs.Reset()
            crcs.Update(buffer)
            entrada.Crc = crcs.Value
            salida.PutNextEntry(entrada)
            salida.Write(buffer, 0, buffer.Length)

            If progressBar And tamTotal > 0 Then
                porcentaxe = Math.Min(tamInicial / tamTotal * 100, 100)
            End If
        Next
        Catch
            ' On any error the output is closed and the exception passed on; the partial archive
            ' stays on disk, and the manifest is not deleted.
            salida.Close()
            Throw
        End Try
        salida.Finish()
        salida.Close()
        If System.IO.File.Exists(arquivo_ruta) Then IO.File.Delete(arquivo_ruta)
    End Sub

    ''' <summary>
    ''' Restores an archive made by Comprimir into directorio, or the current folder when directorio
    ''' is empty. If no candidate starts with the key, the rejected candidates are deleted and
    ''' nothing else is extracted.
    ''' </summary>
    Public Sub Descomprimir(ByVal directorio As String, Optional ByVal zipFic As String = "", Optional ByVal eliminar As Boolean = False, _
                            Optional ByVal renombrar As Boolean = False, Optional ByVal progressBar As Boolean = False)
        directorio_destino = "" : Me.descomprimindo = False
        Me.parar = False : Me.parado = False
        Dim nomDir As String = ""
        If directorio = "" Then
            directorio = "."
        End If

        Dim pos_ru As Integer
        Dim dir As String
        Dim rutas() As String = Nothing

        Dim numero_bytes As Long
        Dim tam As Integer = 0

        Dim getEntrada As New ZipInputStream(File.OpenRead(zipFic))
        Dim direc As ZipEntry

        While True
            direc = getEntrada.GetNextEntry

            If Not direc Is Nothing Then

                If directorio.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    dir = directorio & IO.Path.GetFileName(direc.Name)
                Else
                    dir = directorio & System.IO.Path.DirectorySeparatorChar & IO.Path.GetFileName(direc.Name)
                End If

                ' In the first pass only entries whose file name contains nom_fich_ruta are
                ' written. Each is flattened to its file name directly under directorio, so the
                ' manifest is found before any real file is created.
                If IO.Path.GetFileName(direc.Name).IndexOf(nom_fich_ruta) > -1 Then

                    ' rutas keeps every candidate path in archive order, so they can be checked
                    ' after the pass and the rejected ones deleted.
                    If rutas Is Nothing Then
                        ReDim rutas(0) : rutas(0) = dir
                    Else
                        ReDim Preserve rutas(rutas.Length)
                        rutas(rutas.Length - 1) = dir
                    End If

                    Dim streamwriter As IO.FileStream
                    Try
                        streamwriter = IO.File.Create(dir)
                    Catch e2 As IO.DirectoryNotFoundException
                        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(dir))
                        streamwriter = IO.File.Create(dir)
                    End Try

                    ' Dim data(2048) gives 2049 bytes. A read error ends the entry as if it were
                    ' complete, keeping the bytes copied so far.
                    Dim data(2048) As Byte
                    Dim lidos As Integer

                    While True
                        Try
                            lidos = getEntrada.Read(data, 0, data.Length)
                        Catch e As Exception
                            lidos = 0
                        End Try

                        If lidos > 0 Then
                            streamwriter.Write(data, 0, lidos)

                        Else
                            Exit While
                        End If
                    End While
                    streamwriter.Close()

                End If
            Else
                Exit While
            End If
        End While

        getEntrada.Close()

        'Continuamos obtendoRuta
        Dim rutastream As IO.StreamReader
        Dim cad, ficheroraiz As String
        pos_ru = -1 ' posción do ficheiro ruta

        If Not rutas Is Nothing Then '# comprobar que rutas(0)

            '# buscar que ficheiro contén a ruta
            For i As Integer = 0 To rutas.Length - 1
                ' The first candidate whose first line is clave_ruta wins, and its reader stays
                ' open for the lines below; each earlier candidate is deleted, and later ones stay
                ' on disk.
                rutastream = New IO.StreamReader(rutas(i))
                cad = rutastream.ReadLine()
                If cad = clave_ruta Then
                    pos_ru = i
                    Exit For
                Else
                    rutastream.Close()
                    System.IO.File.Delete(rutas(i))
                End If
            Next

            '# sacar directorio inicial
            If pos_ru > -1 Then
                dir_raiz = rutastream.ReadLine()

                If directorio.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    directorio_destino = directorio & rutastream.ReadLine()
                Else
                    directorio_destino = directorio & System.IO.Path.DirectorySeparatorChar & rutastream.ReadLine()
                End If

                ' Waits, polling every millisecond, for another thread to accept an existing
                ' target folder through flag_continuar or to cancel with parar. After a cancel the
                ' remaining header lines are still read, but the loops below exit at once.
                If System.IO.Directory.Exists(directorio_destino) Then
                    'Form_CopyDialog llamada
                    Me.flag_continuar = False
                    While Not Me.flag_continuar
                        If parar = True Then Exit While
                        System.Threading.Thread.Sleep(1)
                    End While
                End If

                ficheroraiz = rutastream.ReadLine()

                ' The size line becomes the divisor for extraction progress.
                tam = Integer.Parse(rutastream.ReadLine().ToString())
                tam_arquivos = tam
                While True
                    If Me.parar = True Then
                        Exit While
                    End If
                    cad = rutastream.ReadLine()

                    If Not cad Is Nothing Then
                        ' Each stored folder path loses the original root and is rebuilt under
                        ' directorio: root "C:\datos\", line "C:\datos\proxecto\sub" and
                        ' directorio "E:\r" give "E:\r\proxecto\sub". A path equal to directorio
                        ' itself, or one resolving outside it, is not created.
                        dir = directorio & System.IO.Path.DirectorySeparatorChar & cad.Substring(dir_raiz.Length)
                        If dir <> directorio & System.IO.Path.DirectorySeparatorChar And dentro_de(directorio, dir) Then
                            System.IO.Directory.CreateDirectory(dir)
                        End If
                    Else
                        Exit While
                    End If

                End While
                rutastream.Close()
            Else
                Exit Sub
            End If

        Else
            Exit Sub 'Si non ten guardada a ruta non crear arquivos vacios
        End If

        Me.descomprimindo = True
        porcentaxe = 0

        Dim fichero As String
        Dim numbytes_anterior As Integer = 0
        Dim num_bytes As Integer
        numero_bytes = 0
        ' The archive is read again from the start for the second pass.
        getEntrada = New ZipInputStream(File.OpenRead(zipFic))
        ' The package stores each entry name in its clean form (no drive or leading separator, "/"
        ' between folders), so the root is cut from the names in that same form.
        Dim raiz_entradas As Integer = ZipEntry.CleanName(dir_raiz).Length
        While True
            If Me.parar = True Then
                Exit While
            End If

            direc = getEntrada.GetNextEntry

            If Not direc Is Nothing Then

                If directorio.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    fichero = directorio & direc.Name.Substring(raiz_entradas)
                Else
                    fichero = directorio & System.IO.Path.DirectorySeparatorChar & direc.Name.Substring(raiz_entradas)
                End If

                If rutas Is Nothing Then
                    arquivo = fichero
                Else
                    ' The manifest is skipped both under its flattened name and under its original
                    ' relative path, so it is not written a second time.
                    If (fichero <> rutas(pos_ru)) And (fichero <> directorio & System.IO.Path.DirectorySeparatorChar & ficheroraiz) Then
                        arquivo = fichero
                    Else
                        Me.saltar_arquivo = True
                    End If
                End If

                ' Entries whose rebuilt path resolves outside directorio are skipped.
                If Not dentro_de(directorio, fichero) Then
                    Me.saltar_arquivo = True
                End If

                ' An existing target waits for the overwrite answer unless si_a_todo is set; this
                ' check runs even for entries already marked to skip.
                If System.IO.File.Exists(fichero) And Not si_a_todo Then
                    '# necesario Form_copyDialog
                    Me.esperando = True
                    Do While Me.esperando
                        System.Threading.Thread.Sleep(1)
                    Loop

                    ' A stop given in that answer closes the archive and returns, leaving the
                    ' extracted manifest in place.
                    If parar = True Then getEntrada.Close() : Exit Sub
                End If

                If Me.saltar_arquivo = False Then
                    Dim streamwriter As IO.FileStream
                    Try
                        streamwriter = IO.File.Create(fichero)
                    Catch e2 As IO.DirectoryNotFoundException
                        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(fichero))
                        streamwriter = IO.File.Create(fichero)
                    End Try
                    ' Chunks of 2050 bytes; a read error closes both streams, clears
                    ' descomprimindo and rethrows.
                    Dim data(2049) As Byte
                    num_bytes = 0
                    While True
                        Try

                            numbytes_anterior = getEntrada.Read(data, 0, data.Length)

                        Catch e As Exception
                            numbytes_anterior = 0
                            streamwriter.Close()
                            getEntrada.Close()
                            Me.descomprimindo = False
                            Throw
                        End Try

                        If numbytes_anterior > 0 Then
                            ' Adds bytes read minus one per chunk and divides by the manifest
                            ' size: a size of 148 and a first chunk of 100 give 99 / 148 * 100,
                            ' stored as 67. Values outside 0 to 100 are not stored, so porcentaxe
                            ' keeps its last value.
                            If progressBar And (fichero <> rutas(pos_ru)) Then ' Calculo porcentaxe
                                numero_bytes += numbytes_anterior - 1
                                num_bytes = numero_bytes / tam * 100

                                If num_bytes >= 0 And num_bytes <= 100 Then
                                    porcentaxe = num_bytes
                                End If
                            End If

                            streamwriter.Write(data, 0, numbytes_anterior)

                        Else
                            Exit While
                        End If
                    End While
                    streamwriter.Close()
                Else
                    ' The skip flag is cleared after use, so it covers only the current entry.
                    Me.saltar_arquivo = False
                End If
            Else
                Exit While
            End If
        End While

        getEntrada.Close()

        If renombrar And Not Me.parar Then
            ' Keeps the archive and adds a copy with ".descomprimido" appended; File.Copy throws
            ' if that copy already exists.
            IO.File.Copy(zipFic, zipFic & ".descomprimido")
        End If

        If eliminar And Not Me.parar Then
            IO.File.Delete(zipFic)
        End If

        'borrado arquivo ruta
        If Not (rutas Is Nothing) And pos_ru > -1 Then
            ' Removes the flattened manifest from the first pass and any file at the manifest's
            ' original relative path.
            IO.File.Delete(rutas(pos_ru))
            IO.File.Delete(directorio & System.IO.Path.DirectorySeparatorChar & ficheroraiz)
        End If

        Me.parado = True : Me.descomprimindo = False
    End Sub

    ''' <summary>
    ''' Tells whether ruta lies in base or is base itself. Both are made absolute, with ".."
    ''' resolved, and given a trailing separator before a case-insensitive prefix compare, so
    ''' "E:\r\x" is inside "E:\r" but "E:\rx" is not.
    ''' </summary>
    Private Function dentro_de(ByVal base As String, ByVal ruta As String) As Boolean
        Dim sep As String = System.IO.Path.DirectorySeparatorChar.ToString()
        Dim b As String = System.IO.Path.GetFullPath(base)
        Dim r As String = System.IO.Path.GetFullPath(ruta)
        If Not b.EndsWith(sep) Then b = b & sep
        If Not r.EndsWith(sep) Then r = r & sep
        Return r.Length >= b.Length AndAlso String.Compare(r, 0, b, 0, b.Length, True) = 0
    End Function

    ''' <summary>
    ''' Lists the archive's entries in stored order by reading headers to the end; an archive with
    ''' no entries returns Nothing.
    ''' </summary>
    Public Function Contenido(ByVal zipFic As String) As ZipEntry()
        Dim arquivos() As ZipEntry = Nothing
        Dim lector As New ZipInputStream(File.OpenRead(zipFic))
        Dim i As Integer = -1
        Dim arquivo As ZipEntry = lector.GetNextEntry

        While Not IsNothing(arquivo)
            i += 1
            ReDim Preserve arquivos(i)
            arquivos(i) = arquivo
            arquivo = lector.GetNextEntry
        End While
        lector.Close()
        Contenido = arquivos
    End Function


    ''' <summary>
    ''' Removes each path that starts with any non-empty filter string, comparing case-sensitively
    ''' and keeping the order. {"C:\d\a.txt", "C:\d\tmp\b.txt"} with filter {"C:\d\tmp"} leaves
    ''' {"C:\d\a.txt"}. If either argument is Nothing, ficheros is returned unchanged; if nothing is
    ''' left, the result is Nothing rather than an empty array.
    ''' </summary>
    Public Function filtrar_ficheros(ByVal ficheros() As String, _
                            ByVal filtro() As String) As String()

        If filtro Is Nothing Or ficheros Is Nothing Then
            filtrar_ficheros = ficheros
        Else
            Dim i As Integer = 0
            Dim salir As Boolean
            Dim ficheros_filtrados(0) As String
            Dim j, k As Integer

            k = filtro.Length
            j = ficheros.Length
            i = 0
            salir = False

            For x As Integer = 0 To j - 1
                salir = False
                '# comprobar filtro
                For y As Integer = 0 To k - 1
                    If Not filtro(y) = "" Then
                        If ficheros(x).StartsWith(filtro(y)) Then
                            salir = True
                            Exit For
                        End If
                    End If
                Next

                If salir = False Then
                    ReDim Preserve ficheros_filtrados(i)
                    ficheros_filtrados(i) = ficheros(x)
                    i += 1
                End If

            Next

            If i = 0 Then
                filtrar_ficheros = Nothing
            Else
                filtrar_ficheros = ficheros_filtrados
            End If

        End If

    End Function

End Class
