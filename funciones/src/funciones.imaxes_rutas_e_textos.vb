Imports System.Xml.XPath
Imports Microsoft.Win32
Imports OleDb
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Constantes
Imports Tipos_de_datos
Imports System.IO
Imports TXTextControl
Imports VisualizadorRTF

Partial Public Class funciones

#Region "Funciones para Imaxes"

    ''' <summary>
    ''' garda a imaxe que hay na pantalla.
    ''' </summary>
    ''' <param name="nome_arquivo">Establece o nome do arquivo a gardar</param>
    ''' <param name="coor_x">Posicion x sobre a que se garda a imaxe</param>
    ''' <param name="coor_y">Posicion y sobre a que se garda a imaxe</param>
    ''' <param name="width">Tamaño x que se garda a imaxe</param>
    ''' <param name="height">Tamaño y que se garda a imaxe</param>
    ''' <returns>Retorna falso se pasa algo</returns>
    Public Shared Function garda_imaxen_da_pantalla(ByVal nome_arquivo As String, ByVal coor_x As Integer, ByVal coor_y As Integer, ByVal width As Integer, ByVal height As Integer) As Boolean
        Dim resultado As Boolean = True
        Dim xtemp, ytemp As Integer
        Dim directorio As String
        ' VB bounds are inclusive, so this holds (width + 1) x (height + 1) cells. Only indices 0
        ' to width - 1 and 0 to height - 1 are filled.
        Dim p(width, height) As Object
        Dim imaxe As System.Drawing.Image
        Dim b As System.Drawing.Bitmap

        Try
            imaxe = GetWindowCapture()
        Catch ex As Exception
            Dim mensaxe As String = ex.Message
            Return False
        End Try

        b = imaxe

        ' The caption height and frame border are added, so coor_x and coor_y are relative to the
        ' captured window's client area. For example, border 4, caption 23 and coor_y 10 give
        ' ytemp 37.
        ytemp = SystemInformation.FrameBorderSize.Height + SystemInformation.CaptionHeight.ToString + coor_y

        xtemp = SystemInformation.FrameBorderSize.Width + coor_x

        ' The whole rectangle must lie inside the captured image, or GetPixel throws and nothing
        ' is saved.
        For i As Integer = xtemp To (xtemp + width - 1)
            For j As Integer = ytemp To ytemp + height - 1
                p(i - xtemp, j - ytemp) = b.GetPixel(i, j)
            Next
        Next

        Dim bitmap_novo As New Bitmap(width, height, Imaging.PixelFormat.Format32bppRgb)

        For i As Integer = 0 To width - 1
            For j As Integer = 0 To height - 1
                bitmap_novo.SetPixel(i, j, p(i, j))
            Next
        Next

        Dim bitmap_endtemp As New Bitmap(width, height, Imaging.PixelFormat.Format4bppIndexed)

        bitmap_endtemp = bitmap_novo

        ' nome_arquivo must contain a directory separator. Otherwise LastIndexOf returns -1 and
        ' Substring throws.
        directorio = nome_arquivo.Substring(0, nome_arquivo.LastIndexOf(Path.DirectorySeparatorChar))

        crea_ruta(directorio)

        ' A failed delete is ignored. The Save below may then fail and make the result False.
        If System.IO.File.Exists(nome_arquivo) Then
            Try
                System.IO.File.Delete(nome_arquivo)
            Catch ex1 As Exception

            End Try
        End If

        Try
            ' Always written as GIF, whatever extension nome_arquivo has.
            bitmap_endtemp.Save(nome_arquivo, System.Drawing.Imaging.ImageFormat.Gif)
        Catch e As Exception
            resultado = False
        End Try

        bitmap_novo.Dispose()
        imaxe.Dispose()
        bitmap_endtemp.Dispose()
        imaxe = Nothing
        bitmap_novo = Nothing
        b = Nothing
        p = Nothing
        GC.Collect()

        Return resultado
    End Function

    ''' <summary>
    ''' The picture of the active window, frame and caption included, as it stands on the screen.
    ''' Throws when no window of the program is active.
    ''' </summary>
    Private Shared Function GetWindowCapture() As System.Drawing.Image
        Dim limites As Rectangle = Form.ActiveForm.Bounds
        Dim imaxe As New Bitmap(limites.Width, limites.Height)
        Using g As Graphics = Graphics.FromImage(imaxe)
            g.CopyFromScreen(limites.Location, Point.Empty, limites.Size)
        End Using
        Return imaxe
    End Function



    ''' <summary>
    ''' funcion que inserta na etiqueta de un rtf unha imaxe
    ''' </summary>
    ''' <param name="arquivo_rtf">Establece o nome do arquivo rtf onde hairán substituírse as imaxes</param>
    ''' <param name="etiqueta">forma parte da estructura de datos imaxes_peches, indica a etiqueta tag e a ruta da imaxe a poñer</param>
    ''' <remarks>
    ''' Esta funcion precisa do visual estudio 2006 para que funcione sen problemas. Se se ten frames no rtf de plantilla pode que no replace nos dea error, os frames complican o rtf co qeu por
    ''' agora deixo o programa sen frames de 78 ou mais columnas de rtf
    ''' </remarks>
    Public Shared Sub Insertar_Imagen_en_etiqueta(ByVal arquivo_rtf As String, ByVal etiqueta As imaxes_peches, Optional ByVal recursoincrustado As Boolean = False)
        ' Replaces the tag in the RTF file with the image at etiqueta.ruta, scaled to 500 pixels
        ' wide. If the image file does not exist, the tag is removed instead. The file is
        ' rewritten in place.
        If IO.File.Exists(arquivo_rtf) Then
            Dim texto_rtf As New RichTextBox
            ' Loaded as PlainText, so Text holds the raw RTF source. Tags and picture groups are
            ' edited as markup, and the file is written back the same way.
            texto_rtf.Text = IO.File.ReadAllText(arquivo_rtf, System.Text.Encoding.Default)
            If IO.File.Exists(etiqueta.ruta) Then
                Dim imaxe1 As System.Drawing.Bitmap
                imaxe1 = New Bitmap(etiqueta.ruta)
                Dim controlimages As System.Windows.Forms.DataFormats.Format
                Dim relacion1 As Double
                Dim newheight1 As Single
                Dim iniciotag, fintag As Integer
                Dim imaxe2, imaxe3 As System.Drawing.Image
                Dim imaxe_temporal As RichTextBox = New RichTextBox
                Dim newwidth1 As Single = 500
                ' Set the new width, then calculate the new height.
                relacion1 = newwidth1 / imaxe1.Size.Width
                newheight1 = Int(relacion1 * imaxe1.Size.Height)
                imaxe2 = System.Drawing.Image.FromFile(etiqueta.ruta)
                imaxe3 = imaxe2.GetThumbnailImage(CInt(newwidth1), CInt(newheight1), Nothing, Nothing)
                ' The scaled copy is written next to the source as ruta & "temporal" and deleted
                ' once the tag has been handled.
                imaxe3.Save((etiqueta.ruta) & "temporal")
                Dim imaxe As Bitmap = New Bitmap((etiqueta.ruta) & "temporal")
                ' The picture travels through the system clipboard, so whatever the user had
                ' copied is overwritten. The Clipboard class also needs an STA thread.
                Clipboard.SetDataObject(imaxe)
                controlimages = DataFormats.GetFormat(System.Windows.Forms.DataFormats.Bitmap)
                If etiqueta.tag <> "" Then
                    iniciotag = texto_rtf.Text.IndexOf(etiqueta.tag)
                    If iniciotag > -1 Then
                        If imaxe_temporal.CanPaste(controlimages) Then
                            imaxe_temporal.Paste(controlimages)
                            ' Saving as RTF and reloading as plain text turns the pasted bitmap
                            ' into its RTF source, so the picture markup can be read as ordinary
                            ' text.
                            imaxe_temporal.SaveFile(arquivo_rtf & "temporal", RichTextBoxStreamType.RichText)
                            imaxe_temporal.LoadFile(arquivo_rtf & "temporal", RichTextBoxStreamType.PlainText)
                            ' The scratch box's raw RTF is read from the first "{\pict" up to, but
                            ' not including, the last "}", which closes the whole document group,
                            ' so only the picture group is copied.
                            iniciotag = imaxe_temporal.Text.IndexOf("{\pict")
                            fintag = imaxe_temporal.Text.LastIndexOf("}")
                            If iniciotag > -1 Then
                                imaxe_temporal.Select(iniciotag, fintag - iniciotag)
                                ' "\tab" goes in front of the first occurrence of the tag only,
                                ' but the Replace below puts the picture in place of every
                                ' occurrence.
                                texto_rtf.Text = texto_rtf.Text.Insert(texto_rtf.Text.IndexOf(etiqueta.tag), "\tab")
                                texto_rtf.Text = texto_rtf.Text.Replace(etiqueta.tag, imaxe_temporal.SelectedText)
                            End If
                        Else
                            ' Where the RichTextBox takes no bitmap from the clipboard (Mono's), the
                            ' picture group is written from the image itself.
                            texto_rtf.Text = texto_rtf.Text.Insert(iniciotag, "\tab")
                            texto_rtf.Text = texto_rtf.Text.Replace(etiqueta.tag, grupo_pict(imaxe))
                        End If
                    End If
                    Try
                        ' The Bitmap made from the temporary file holds that file open, so it is
                        ' disposed before the delete; otherwise the delete fails and the exception
                        ' is swallowed.
                        If File.Exists(etiqueta.ruta & "temporal") Then
                            imaxe.Dispose()
                            File.Delete(etiqueta.ruta & "temporal")
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        If File.Exists(arquivo_rtf & "temporal") Then
                            imaxe_temporal.Dispose()
                            File.Delete(arquivo_rtf & "temporal")
                        End If
                    Catch ex As Exception

                    End Try
                End If
            Else
                If etiqueta.tag <> "" Then
                    texto_rtf.Text = texto_rtf.Text.Replace(etiqueta.tag, "")
                End If
            End If
            IO.File.WriteAllText(arquivo_rtf, texto_rtf.Text, System.Text.Encoding.Default)
            texto_rtf.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The RTF picture group of an image, as PNG at the image's size (a pixel is 15 twips).
    ''' </summary>
    Private Shared Function grupo_pict(ByVal imaxe As System.Drawing.Image) As String
        Dim png As New System.IO.MemoryStream
        imaxe.Save(png, System.Drawing.Imaging.ImageFormat.Png)
        Dim grupo As New System.Text.StringBuilder("{\pict\pngblip\picw" & imaxe.Width & "\pich" & imaxe.Height & "\picwgoal" & imaxe.Width * 15 & "\pichgoal" & imaxe.Height * 15 & " ")
        For Each octeto As Byte In png.ToArray()
            grupo.Append(octeto.ToString("x2"))
        Next
        Return grupo.Append("}").ToString()
    End Function

    ''' <summary>
    ''' funcion que pode colocar varias imaxes de etiquetas nun rtf
    ''' </summary>
    ''' <param name="arquivo_rtf">Establece o nome do arquivo rtf onde hairán substituírse as imaxes</param>
    ''' <param name="etiquetas">un array de imaxes_peches(se redimensionará se se clama a insertar_imaxen_en_etiqueta</param>
    Public Shared Sub insertar_imagenes_en_etiquetas(ByVal arquivo_rtf As String, ByVal etiquetas() As imaxes_peches)
        ' Each tag is handled by a full load and save of the file, so later tags see the result of
        ' earlier ones.
        If IO.File.Exists(arquivo_rtf) And (Not etiquetas Is Nothing) Then
            For i As Integer = 0 To etiquetas.Length - 1
                Insertar_Imagen_en_etiqueta(arquivo_rtf, etiquetas(i))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same insertion as Insertar_Imagen_en_etiqueta, but the image comes from memory, so no
    ''' temporary image file is written. With redimensionar False the image is pasted at its own
    ''' size. A Nothing image removes the tag.
    ''' </summary>
    Public Shared Sub Insertar_Imagen_en_etiqueta_recurso_incrustado(ByVal arquivo_rtf As String, ByVal etiqueta_tag As String, ByVal imaxe_incrustada As System.Drawing.Image, Optional ByVal redimensionar As Boolean = True)
        If System.IO.File.Exists(arquivo_rtf) Then
            Dim texto_rtf As New RichTextBox
            texto_rtf.Text = IO.File.ReadAllText(arquivo_rtf, System.Text.Encoding.Default)
            If (imaxe_incrustada IsNot Nothing) Then
                Dim imaxe1 As System.Drawing.Bitmap
                imaxe1 = New Bitmap(imaxe_incrustada)
                Dim controlimages As System.Windows.Forms.DataFormats.Format
                Dim relacion1 As Double
                Dim newheight1 As Single
                Dim iniciotag, fintag As Integer
                Dim imaxe_temporal As RichTextBox = New RichTextBox
                Dim imaxe2, imaxe3 As System.Drawing.Image
                Dim newwidth1 As Single

                imaxe2 = imaxe_incrustada
                If redimensionar Then
                    newwidth1 = 500
                    ' Set the new width, then calculate the new height.
                    relacion1 = newwidth1 / imaxe1.Size.Width
                    newheight1 = Int(relacion1 * imaxe1.Size.Height)
                    imaxe3 = imaxe2.GetThumbnailImage(CInt(newwidth1), CInt(newheight1), Nothing, Nothing)
                Else
                    imaxe3 = imaxe2
                End If

                Clipboard.SetDataObject(imaxe3)
                controlimages = DataFormats.GetFormat(System.Windows.Forms.DataFormats.Bitmap)
                If etiqueta_tag <> "" Then
                    iniciotag = texto_rtf.Text.IndexOf(etiqueta_tag)
                    If iniciotag > -1 Then
                        If imaxe_temporal.CanPaste(controlimages) Then
                            imaxe_temporal.Paste(controlimages)
                            imaxe_temporal.SaveFile(arquivo_rtf & "temporal", RichTextBoxStreamType.RichText)
                            imaxe_temporal.LoadFile(arquivo_rtf & "temporal", RichTextBoxStreamType.PlainText)
                            iniciotag = imaxe_temporal.Text.IndexOf("{\pict")
                            fintag = imaxe_temporal.Text.LastIndexOf("}")
                            If iniciotag > -1 Then
                                imaxe_temporal.Select(iniciotag, fintag - iniciotag)
                                texto_rtf.Text = texto_rtf.Text.Insert(texto_rtf.Text.IndexOf(etiqueta_tag), "\tab")
                                texto_rtf.Text = texto_rtf.Text.Replace(etiqueta_tag, imaxe_temporal.SelectedText)
                            End If
                        Else
                            texto_rtf.Text = texto_rtf.Text.Insert(iniciotag, "\tab")
                            texto_rtf.Text = texto_rtf.Text.Replace(etiqueta_tag, grupo_pict(imaxe3))
                        End If
                    End If
                End If
            Else
                If etiqueta_tag <> "" Then
                    texto_rtf.Text = texto_rtf.Text.Replace(etiqueta_tag, "")
                End If
            End If
            IO.File.WriteAllText(arquivo_rtf, texto_rtf.Text, System.Text.Encoding.Default)
        End If
    End Sub

    ''' <summary>
    ''' imaxes must have at least as many entries as etiquetas, paired by index. Images are always
    ''' pasted unscaled.
    ''' </summary>
    Public Shared Sub insertar_imagenes_en_etiquetas_recursos_incrustados(ByVal arquivo_rtf As String, ByVal etiquetas() As String, ByVal imaxes() As System.Drawing.Image)
        If System.IO.File.Exists(arquivo_rtf) And (etiquetas IsNot Nothing) Then
            For i As Integer = 0 To etiquetas.Length - 1
                Insertar_Imagen_en_etiqueta_recurso_incrustado(arquivo_rtf, etiquetas(i), imaxes(i), False)
            Next
        End If
    End Sub


    ''' <summary>
    ''' Redimensiona unha imaxe ao tamaño adecuado preservando a relacion de aspecto
    ''' </summary>
    ''' <param name="imaxe">Imaxe base a redimensionar</param>
    ''' <param name="newsize">tamaño a que se pretende chegar</param>
    ''' <returns>Retorna un bitmap no novo tamaño</returns>
    Public Shared Function redimensionar_imagen(ByVal imaxe As Bitmap, ByVal newsize As System.Drawing.Size) As Bitmap
        ' Returns Nothing when the width is 0 or the height is 0 or less. Each axis is scaled on
        ' its own, so the result is newsize. For example, 800x600 to 400x400 uses factors 0.5 and
        ' 0.667.
        Dim nova_imaxe As Bitmap = Nothing
        If imaxe.Width <> 0 And imaxe.Height > 0 Then
            Dim newwidth As Single
            Dim newheight As Single
            Dim imaxe7 As System.Drawing.Bitmap
            Dim g As System.Drawing.Graphics
            newwidth = CSng(newsize.Width / imaxe.Width)
            newheight = CSng(newsize.Height / imaxe.Height)
            imaxe7 = New Bitmap(imaxe)
            nova_imaxe = New Bitmap(CInt(imaxe7.Width * newwidth), CInt(imaxe7.Height * newheight))
            g = Graphics.FromImage(nova_imaxe)
            g.DrawImage(imaxe7, 0, 0, nova_imaxe.Width + 1, nova_imaxe.Height + 1)
        End If
        Return nova_imaxe
    End Function

#End Region

#Region "rutas"
    ''' <summary>
    ''' comproba se o directorio do proxecto é correcto e como é.
    ''' </summary>
    ''' <param name="dir">establece o parametro que se vai comprobar</param>
    ''' <returns>retorna 0 se todo está ben(sera unha ruta base do proxecto) e si detecta que é unha ruta non base axustarase a mesma</returns>
    ''' <remarks>pasos que realiza na comprobacion:
    ''' 1/- comproba se esa ruta existe (se non existe returia falso 3)
    ''' 2/- Executa un split para separar os directorios(ir probando para todos os directorios da ruta si dentro podia estar o mdb xeral do proxecto)
    ''' 3/- Comproba para todos os directorios (ruta completa facéndose cada vez máis grande) se existe o mdb xeral devolve o directorio do proxecto
    ''' 4/- Executa un getdirectory para averiguar o numero de subdirectorios e segundo este retorna 0 ou un se non hay abús de subdirectorios
    ''' 5/- Asignase 0 a ruta.
    ''' </remarks>
    Public Shared Function validar_Directorio_do_Proxecto(ByVal dir As String) As tipo_de_directorio_para_o_proxecto
        ' A trailing separator is dropped first. The result is directorio_de_proxecto if
        ' P_000001.mdb is in dir or any ancestor. For example, for "C:\a\b" the checks are "C:\",
        ' "C:\a\" and "C:\a\b\". Otherwise it is directorio_admitido_que_estabiguo if dir has
        ' subdirectories, and directorio_valido if not.
        If Not dir Is Nothing Then ' si é nulo significa xa que teña que mostrarse interface no canto de concretase unha      
            If dir <> "" Then
                If dir.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    dir = dir.Substring(0, dir.LastIndexOf(System.IO.Path.DirectorySeparatorChar))
                End If
                If IO.Directory.Exists(dir) Then 'comproba se o directorio existe e si existe comproba se tiene as export de preguntas                
                    Dim tempdir() As String = dir.Split(System.IO.Path.DirectorySeparatorChar)
                    Dim directorio As String = ""
                    If System.IO.File.Exists(dir & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb") Then
                        Return tipo_de_directorio_para_o_proxecto.directorio_de_proxecto
                    End If
                    If Not tempdir Is Nothing Then
                        For i As Integer = 0 To tempdir.Length - 1
                            If tempdir(i) <> "" Then
                                directorio = directorio & tempdir(i) & System.IO.Path.DirectorySeparatorChar
                            End If
                            If System.IO.File.Exists(directorio & "P_000001.mdb") Then  ' si atopa un mdb de preguntas retornao como proxecto
                                Return tipo_de_directorio_para_o_proxecto.directorio_de_proxecto
                            End If
                        Next
                    End If
                    Dim mivector() As String = IO.Directory.GetDirectories(dir)
                    If Not mivector Is Nothing Then
                        If mivector.Length > 0 Then
                            Return tipo_de_directorio_para_o_proxecto.directorio_admitido_que_estabiguo
                        End If
                    End If
                Else
                    Return tipo_de_directorio_para_o_proxecto.direcotiorio_non_existente
                End If
            Else
                Return tipo_de_directorio_para_o_proxecto.direcotiorio_non_existente
            End If
        Else
            Return tipo_de_directorio_para_o_proxecto.direcotiorio_non_existente
        End If
        Return tipo_de_directorio_para_o_proxecto.directorio_valido
    End Function

    ''' <summary>
    ''' Same ancestor search as validar_Directorio_do_Proxecto, but without the subdirectory check.
    ''' A path starting with "\\" returns ruta_de_rede only when it has no trailing separator; with
    ''' one, it goes through the normal checks.
    ''' </summary>
    Public Shared Function validar_Directorio_destino_dos_Proxectos(ByVal dir As String) As tipo_de_directorio_para_o_proxecto
        If Not dir Is Nothing Then ' si é nulo significa xa que teña que mostrarse interface no canto de concretase unha            
            If dir <> "" Then
                If dir.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    dir = dir.Substring(0, dir.LastIndexOf(System.IO.Path.DirectorySeparatorChar))
                ElseIf dir.StartsWith("\\") Then
                    Return tipo_de_directorio_para_o_proxecto.ruta_de_rede
                End If
                If IO.Directory.Exists(dir) Then 'comproba se o directorio existe e si existe comproba se tiene as export de preguntas                                    
                    If System.IO.File.Exists(dir & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb") Then
                        Return tipo_de_directorio_para_o_proxecto.directorio_de_proxecto
                    End If
                    Dim tempdir() As String = dir.Split(System.IO.Path.DirectorySeparatorChar)
                    Dim directorio As String = ""

                    If Not tempdir Is Nothing Then
                        For i As Integer = 0 To tempdir.Length - 1
                            If tempdir(i) <> "" Then
                                directorio = directorio & tempdir(i) & System.IO.Path.DirectorySeparatorChar
                            End If
                            If System.IO.File.Exists(directorio & "P_000001.mdb") Then  ' si atopa un mdb de preguntas retornao como proxecto
                                Return tipo_de_directorio_para_o_proxecto.directorio_de_proxecto
                            End If
                        Next
                    End If
                Else
                    Return tipo_de_directorio_para_o_proxecto.direcotiorio_non_existente
                End If
            Else
                Return tipo_de_directorio_para_o_proxecto.direcotiorio_non_existente
            End If
        Else
            Return tipo_de_directorio_para_o_proxecto.direcotiorio_non_existente
        End If
        Return tipo_de_directorio_para_o_proxecto.directorio_valido
    End Function

#End Region

#Region "funcions de acentos"

    ''' <summary>
    ''' Escapes twelve accented letters as RTF \'hh codes and then escapes &gt;, &lt;, ' and &amp;
    ''' for XML. Double quotes are not escaped. Nothing returns "".
    ''' </summary>
    Public Shared Function pasar_texto_a_texto_xml_rtf(ByVal texto As String) As String
        Dim resultado As String = texto
        If texto IsNot Nothing Then
            resultado = resultado.Replace("ñ", "\'f1")
            resultado = resultado.Replace("á", "\'e1")
            resultado = resultado.Replace("é", "\'e9")
            resultado = resultado.Replace("í", "\'ed")
            resultado = resultado.Replace("ó", "\'f3")
            resultado = resultado.Replace("ú", "\'fa")
            resultado = resultado.Replace("º", "\'ba")
            resultado = resultado.Replace("Á", "\'c1")
            resultado = resultado.Replace("É", "\'c9")
            resultado = resultado.Replace("Í", "\'cd")
            resultado = resultado.Replace("Ó", "\'d3")
            resultado = resultado.Replace("Ú", "\'da")
            resultado = resultado.Replace(">", "&gt;")
            resultado = resultado.Replace("<", "&lt;")
            ' The apostrophe inside the RTF escapes made above is also converted, so "á" ends up
            ' as "\&apos;e1".
            resultado = resultado.Replace("'", "&apos;")
            ' The ampersand is escaped after the other entities are made, so those come out as
            ' "&amp;gt;" and similar. The next three lines turn them back. As a result, "&gt;",
            ' "&lt;" and "&apos;" already in the input pass through unchanged, while "&amp;"
            ' becomes "&amp;amp;".
            resultado = resultado.Replace("&", "&amp;")
            resultado = resultado.Replace("&amp;gt;", "&gt;")
            resultado = resultado.Replace("&amp;lt;", "&lt;")
            resultado = resultado.Replace("&amp;apos;", "&apos;")

        Else
            resultado = ""
        End If
        Return resultado
    End Function

    ''' <summary>
    ''' Only the twelve characters listed are escaped. Any other non-ASCII character passes through
    ''' unchanged. Nothing returns "".
    ''' </summary>
    Public Shared Function pasar_texto_a_texto_xml_rtf_acentos(ByVal texto As String) As String
        Dim resultado As String = texto
        If texto IsNot Nothing Then
            resultado = resultado.Replace("ñ", "\'f1")
            resultado = resultado.Replace("á", "\'e1")
            resultado = resultado.Replace("é", "\'e9")
            resultado = resultado.Replace("í", "\'ed")
            resultado = resultado.Replace("ó", "\'f3")
            resultado = resultado.Replace("ú", "\'fa")
            resultado = resultado.Replace("º", "\'ba")
            resultado = resultado.Replace("Á", "\'c1")
            resultado = resultado.Replace("É", "\'c9")
            resultado = resultado.Replace("Í", "\'cd")
            resultado = resultado.Replace("Ó", "\'d3")
            resultado = resultado.Replace("Ú", "\'da")
        Else
            resultado = ""
        End If
        Return resultado
    End Function


#End Region

#Region "funcion de textos de bd"
    ''' <summary>
    ''' Nothing returns "".
    ''' </summary>
    Public Shared Function pasar_texto_a_texto_de_bd(ByVal texto As String) As String
        Dim resultado As String = texto
        If (Not texto Is Nothing) Then
            ' Each apostrophe becomes a fixed run of double-quote characters.
            ' pasar_texto_de_bd_a_texto reverses this with the same literal, so the two literals
            ' must stay identical. Text that already contains that run will also come back as an
            ' apostrophe.
            resultado = resultado.Replace("'", """""""""""""""")
        Else
            resultado = ""
        End If
        Return resultado
    End Function

    Public Shared Function pasar_texto_de_bd_a_texto(ByVal texto As String) As String
        Dim resultado As String = texto
        If (Not texto Is Nothing) Then
            resultado = resultado.Replace("""""""""""""""", "'")
        Else
            resultado = ""
        End If
        Return resultado
    End Function

#End Region

#Region "funcions de textos en textcontrol"

    ''' <summary>
    ''' Opens arquivo_rtf &amp; extension, replaces the tag sinais(i) with the content of the i-th
    ''' control, and saves back to the same path. sinais needs at least as many entries as
    ''' TXTextControis. The controls are reached late-bound through their TextControl member.
    ''' </summary>
    Public Shared Sub Insertar_textos_TXTextControl(ByVal sinais() As String, ByVal TXTextControis() As Object, ByVal arquivo_rtf As String, ByVal TextControlTemporal As TextControl, Optional ByVal extension As String = "_gen.rtf")
        Dim numero_pechadura As Integer = 0
        Dim textControl_binario As String
        Dim contido_cc As Boolean
        Dim extension_temporal As String
        Dim line_temporal As TXTextControl.Line = Nothing
        Dim iniciotag, longitudetag As Integer
        If TXTextControis IsNot Nothing Then
            longitudetag = 0
            contido_cc = False
            extension_temporal = extension & "t"
            TextControlTemporal.Text = ""
            TextControlTemporal.Select(0, 0)
            Try
                TextControlTemporal.Selection.Load(arquivo_rtf & extension, StreamType.RichTextFormat)
            Catch ex As Exception
            End Try
            numero_pechadura = 0
            For Each control As Object In TXTextControis
                textControl_binario = control.GetType.ToString.ToLower
                iniciotag = TextControlTemporal.Text.IndexOf(sinais(numero_pechadura))
                longitudetag = sinais(numero_pechadura).Length
                If iniciotag > -1 Then
                    contido_cc = False
                    Dim control2 As String = textControl_binario
                    Try
                        ' Each control's content passes through the temporary file arquivo_rtf &
                        ' extension & "t", which is deleted after use.
                        control.TextControl.Save(arquivo_rtf & extension_temporal, StreamType.RichTextFormat)
                    Catch ex As Exception
                    End Try
                    ' Only the first line holding the tag is replaced. Any later occurrence of the
                    ' same tag stays in the document.
                    For Each linea As TXTextControl.Line In TextControlTemporal.Lines
                        If linea.Text.IndexOf(sinais(numero_pechadura)) > -1 Then
                            line_temporal = linea
                            contido_cc = True
                            Exit For
                        End If
                    Next
                    If contido_cc Then
                        Dim inici As Integer = line_temporal.Start + line_temporal.Text.IndexOf(sinais(numero_pechadura)) - 1
                        Try
                            TextControlTemporal.Select(inici, longitudetag)
                            TextControlTemporal.Selection.Load(arquivo_rtf & extension_temporal, StreamType.RichTextFormat)
                        Catch ex As Exception
                        End Try
                    End If
                    If System.IO.File.Exists(arquivo_rtf & extension_temporal) Then
                        Try
                            System.IO.File.Delete(arquivo_rtf & extension_temporal)
                        Catch ex As Exception
                        End Try
                    End If
                End If

                numero_pechadura += 1
            Next
            TextControlTemporal.Save(arquivo_rtf & extension, StreamType.RichTextFormat)

        End If

    End Sub

    ''' <summary>
    ''' RTFS(0) is the template path, and RTFS(i + 1) is the RTF file that replaces sinais(i). RTFS
    ''' therefore needs sinais.Length + 1 entries. If the template cannot be loaded, nothing is
    ''' saved.
    ''' </summary>
    Public Shared Sub Insertar_textos_TXTextControl(ByVal sinais() As String, ByVal RTFS() As String, ByVal arquivo_rtf As String, ByVal TextControlTemporal As TextControl, Optional ByVal extension As String = "_gen.rtf")
        Dim numero_pechadura As Integer = 0
        Dim contido_cc As Boolean
        Dim extension_temporal As String
        Dim line_temporal As TXTextControl.Line = Nothing
        Dim iniciotag, longitudetag As Integer
        If (Not RTFS Is Nothing) And (Not sinais Is Nothing) Then
            longitudetag = 0
            contido_cc = False
            extension_temporal = extension & "t"
            TextControlTemporal.Text = ""
            TextControlTemporal.Select(0, 0)
            Try
                TextControlTemporal.Selection.Load(RTFS(0), StreamType.RichTextFormat)
            Catch ex As Exception
                Return
            End Try
            numero_pechadura = 0
            For Each sig As String In sinais
                iniciotag = TextControlTemporal.Text.IndexOf(sinais(numero_pechadura))
                longitudetag = sinais(numero_pechadura).Length
                If iniciotag > -1 Then
                    contido_cc = False
                    For Each linea As TXTextControl.Line In TextControlTemporal.Lines
                        If linea.Text.IndexOf(sinais(numero_pechadura)) > -1 Then
                            line_temporal = linea
                            contido_cc = True
                            Exit For
                        End If
                    Next
                    If contido_cc Then
                        Dim inici As Integer = line_temporal.Start + line_temporal.Text.IndexOf(sinais(numero_pechadura)) - 1
                        Try
                            TextControlTemporal.Select(inici, longitudetag)
                            ' A missing replacement file clears the tag's text instead of failing.
                            If System.IO.File.Exists(RTFS(numero_pechadura + 1)) Then
                                TextControlTemporal.Selection.Load(RTFS(numero_pechadura + 1), StreamType.RichTextFormat)
                            Else
                                ' A mark alone on its line goes with its line's end, so it leaves no empty line.
                                If line_temporal.Text.Trim() = sinais(numero_pechadura) Then TextControlTemporal.Select(inici, longitudetag + 1)
                                TextControlTemporal.Selection.Text = ""
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                End If
                numero_pechadura += 1
            Next
            ' Saved to arquivo_rtf itself, not arquivo_rtf & extension as in the other overload.
            TextControlTemporal.Save(arquivo_rtf, StreamType.RichTextFormat)
        End If
    End Sub

    ''' <summary>
    ''' gardar textcontrols nunha ruta
    ''' </summary>
    Public Shared Sub Gardar_TextControis(ByVal TextControis() As controles.TextControl_01, ByVal ruta As String)
        ' Each control is saved as ruta\Name. A failure on one control is ignored and the rest are
        ' still saved.
        If Not System.IO.Directory.Exists(ruta) Then
            System.IO.Directory.CreateDirectory(ruta)
        End If
        If TextControis IsNot Nothing Then
            For i As Integer = 0 To TextControis.Length - 1
                Try
                    TextControis(i).TextControl.Save(ruta & System.IO.Path.DirectorySeparatorChar & TextControis(i).Name, TXTextControl.StreamType.RichTextFormat)
                Catch ex As Exception
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' Cargar textcontrols nunha ruta
    ''' </summary>
    Public Shared Sub Cargar_TextControis(ByRef TextControis() As controles.TextControl_01, ByVal ruta As String)
        ' Files are looked up by control Name with no extension, matching Gardar_TextControis.
        If Not System.IO.Directory.Exists(ruta) Then
            System.IO.Directory.CreateDirectory(ruta)
        End If
        If TextControis IsNot Nothing Then
            For i As Integer = 0 To TextControis.Length - 1
                Dim limpiar As String = TextControis(i).TextControl.Text
                Try
                    Dim temp_ruta As String = ruta & System.IO.Path.DirectorySeparatorChar & TextControis(i).Name
                    TextControis(i).TextControl.Load(temp_ruta, TXTextControl.StreamType.RichTextFormat)
                Catch ex As Exception
                    Try
                        ' On a failed load only the previous plain text is restored, so its
                        ' formatting is lost.
                        TextControis(i).TextControl.Text = limpiar
                    Catch ex2 As Exception
                    End Try
                End Try
            Next
        End If
    End Sub

#End Region


    ''''inicio rutinas de programacion
    ''Rutina Pasar Decimal a Binario
    Public Shared Function PasarDecimalABinario(ByVal num As Long) As Char()
        Dim acumulador As Long
        Dim contador As Integer
        Dim resultado As Char()
        ReDim resultado(255)
        contador = 0
        acumulador = 1
        Dim x As Integer = 0
        While acumulador <= num
            contador = contador + 1
            acumulador = acumulador * 2
        End While
        contador = contador - 1
        While x <= 255 'Bucle para limpiar la cadena del resultado
            resultado(x) = "0"
            x = x + 1
        End While
        While contador >= 0
            resultado(contador) = Char.Parse((num \ (2 ^ contador)) Mod 2)
            contador = contador - 1
        End While
        Return resultado
    End Function

    'Rutina Pasar Binario a Decimal
    Public Shared Function B2I(ByVal binario As String) As Integer
        ' Digits are read right to left with weight 2^position. For example, "1011" gives 1 + 2 +
        ' 0 + 8 = 11. An empty string gives 0. Non-digit characters make CInt throw, and values
        ' above Integer range overflow.
        Dim longitud As Integer
        Dim decimal1 As Integer
        Dim contador As Integer
        Dim bit As Integer
        longitud = Len(binario)
        For contador = 0 To longitud - 1
            bit = CInt(Mid(binario, longitud - contador, 1))
            decimal1 = CInt(decimal1 + bit * (2 ^ contador))
        Next
        Return decimal1
    End Function
    'FIN Pasar Binario a Decimal

    'Rutina Pasar Hexadecimal a Binario.

    Public Shared Function H2B(ByVal Hexadecimal As String) As String

        ' Each hex digit becomes four bits, in either case, and leading zeros are kept. For
        ' example, "1f" gives "00011111". The input must not be Nothing, because ToCharArray is
        ' called on it.
        Dim Resultado As String = ""
        Dim Binario As String = ""
        Dim longitud As Integer = 0
        Dim Array_Hex() As Char
        Dim i As Integer
        longitud = Len(Hexadecimal)
        Array_Hex = Hexadecimal.ToCharArray
        Dim Aux_separador_bin(Array_Hex.Length - 1) As String

        For i = 0 To longitud - 1
            Select Case (UCase(Array_Hex(i)))
                Case "0"c : Resultado = "0000"
                Case "1"c : Resultado = "0001"
                Case "2"c : Resultado = "0010"
                Case "3"c : Resultado = "0011"
                Case "4"c : Resultado = "0100"
                Case "5"c : Resultado = "0101"
                Case "6"c : Resultado = "0110"
                Case "7"c : Resultado = "0111"
                Case "8"c : Resultado = "1000"
                Case "9"c : Resultado = "1001"
                Case "A"c : Resultado = "1010"
                Case "B"c : Resultado = "1011"
                Case "C"c : Resultado = "1100"
                Case "D"c : Resultado = "1101"
                Case "E"c : Resultado = "1110"
                Case "F"c : Resultado = "1111"
            End Select
            Aux_separador_bin(i) = Resultado
        Next
        For i = 0 To Aux_separador_bin.Length - 1
            Binario = Binario & Aux_separador_bin(i)
        Next

        Return Binario

    End Function

    'FIN Pasar Hexadecimal a Binario.


    'fin rutinas de programacion

End Class
