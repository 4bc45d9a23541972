' Builds the report section for this form as an RTF file, driven by control states stored in the
' table FCodigo_Tecnico_DB_HS_controis. Three row lookups set flags, and those flags choose a
' template name and the title and text written into an XML file. That XML is turned into a
' generated RTF, and in one case the RTF gets text inserted from an invisible text control. The
' RTF is then renamed to the base name returned by get_fichero_rtf, optionally merged, and
' stripped of marks. A shared click handler shows a clicked image in a modal viewer.
Imports System.IO
Imports System.Text
Imports System.Data
Imports OleDb
Imports controles
Imports funciones.funciones

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Passed to every query as the error output, and the code goes on only while it is empty; a
    ''' failed rename also stores the exception message here.
    ''' </summary>
    Public error_txt As String

    Public Delegate Sub Evento_HS_e_de_aplicacionEventHandler()
    Public Delegate Sub Evento_ir_a_seccionEventHandler(ByVal num_seccion As Integer)
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)


    'Gerar RTF
    Public Sub xerar_rtf_HS()


        ' Built from the project connection, catalog connection, project path and language; used
        ' only to generate the RTF from the XML written below.
        Dim newRTF As New funciones.clase_xml(_conexionP, _conexionCat, _ruta_proxecto, idioma)

        Dim xml_texto_rtf As String
        ' The base name the finished RTF must carry; the generated file is renamed to this name.
        xml_texto_rtf = funciones.funciones.get_fichero_rtf(Id_Form_DB_HS, idiomaToInt, _conexionCat)

        Dim txtresultado_si_no As String
        Dim nomearquivo_bbdd_texto As String
        Dim nomearquivo_bbdd_asistencia As String
        Dim dtsSubPrograma_tabla As DataSet
        Dim num_regs As Integer
        ' All three start False, so a query error, a missing row or an empty table leaves them
        ' False and leads to the "not marked" branch.
        Dim asistencia_marcado, texto_marcado, si_no_marcado As Boolean
        asistencia_marcado = False
        texto_marcado = False
        si_no_marcado = False
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = _conexionP



        Dim txtxml_titulo_texto As String = ""
        txtxml_titulo_texto = txtxml_titulo_texto & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_DB_HS", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ' This query only checks that the table holds any rows; if it is empty or fails, no
        ' control lookup runs.
        dtsSubPrograma_tabla = acceso.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis", error_txt)
        If error_txt = "" Then
            If Not dtsSubPrograma_tabla Is Nothing Then
                num_regs = dtsSubPrograma_tabla.Tables(0).Rows.Count
                If num_regs > 0 Then
                    ' A control counts as marked when a row with its full name exists; the row's
                    ' columns are never read.
                    dtsSubPrograma_tabla = acceso.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si'", error_txt)
                    If error_txt = "" Then
                        If Not dtsSubPrograma_tabla Is Nothing Then
                            num_regs = dtsSubPrograma_tabla.Tables(0).Rows.Count
                            If num_regs > 0 Then
                                si_no_marcado = True
                            End If
                        End If
                    End If

                    dtsSubPrograma_tabla = acceso.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_asistencia'", error_txt)
                    If error_txt = "" Then
                        If Not dtsSubPrograma_tabla Is Nothing Then
                            num_regs = dtsSubPrograma_tabla.Tables(0).Rows.Count
                            If num_regs > 0 Then
                                asistencia_marcado = True
                            End If
                        End If
                    End If

                    dtsSubPrograma_tabla = acceso.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_texto'", error_txt)
                    If error_txt = "" Then
                        If Not dtsSubPrograma_tabla Is Nothing Then
                            num_regs = dtsSubPrograma_tabla.Tables(0).Rows.Count
                            If num_regs > 0 Then
                                texto_marcado = True
                            End If
                        End If
                    End If
                End If
            End If

        End If

        ' Example: Si and asistencia give plantilla_DB_SI with the introduction text; Si and texto
        ' give "plantilla" with the title only; Si alone gives plantilla_DB_SI with the title
        ' only; no Si gives plantilla_DB_SI with the texto_DB_HS_01 message.
        If si_no_marcado Then  'SI SE HA MARCAO EN LA PRIMERA CASILLA
            If asistencia_marcado Then 'SI ASISTENTE TECNICO
                txtresultado_si_no = "plantilla_DB_SI"
                ' The resx text is added without the first RTF text conversion; the whole fragment
                ' still gets the accent conversion before it is written.
                txtxml_titulo_texto = txtxml_titulo_texto & "<texto_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("introduccion_01", idiomaToInt, "textos_xml_db_hs") & "</texto_rtf>"
            ElseIf texto_marcado Then 'SI TEXTO
                txtresultado_si_no = "plantilla"
            Else 'SI NADA
                txtresultado_si_no = "plantilla_DB_SI"
            End If
        Else
            txtresultado_si_no = "plantilla_DB_SI"
            txtxml_titulo_texto = txtxml_titulo_texto & "<texto_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("texto_DB_HS_01", False, MsgBoxStyle.Information, "")) & "</texto_rtf>"
        End If

        ' Overwrites any existing file of the template name, in UTF-8, inside the project's
        ' Directorio folder.
        Dim salida_xml As New StreamWriter(_ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & txtresultado_si_no & ".xml", False, System.Text.Encoding.UTF8)

        salida_xml.WriteLine("<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>")
        ' Points the XML at a stylesheet with the same base name as the template.
        salida_xml.WriteLine("      <?xml-stylesheet href=" & Chr(34) & txtresultado_si_no & ".xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>")
        salida_xml.WriteLine(" <informe> ")
        ' Conversion runs once on the full title and text fragment, after all branches have
        ' appended to it.
        txtxml_titulo_texto = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(txtxml_titulo_texto)
        salida_xml.WriteLine(txtxml_titulo_texto)
        salida_xml.WriteLine(" </informe> ")

        ' Closed before gen_rtf so the XML is fully written when it is read.
        salida_xml.Close()

        ' 1ºXERAMOS RTF CORRESPONDENTE SI ASISTENCIA TECNICA
        newRTF.gen_rtf(txtresultado_si_no, Directorio, True, True, True, True, True, True, "", True)

        'Situarmonos na carpeta do proxecto
        Dim nome_orixinal_gen As String
        Dim nome_final_gen As String
        nome_orixinal_gen = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & xml_texto_rtf & "_gen.rtf"
        ' Example: with template plantilla_DB_SI, gen_rtf's output is expected as
        ' plantilla_DB_SI_gen.rtf, which later becomes the xml_texto_rtf name plus _gen.rtf.
        nome_final_gen = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & txtresultado_si_no & "_gen.rtf"   'como e indicamos no metodo anterior.

        'inserir texto en TXTextControl
        If si_no_marcado And texto_marcado Then   'con datos
            Dim directorio_normal As String
            Dim campos() As String
            Dim controles() As TextControl_01
            directorio_normal = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & txtresultado_si_no
            ' The two one-element arrays are paired by index: field name i receives the content of
            ' control i.
            ReDim campos(0)
            campos(0) = "mem_texto_rtf_mem"
            ReDim controles(0)
            controles(0) = Me.TextControl_09_invisible
            funciones.funciones.Insertar_textos_TXTextControl(campos, controles, directorio_normal, Me.TextControl_08_invisible.TextControl, "_gen.rtf")
        End If

        ' File.Move throws when the target already exists, so the old file is deleted first. An
        ' error of either step closes the connection and is passed on to the caller.
        If System.IO.File.Exists(nome_orixinal_gen) Then
            Try
                System.IO.File.Delete(nome_orixinal_gen)
            Catch ex As Exception
                acceso.cerrar_conexion()
                Throw
            End Try

        End If

        Try
            System.IO.File.Move(nome_final_gen, nome_orixinal_gen) 'movemos ficheiro final a ficheiro orixinal
        Catch ex As Exception
            error_txt = ex.Message
            acceso.cerrar_conexion()
            Throw
        End Try

        ' Reused to hold the final base name, so that mark removal acts on the renamed file.
        txtresultado_si_no = xml_texto_rtf
        If si_no_marcado And asistencia_marcado Then  ' ENGADIMOS SI TEXTO TECNICO XERAL DO PROGRAMA
            ' The merge only happens when both Si and asistencia are marked.
            XuntarRTF_DB_HS()
        End If

        ' Marks are removed from the final file in every branch.
        funciones.funciones.Quitar_marcas_en_RTF(_ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & txtresultado_si_no & "_gen.rtf")

        ' Closes the connection on the normal path; the error paths above close it before
        ' rethrowing.
        acceso.cerrar_conexion()
        acceso = Nothing
        dtsSubPrograma_tabla = Nothing

    End Sub

    'Visualizar Imaxes
    Private Sub Ctrl_imagen_01_Evento_click_sobre_la_imagen(ByVal c As controles.Ctrl_imagen) Handles _
    Ctrl_imagen_P06_04_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P06_06_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P06_10_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_06_02_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P04_02_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P05_02_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P04_07_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P39_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P27_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P30_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P09_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P48_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P34_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P15_01.Evento_click_sobre_la_imagen
        ' One handler serves fourteen image controls; the sender supplies the image and its title,
        ' and the window title is left blank.
        Dim imx As New controles.Form_mostrar_imaxe
        imx.TituloFormulario = ""
        imx.TituloImaxe = c.Titulo
        imx.Imaxe = c.Imagen
        imx.ShowDialog()
    End Sub

End Class
