' Builds a report cover page (portada) from project data and turns it into an RTF file through
' Word. On load, the form fills the architect, promoter and project-name boxes and shows any cover
' image stored earlier in the project database. On finish, it saves the image path, writes an XML
' file, and transforms it with a generated XSLT into an intermediate "_gen.rtf". It then opens
' that file in the newest Word interop that starts, inserts the image, updates fields and saves
' the final ".rtf". The file name and directory fields are set during generation and reused
' afterwards, and the Word instance is kept in a field so the Closing handler can quit it.
Imports acceso_adat = Acceso_datos
Imports funciones.funciones

Imports word2007 = Microsoft.Office.Interop.Word

Imports System.Xml.XPath
Imports System.Xml.Xsl
Imports System.Xml
Imports System.IO
Imports System.Reflection
Public Class form_portada
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Root path of the project. Every file path is built by plain concatenation, ruta_proyecto
    ''' &amp; directorio &amp; "\" &amp; fichero, so no separator is added between ruta_proyecto and
    ''' directorio.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' An empty string means no cover image: btn_finalizar skips inserting a picture in that case.
    ''' Whatever value is here, empty or not, is still written to imagen_portada.
    ''' </summary>
    Public ruta_imagen As String = ""
    ''' <summary>
    ''' Both are filled by generar_rtf and read afterwards by btn_finalizar, so they are only valid
    ''' after generar_rtf has run.
    ''' </summary>
    Dim fichero, directorio As String
    ''' <summary>
    ''' Receives error text from the loader queries and, in cargar_datos_agentes, the message of any
    ''' exception those queries raise.
    ''' </summary>
    Dim error_txt As String = ""
    ''' <summary>
    ''' oconn_P serves the project tables (Datos_Agentes, Datos_Proyecto, imagen_portada), and
    ''' oconn_CAT serves the month names and the file-name lookups. The caller must assign these
    ''' before the form loads.
    ''' </summary>
    Public oconn_P, oconn_G, oconn_CAT As OleDb.OleDbConnection
    Public id_proyecto As Integer
    Private accesoBD As New acceso_adat.Acceso_datos
    Private funciones As New funciones.funciones
    ''' <summary>
    ''' btn_finalizar assigns at most one of these Word instances, and form_portada_Closing quits
    ''' whichever is not Nothing.
    ''' </summary>
    Dim word_97 As word97.ApplicationClass
    Dim word_2000 As word2000.Application
    Dim word_2003 As word2003.Application
    Dim word_XPdll As word2002.Application
    Dim word_2007 As word2007.Application
    ''' <summary>
    ''' Lets the user pick a cover image, starting in the project's "05 Documentos asociados"
    ''' folder. The current directory is saved first and restored afterwards so that later code
    ''' reading it, such as genera_rtf passing it to gen_xslt, sees the original directory.
    ''' </summary>
    Private Sub btn_imagen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_imagen.Click
        Dim currentdir As String
        currentdir = Directory.GetCurrentDirectory()
        Dim dlg As OpenFileDialog = New OpenFileDialog

        dlg.InitialDirectory = ruta_proyecto & "\05 Documentos asociados"
        If dlg.ShowDialog() = DialogResult.OK Then
            ruta_imagen = dlg.FileName
            ' Only the preview is shrunk; ruta_imagen keeps the full path of the original file for
            ' insertion into Word.
            img_portada.Image = CalculateThumbnailSize(Image.FromFile(dlg.FileName), img_portada.Width, img_portada.Height)

        End If
        Directory.SetCurrentDirectory(currentdir)
    End Sub

    ''' <summary>
    ''' Produces the final RTF: it starts Word, saves the image path, generates the intermediate
    ''' RTF, then opens, completes and saves it through Word before closing the form with OK.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        Dim type_doc As Object
        Dim type_app As String
        Dim paragraphCount As Object
        Dim fin_rangeCount As Object
        Dim documento2 As Object


        'arrancamos la aplicacion word 
        Try
            word_2007 = New word2007.ApplicationClass
            type_app = "2007"

        Catch w2007 As System.Runtime.InteropServices.COMException
            Try
                word_2003 = New word2003.ApplicationClass
                type_app = "2003"

            Catch w2003 As System.Runtime.InteropServices.COMException
                Try
                    word_XPdll = New word2002.ApplicationClass
                    type_app = "XP"

                Catch wxp As System.Runtime.InteropServices.COMException

                    Try
                        word_2000 = New word2000.ApplicationClass
                        type_app = "2000"

                    Catch w2000 As System.Runtime.InteropServices.COMException
                        Try
                            word_97 = New word97.ApplicationClass
                            type_app = "97"

                        Catch w97 As Exception

                        End Try

                    End Try
                End Try
            End Try
        End Try
        ' The order matters: grabar_imagen stores the path, and generar_rtf sets fichero and
        ' directorio and writes the "_gen.rtf" that Open reads below.
        grabar_imagen()
        generar_rtf()
        ' Each Case stores the application, a document object and the two enum values as Object,
        ' so the With block below runs late-bound against any of the versions.
        Select Case type_app
            Case "97"
                documento2 = word_97
                type_doc = New word97.DocumentClass
                paragraphCount = word97.WdStoryType.wdMainTextStory
                fin_rangeCount = word97.WdCollapseDirection.wdCollapseEnd

            Case "2000"
                documento2 = word_2000
                type_doc = New word2000.DocumentClass
                paragraphCount = word2000.WdStoryType.wdMainTextStory
                fin_rangeCount = word2000.WdCollapseDirection.wdCollapseEnd
            Case "XP"
                documento2 = word_XPdll
                type_doc = New word2002.DocumentClass
                paragraphCount = word2002.WdStoryType.wdMainTextStory
                fin_rangeCount = word2002.WdCollapseDirection.wdCollapseEnd
            Case "2003"
                documento2 = word_2003
                type_doc = New word2003.DocumentClass
                paragraphCount = word2003.WdStoryType.wdMainTextStory
                fin_rangeCount = word2003.WdCollapseDirection.wdCollapseEnd

            Case "2007"
                documento2 = word_2007
                type_doc = New word2007.DocumentClass
                paragraphCount = word2007.WdStoryType.wdMainTextStory
                fin_rangeCount = word2007.WdCollapseDirection.wdCollapseEnd

        End Select

        Try
            'abrir el documento generado de word
            With documento2
                .Visible = False 'establecemos la propiedad visible a false. de esta manera no se nos muestra todo el proceso de creacion del informe
                'con esto conseguimos ocultar la ventana de word
                type_doc = .Documents.Open(ruta_proyecto & directorio & "\" & fichero & "_gen.rtf")
                ' The picture is added at the selection's range, and StartOf has just put that
                ' range at the start of the main text story. Type.Missing leaves the three
                ' optional AddPicture arguments at their defaults.
                .Selection.StartOf(paragraphCount)
                If ruta_imagen <> "" Then
                    Dim fin_rango2Count As Object = Type.Missing
                    .ActiveDocument.Content.Collapse(fin_rangeCount)
                    .ActiveWindow.Selection.Range.InlineShapes.AddPicture(ruta_imagen, fin_rango2Count, fin_rango2Count, fin_rango2Count)
                End If
                ' Fields are refreshed before saving under the final ".rtf" name. The intermediate
                ' file is deleted only if the save succeeds, because the delete sits in the same
                ' Try.
                type_doc.Fields.Update()
                type_doc.SaveAs(ruta_proyecto & directorio & "\" & fichero & ".rtf")
            End With

            File.Delete(ruta_proyecto & directorio & "\" & fichero & "_gen.rtf")
        Catch ex As Exception
        End Try
        ' The dialog result is set to OK whether or not the Word steps succeeded.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Upserts the image path into imagen_portada, keyed by the cover's RTF file name from
    ''' get_fichero_rtf. Double quotes inside values are doubled to fit the quoted SQL literals; for
    ''' example, a"b is written as "a""b". Any query error is treated as a missing table: the table
    ''' is created and a row inserted. The connection is closed at the end.
    ''' </summary>
    Private Sub grabar_imagen()
        Dim errores As String
        Dim dataset As DataSet
        accesoBD.conexion = oconn_P
        'comprobamos si ya hay grabada una imagen
        dataset = accesoBD.ejecuta_consulta("select * from imagen_portada where portada=" & Chr(34) & Replace(funciones.get_fichero_rtf(Id_Form, idiomaToInt, oconn_CAT, "tabla_portada"), Chr(34), Chr(34) & Chr(34)) & Chr(34), errores)
        If errores = "" Then 'no hay error
            If dataset.Tables(0).Rows.Count > 0 Then 'si ya hay datos
                errores = accesoBD.ejecuta_actualizacion("update imagen_portada set ruta_imagen = " & Chr(34) & Replace(ruta_imagen, Chr(34), Chr(34) & Chr(34)) & Chr(34) & " where portada=" & Chr(34) & Replace(funciones.get_fichero_rtf(Id_Form, idiomaToInt, oconn_CAT, "tabla_portada"), Chr(34), Chr(34) & Chr(34)) & Chr(34))
            Else
                errores = accesoBD.ejecuta_actualizacion("insert into imagen_portada (portada,ruta_imagen) values (" & Chr(34) & Replace(funciones.get_fichero_rtf(Id_Form, idiomaToInt, oconn_CAT, "tabla_portada"), Chr(34), Chr(34) & Chr(34)) & Chr(34) & ", " & Chr(34) & Replace(ruta_imagen, Chr(34), Chr(34) & Chr(34)) & Chr(34) & ")")
            End If
        Else
            accesoBD.ejecuta_actualizacion("CREATE TABLE imagen_portada (portada text(50) NULL, ruta_imagen text NULL)")
            errores = accesoBD.ejecuta_actualizacion("insert into imagen_portada (portada,ruta_imagen) values (" & Chr(34) & Replace(funciones.get_fichero_rtf(Id_Form, idiomaToInt, oconn_CAT, "tabla_portada"), Chr(34), Chr(34) & Chr(34)) & Chr(34) & ", " & Chr(34) & Replace(ruta_imagen, Chr(34), Chr(34) & Chr(34)) & Chr(34) & ")")
        End If
        accesoBD.cerrar_conexion()
    End Sub

    ''' <summary>
    ''' Rebuilds the XML and XSLT for this cover, then hides both files. Attributes are reset to
    ''' Normal before each delete, which clears the Hidden flag set at the end of a previous run and
    ''' any read-only flag that File.Delete would reject.
    ''' </summary>
    Private Sub generar_rtf()
        fichero = funciones.get_fichero_rtf(Id_Form, idiomaToInt, oconn_CAT, "tabla_portada")
        directorio = funciones.get_directorio_rtf(Id_Form, idiomaToInt, oconn_CAT, "tabla_portada")



        'Borramos los ficheros xml y xslt anteriores por si hubiera modificaciones

        If System.IO.File.Exists(ruta_proyecto & directorio & "\" & fichero & ".xslt") Then
            System.IO.File.SetAttributes(ruta_proyecto & directorio & "\" & fichero & ".xslt", IO.FileAttributes.Normal)
            System.IO.File.Delete(ruta_proyecto & directorio & "\" & fichero & ".xslt")
        End If

        If System.IO.File.Exists(ruta_proyecto & directorio & "\" & fichero & ".xml") Then
            System.IO.File.SetAttributes(ruta_proyecto & directorio & "\" & fichero & ".xml", IO.FileAttributes.Normal)
            System.IO.File.Delete(ruta_proyecto & directorio & "\" & fichero & ".xml")
        End If
        ' montar_xml must run first, because genera_rtf loads the ".xml" it writes. Both files
        ' must exist before the Hidden attributes are set below.
        montar_xml()
        genera_rtf()
        System.IO.File.SetAttributes(ruta_proyecto & directorio & "\" & fichero & ".xslt", IO.FileAttributes.Hidden)
        System.IO.File.SetAttributes(ruta_proyecto & directorio & "\" & fichero & ".xml", IO.FileAttributes.Hidden)
    End Sub
    ''' <summary>
    ''' Writes the cover data as XML. The month name comes from the meses table, looked up by month
    ''' number and language. If no row is found, mes stays Nothing and the date reads "5 de  de "
    ''' followed by the year for day 5.
    ''' </summary>
    Private Sub montar_xml()
        Dim dataset As DataSet
        Dim errores As String = ""
        Dim mes As String
        accesoBD.conexion = oconn_CAT
        dataset = accesoBD.ejecuta_consulta("select * from meses where id_mes=" & fecha.Value.Month & " and id_idioma=" & idiomaToInt, errores)

        If dataset.Tables(0).Rows.Count > 0 Then
            mes = dataset.Tables(0).Rows(0).Item("nombre_mes")
        End If
        'generamos el xml a partir de los datos de la base de datos
        Dim doc_xml As StreamWriter
        If Not System.IO.Directory.Exists(ruta_proyecto & directorio) Then
            System.IO.Directory.CreateDirectory(ruta_proyecto & directorio)
        End If
        ' Passing False overwrites any existing file, and the file is written as UTF-8.
        doc_xml = New StreamWriter(ruta_proyecto & directorio & "\" & fichero & ".xml", False, System.Text.Encoding.UTF8)

        Dim xml As String
        xml = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        xml += "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>"

        xml += "<informe>"
        xml += "<nombre_proyecto>"
        xml += Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_nombre.Text)
        xml += "</nombre_proyecto>"
        xml += "<arquitecto_proyecto>"
        xml += Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_arquitecto.Text)
        xml += "</arquitecto_proyecto>"
        xml += "<promotor_proyecto>"
        xml += Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_promotor.Text)
        xml += "</promotor_proyecto>"
        xml += "<fecha_proyecto>"
        xml += fecha.Value.Day.ToString & " de " & mes & " de " & fecha.Value.Year.ToString

        xml += "</fecha_proyecto>"

        ' The whole string, including the declarations and tags, goes through
        ' pasar_texto_a_texto_xml_rtf_acentos. The closing "</informe>" is written afterwards and
        ' does not go through it.
        xml = funciones.pasar_texto_a_texto_xml_rtf_acentos(xml)
        doc_xml.WriteLine(xml)
        doc_xml.WriteLine("</informe>")
        doc_xml.Close()
    End Sub
    ''' <summary>
    ''' gen_xslt writes the ".xslt" that the transform loads. With XmlResolver set to Nothing, the
    ''' XML loads without resolving external resources. Load and transform errors are shown in a
    ''' message box but not rethrown, so btn_finalizar carries on afterwards. The output is written
    ''' in the system default encoding to "_gen.rtf" and then passed to Quitar_marcas_en_RTF.
    ''' </summary>
    Private Sub genera_rtf()
        Dim currentdir As String
        currentdir = Directory.GetCurrentDirectory().ToString
        funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, currentdir)

        Dim ElementoXML As New XmlDocument
        ElementoXML.XmlResolver = Nothing
        currentdir = Directory.GetCurrentDirectory().ToString

        Try
            ElementoXML.Load(ruta_proyecto & directorio & "\" & fichero & ".xml")
        Catch e As Exception
            MsgBox(e.Message, MsgBoxStyle.Critical)
        End Try
        Dim MiTransformador As New XslTransform()
        Try
            Dim XmlWriter As New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            Dim t As New XslTransform
            t.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            t.Transform(ElementoXML, Nothing, XmlWriter, Nothing)

            XmlWriter.Close()
            Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        Catch e As Exception
            MsgBox(e.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Scales the image to fit MaxWidth by MaxHeight while keeping its aspect ratio, matching
    ''' whichever side overflows the box more. For 800x600 into 200x200, 4 is greater than 3, so
    ''' width becomes 200 and height 200/1.333 = 150. For 300x600, 1.5 is not greater than 3, so
    ''' height becomes 200 and width 100. Smaller images are enlarged: 100x50 becomes 200x100.
    ''' </summary>
    Private Function CalculateThumbnailSize(ByRef Img As System.Drawing.Image, ByVal MaxWidth As Integer, ByVal MaxHeight As Integer) As System.Drawing.Image
        If Img Is Nothing Then Return Nothing
        Dim renderRatio As Single
        Dim newWidth As Integer
        Dim newHeight As Integer
        'calculate the w and h
        If (Img.Width / MaxWidth > Img.Height / MaxHeight) Then
            renderRatio = Img.Width / Img.Height
            newWidth = CType(Img.Width / (Img.Width / MaxWidth), Integer)
            newHeight = CType((newWidth / renderRatio), Integer)
        Else
            renderRatio = Img.Height / Img.Width
            newHeight = CType(Img.Height / (Img.Height / MaxHeight), Integer)
            newWidth = CType((newHeight / renderRatio), Integer)
        End If
        Return Img.GetThumbnailImage(newWidth, newHeight, Nothing, Nothing)
    End Function
    ''' <summary>
    ''' Fills the text boxes first, then loads any stored image; these steps also set ruta_imagen
    ''' before btn_finalizar can use it.
    ''' </summary>
    Private Sub form_portada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargar_datos_agentes()
        cargar_datos_obra()
        cargar_imagen()
    End Sub
    ''' <summary>
    ''' Joins agents of type 1 into tb_arquitecto and type 4 into tb_promotor. The first name stands
    ''' alone, middle ones follow ", ", and the last follows the "conjuncion_Y" message; each entry
    ''' is Nombre, two spaces, Apellido. With three rows the result is "A  B, C  D", then the
    ''' conjunction, then "E  F". If a query fails, the datasets stay Nothing, the outer empty Catch
    ''' absorbs the error, and the boxes keep their previous text.
    ''' </summary>
    Private Sub cargar_datos_agentes()
        Dim dataset As DataSet
        Dim dataset2 As DataSet
        Try
            accesoBD.conexion = oconn_P
            dataset = accesoBD.ejecuta_consulta("SELECT * FROM Datos_Agentes where id_tipo=1", error_txt)
            accesoBD.conexion = oconn_P
            dataset2 = accesoBD.ejecuta_consulta("SELECT * FROM Datos_Agentes where id_tipo=4", error_txt)
        Catch ex As Exception
            error_txt = ex.Message
        End Try
        Dim cadena As String
        Dim i As Integer
        Try
            If dataset.Tables("tabla").Rows.Count = 0 Then
            Else
                cadena = ""
                For i = 0 To dataset.Tables("tabla").Rows.Count - 1
                    If i = 0 Then
                        cadena = cadena & FixNull(dataset.Tables("tabla").Rows(i)("Nombre")) & "  " & FixNull(dataset.Tables("tabla").Rows(i)("Apellido"))
                    End If
                    If i > 0 And i <> dataset.Tables("tabla").Rows.Count - 1 Then
                        cadena = cadena & ", " & FixNull(dataset.Tables("tabla").Rows(i)("Nombre")) & "  " & FixNull(dataset.Tables("tabla").Rows(i)("Apellido"))
                    End If
                    If i > 0 And i = dataset.Tables("tabla").Rows.Count - 1 Then
                        cadena = cadena & mostrar_mensaje("conjuncion_Y", False) & FixNull(dataset.Tables("tabla").Rows(i)("Nombre")) & "  " & FixNull(dataset.Tables("tabla").Rows(i)("Apellido"))
                    End If
                Next i
                tb_arquitecto.Text = cadena
            End If

            If dataset2.Tables("tabla").Rows.Count = 0 Then
            Else
                cadena = ""
                For i = 0 To dataset2.Tables("tabla").Rows.Count - 1
                    If i = 0 Then
                        cadena = cadena & FixNull(dataset2.Tables("tabla").Rows(i)("Nombre")) & "  " & FixNull(dataset2.Tables("tabla").Rows(i)("Apellido"))
                    End If
                    If i > 0 And i <> dataset2.Tables("tabla").Rows.Count - 1 Then
                        cadena = cadena & ", " & FixNull(dataset2.Tables("tabla").Rows(i)("Nombre")) & "  " & FixNull(dataset2.Tables("tabla").Rows(i)("Apellido"))
                    End If
                    If i > 0 And i = dataset2.Tables("tabla").Rows.Count - 1 Then
                        cadena = cadena & mostrar_mensaje("conjuncion_Y", False) & FixNull(dataset2.Tables("tabla").Rows(i)("Nombre")) & "  " & FixNull(dataset2.Tables("tabla").Rows(i)("Apellido"))
                    End If
                Next i
                tb_promotor.Text = cadena
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Only the first row's nombre_proy is used; passing it through FixNull happens before
    ''' PonCominhasNoFormulario.
    ''' </summary>
    Private Sub cargar_datos_obra()
        Dim dataset As DataSet
        accesoBD.conexion = oconn_P
        dataset = accesoBD.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        If dataset.Tables(0).Rows.Count > 0 Then
            tb_nombre.Text = PonCominhasNoFormulario(FixNull(dataset.Tables(0).Rows(0)("nombre_proy")))
        End If
        accesoBD.cerrar_conexion()
    End Sub
    ''' <summary>
    ''' Restores the image saved by grabar_imagen. ruta_imagen takes the stored path even when the
    ''' file no longer exists, and only the preview depends on File.Exists. A query error is treated
    ''' as a missing table, which is then created.
    ''' </summary>
    Private Sub cargar_imagen()
        Dim errores As String
        Dim dataset As DataSet
        accesoBD.conexion = oconn_P
        'comprobamos si ya hay grabada una imagen
        dataset = accesoBD.ejecuta_consulta("select * from imagen_portada where portada=" & Chr(34) & Replace(funciones.get_fichero_rtf(Id_Form, idiomaToInt, oconn_CAT, "tabla_portada"), Chr(34), Chr(34) & Chr(34)) & Chr(34), errores)
        If errores = "" Then 'no hay error
            If dataset.Tables(0).Rows.Count > 0 Then 'si ya hay datos
                ruta_imagen = FixNull(dataset.Tables(0).Rows(0)("ruta_imagen"))
                If System.IO.File.Exists(ruta_imagen) Then
                    img_portada.Image = CalculateThumbnailSize(Image.FromFile(ruta_imagen), img_portada.Width, img_portada.Height)
                End If
            End If
        Else
            accesoBD.ejecuta_actualizacion("CREATE TABLE imagen_portada (portada varchar(50), ruta_imagen varchar(255))")

        End If
    End Sub

    ''' <summary>
    ''' Quits any Word instance this form started, passing Missing.Value for Quit's three optional
    ''' arguments. Errors are ignored so closing always proceeds. The 2007 object is cast to
    ''' _Application so that Quit resolves to the method.
    ''' </summary>
    Private Sub form_portada_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        'variable que se encarga de cerrar el proceso
        If Not word_97 Is Nothing Then
            Try
                word_97.Quit(Missing.Value, Missing.Value, Missing.Value)

            Catch ex As Exception
            End Try
        End If
        If Not word_2000 Is Nothing Then
            Try
                word_2000.Quit(Missing.Value, Missing.Value, Missing.Value)

            Catch ex As Exception
            End Try
        End If

        If Not word_2003 Is Nothing Then
            Try
                word_2003.Quit(Missing.Value, Missing.Value, Missing.Value)

            Catch ex As Exception
            End Try
        End If
        If Not word_XPdll Is Nothing Then
            Try
                word_XPdll.Quit(Missing.Value, Missing.Value, Missing.Value)

            Catch ex As Exception
            End Try
        End If
        If Not word_2007 Is Nothing Then
            Try
                CType(word_2007, word2007._Application).Quit(Missing.Value, Missing.Value, Missing.Value)

            Catch ex As Exception
            End Try
        End If


    End Sub
End Class
