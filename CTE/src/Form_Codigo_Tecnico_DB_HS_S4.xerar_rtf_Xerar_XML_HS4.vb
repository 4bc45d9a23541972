' Builds the RTF report for section 4 and then for the whole DB HS block. Each build picks a
' template, writes title and body tags into a UTF-8 XML file named after the template, and has
' clase_xml.gen_rtf render it to a template-named "_gen.rtf". Optional user text is loaded into
' that file, which is then moved onto the form's own RTF name and has its marks removed. xerar_rtf
' reads the live radio buttons, takes its body from Xerar_XML_HS4 and finishes by calling
' xerar_rtf_HS. xerar_rtf_HS reads saved rows from FCodigo_Tecnico_DB_HS_controis instead and may
' merge the section RTFs through XuntarRTF_DB_HS.
Imports Acceso_datos.Acceso_datos
Imports Idiomas.IdiomasUtilidades
Imports funciones
Imports funciones.funciones
Imports System.IO

Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Project database connection, handed to Acceso_datos in xerar_rtf_HS for the saved-control
    ''' queries and to clase_xml.
    ''' </summary>
    Public _conexionP As OleDb.OleDbConnection
    ''' <summary>
    ''' Catalogue connection that get_fichero_rtf uses to turn a form id into the RTF base name; it
    ''' also goes to clase_xml.
    ''' </summary>
    Public _conexionCAT As OleDb.OleDbConnection
    ''' <summary>
    ''' Project root, joined directly to directorio with no separator between them in every path
    ''' built here.
    ''' </summary>
    Public _ruta_proxecto As String
    ''' <summary>
    ''' On entry to xerar_rtf this holds the section 4 output name; it is borrowed for the template
    ''' name and restored after the move or when the delete or move throws.
    ''' </summary>
    Public fichero As String
    ''' <summary>
    ''' Subfolder under _ruta_proxecto holding the XML, the template outputs and the final RTFs.
    ''' </summary>
    Public directorio As String

    'subrutina para xuntar textos do rtf xerado anteriormente co resto de RTFs
    Private Sub XuntarRTF_DB_HS()

        'array de ficheiros RTF
        Dim Ficheros(5), Controis(4) As String

        ' Index 0 is the overall DB HS document and is also passed below as the destination;
        ' indices 1 to 5 are the per-section outputs, all with the same "_gen.rtf" suffix.
        Ficheros(0) = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS, idiomaToInt, _conexionCAT, "documentos") & "_gen.rtf"
        Ficheros(1) = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS1, idiomaToInt, _conexionCAT, "documentos") & "_gen.rtf"
        Ficheros(2) = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS2, idiomaToInt, _conexionCAT, "documentos") & "_gen.rtf"
        Ficheros(3) = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS3, idiomaToInt, _conexionCAT, "documentos") & "_gen.rtf"
        Ficheros(4) = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS4, idiomaToInt, _conexionCAT, "documentos") & "_gen.rtf"
        Ficheros(5) = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS5, idiomaToInt, _conexionCAT, "documentos") & "_gen.rtf"

        'array de controis
        Controis(0) = "mem_db_hs_seccion_01_mem"
        ' Five mark names against six file paths; how they are paired is up to
        ' Insertar_textos_TXTextControl.
        Controis(1) = "mem_db_hs_seccion_02_mem"
        Controis(2) = "mem_db_hs_seccion_03_mem"
        Controis(3) = "mem_db_hs_seccion_04_mem"
        Controis(4) = "mem_db_hs_seccion_05_mem"

        ' TextControl_08_invisible serves as the working editor, and "_gen.rtf" is given again as
        ' the file suffix.
        Insertar_textos_TXTextControl(Controis, Ficheros, Ficheros(0), TextControl_08_invisible.TextControl, "_gen.rtf")

    End Sub
    'subrutina para xerar un RTF
    Public Sub xerar_rtf_HS()
        Dim xml As clase_xml

        ' Renders the XML written below to RTF through gen_rtf.
        xml = New clase_xml(_conexionP, _conexionCAT, _ruta_proxecto, idioma, Nothing)

        Dim datos_DB_S1 As DataSet
        Dim texto_rtf, ficheiro_final, ficheiro_temporal, ficheiro As String
        ' Final base name of the overall document; the rendered file first takes the template's
        ' name and is renamed to this one.
        Dim ficheiro_rtf As String = get_fichero_rtf(Id_Form_DB_HS, idiomaToInt, _conexionCAT, "documentos")
        Dim tallerPequenyo As Boolean = False
        Dim TallerGrande As Boolean = False
        Dim AccesoPequenho As Boolean = False

        'miramos se é taller pequeno ou grande
        Dim meuAccesoDatos As New Acceso_datos.Acceso_datos
        ' cerrar_conexion is called at the normal end and in both file-error handlers, not when a
        ' query or the XML write throws.
        meuAccesoDatos.conexion = _conexionP

        texto_rtf = ""

        ' The title tag is always the first fragment of the body, whatever template is chosen.
        texto_rtf = texto_rtf & "<titulo_rtf>" & pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_DB_HS", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ' This query only checks that the table has rows. If it is empty or fails, error_txt is
        ' set, all three flags stay False and the else branch below writes only the title and
        ' texto_DB_HS_01.
        datos_DB_S1 = meuAccesoDatos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis", error_txt)
        If error_txt = "" Then
            If Not datos_DB_S1 Is Nothing Then
                Dim filas As Integer = datos_DB_S1.Tables(0).Rows.Count
                If filas > 0 Then
                    'miro o primeiro control
                    datos_DB_S1 = meuAccesoDatos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = '" & "FCodigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si" & "'", error_txt)
                    If error_txt = "" Then
                        If Not datos_DB_S1 Is Nothing Then
                            filas = datos_DB_S1.Tables(0).Rows.Count
                            If filas > 0 Then
                                tallerPequenyo = True
                            End If
                        End If
                    End If

                    'miro o segundo control
                    datos_DB_S1 = meuAccesoDatos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = '" & "FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_asistencia" & "'", error_txt)
                    If error_txt = "" Then
                        If Not datos_DB_S1 Is Nothing Then
                            filas = datos_DB_S1.Tables(0).Rows.Count
                            If filas > 0 Then 'acceso grande
                                TallerGrande = True
                            End If
                        End If
                    End If

                    'miro o terceiro control
                    datos_DB_S1 = meuAccesoDatos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = '" & "FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_texto" & "'", error_txt)
                    If error_txt = "" Then
                        If Not datos_DB_S1 Is Nothing Then
                            filas = datos_DB_S1.Tables(0).Rows.Count
                            If filas > 0 Then 'acceso pequenho
                                AccesoPequenho = True
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Template choice from the three flags. A row for Radio_01_asistencia gives plantilla_DB_SI
        ' with the introduction, and further down the merge of the other sections. Otherwise a row
        ' for Radio_01_texto gives "plantilla" with the user's own text. Any other case gives
        ' plantilla_DB_SI. Since TallerGrande is tested first, it wins when both rows exist.
        If tallerPequenyo Then
            If TallerGrande Then
                ficheiro = "plantilla_DB_SI"

                'hay que incluirle la primera parte del texto
                texto_rtf = texto_rtf & "<texto_rtf>" & leer_arquivo_resx("introduccion_01", idiomaToInt, "textos_xml_db_hs", True) & "</texto_rtf>"
            ElseIf AccesoPequenho Then 'acceso pequenho
                ficheiro = "plantilla"
            Else
                ficheiro = "plantilla_DB_SI"
            End If
        Else
            ' Reached when no Radio_P01_Si row was found, including when the table is empty.
            ficheiro = "plantilla_DB_SI"
            'hay que incluirle solo el primer texto
            texto_rtf = texto_rtf & "<texto_rtf>" & pasar_texto_a_texto_xml_rtf(mostrar_mensaje("texto_DB_HS_01", False, MsgBoxStyle.Information, "")) & "</texto_rtf>"
        End If


        'creamos o novo XML
        Dim fs As New StreamWriter(_ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & ficheiro & ".xml", False, System.Text.Encoding.UTF8)
        ' Append is False, so an older XML for the same template is overwritten. The stylesheet
        ' reference uses the template name, for example plantilla_DB_SI.xml pointing at
        ' plantilla_DB_SI.xslt.
        fs.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        fs.WriteLine("      <?xml-stylesheet href=""" & ficheiro & ".xslt"" type=""text/xsl""?>")
        fs.WriteLine(" <informe> ")

        ' Accent conversion runs once over the joined body, after every tag has been added.
        texto_rtf = pasar_texto_a_texto_xml_rtf_acentos(texto_rtf)
        fs.WriteLine(texto_rtf)

        fs.WriteLine(" </informe> ")
        ' Closing flushes the writer, so the whole XML is on disk before gen_rtf runs.
        fs.Close()

        xml.gen_rtf(ficheiro, directorio, True, True, True, True, True, True, "", True)

        'Xuntamos textos de RTF
        ficheiro_final = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & ficheiro_rtf & "_gen.rtf"
        ' The rendered file carries the template's name, for example plantilla_DB_SI_gen.rtf, and
        ' is moved onto ficheiro_final below.
        ficheiro_temporal = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & ficheiro & "_gen.rtf"


        'comprobamos se hai que cargar o texto propio
        If tallerPequenyo And AccesoPequenho Then
            ' The path has no suffix because "_gen.rtf" is passed separately. User text from
            ' TextControl_09_invisible is loaded under mem_texto_rtf_mem only for the "plantilla"
            ' case.
            Dim directorio_temp As String = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & ficheiro
            Dim nomes_controis(0) As String
            Dim controis_para_gardar_rtf(0) As controles.TextControl_01
            nomes_controis(0) = "mem_texto_rtf_mem"
            controis_para_gardar_rtf(0) = TextControl_09_invisible
            Insertar_textos_TXTextControl(nomes_controis, controis_para_gardar_rtf, directorio_temp, TextControl_08_invisible.TextControl, "_gen.rtf")
        End If


        ' File.Move does not overwrite an existing file, so the old output is deleted first. If
        ' either step fails, the connection is closed and the error is passed to the caller.
        If System.IO.File.Exists(ficheiro_final) Then
            Try
                File.Delete(ficheiro_final)
            Catch ex As Exception
                meuAccesoDatos.cerrar_conexion()
                Throw
            End Try

        End If
        Try
            File.Move(ficheiro_temporal, ficheiro_final)
        Catch ex As Exception
            meuAccesoDatos.cerrar_conexion()
            Throw
        End Try


        ' From here ficheiro names the final file, so the mark removal below works on the moved
        ' output and not on the template-named one.
        ficheiro = ficheiro_rtf


        ' The section RTFs are merged only in the assistance case, when both Radio_P01_Si and
        ' Radio_01_asistencia rows exist.
        If tallerPequenyo And TallerGrande Then
            XuntarRTF_DB_HS()
        End If

        ' Runs after any merge, on the final overall document.
        Quitar_marcas_en_RTF(_ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & ficheiro & "_gen.rtf")

        meuAccesoDatos.cerrar_conexion()

    End Sub
    ''' <summary>
    ''' Renders the section 4 RTF from the live controls, then rebuilds the overall DB HS document
    ''' through xerar_rtf_HS.
    ''' </summary>
    Public Sub xerar_rtf()
        Dim xml As clase_xml
        xml = New clase_xml(_conexionP, _conexionCAT, _ruta_proxecto, idioma, Nothing)
        Dim ficheiro_final, ficheiro_temporal, directorio_temp, fich_tem_final As String

        Dim texto_rtf As String = ""

        ' Keeps the caller's output name, because fichero is reused for the template name until
        ' the move is done.
        fich_tem_final = fichero

        'establecemos a plantilla
        fichero = "plantilla_B_T2"

        texto_rtf = texto_rtf & "<titulo_rtf>" & leer_arquivo_resx("db_hs_seccion_04", idiomaToInt, "Textos_xml_DB_HS4", True) & "</titulo_rtf>"

        ' Si with asistencia gives plantilla_B_T2 plus the generated body. Si with texto gives
        ' plantilla_A_T2 with only the title, and the user's text is loaded later. Si with neither
        ' gives plantilla_B_T2 with only the title. No gives plantilla_B_T2 with the fixed
        ' texto_02.
        If Radio_P01_01_Si.Checked Then
            If Radio_01_asistencia.Checked Then
                fichero = "plantilla_B_T2"
                texto_rtf = texto_rtf & Xerar_XML_HS4()
            ElseIf Radio_01_texto.Checked Then
                fichero = "plantilla_A_T2"
            End If

        ElseIf Radio_P01_01_No.Checked Then
            fichero = "plantilla_B_T2"
            'hay que incluirle la primera parte del texto
            texto_rtf = texto_rtf & "<texto_rtf>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_seccion_04_texto_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</texto_rtf>"
        End If


        'creamos o novo XML
        Dim fs As New StreamWriter(_ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        fs.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        fs.WriteLine("      <?xml-stylesheet href=""" & fichero & ".xslt"" type=""text/xsl""?>")
        fs.WriteLine(" <informe> ")

        texto_rtf = pasar_texto_a_texto_xml_rtf_acentos(texto_rtf)
        fs.WriteLine(texto_rtf)

        fs.WriteLine(" </informe> ")
        fs.Close()


        ' The third to sixth flags are False here, where xerar_rtf_HS passes True.
        xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)


        'Xuntamos textos de RTF
        ficheiro_final = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fich_tem_final & "_gen.rtf"
        ficheiro_temporal = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"

        'hay que cargar el texto del temporal
        directorio_temp = _ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero

        ' Matches the plantilla_A_T2 case above; the user's text comes from TextControl_011.
        If Radio_P01_01_Si.Checked And Radio_01_texto.Checked Then
            Dim nomes_controis(0) As String
            Dim controis_para_gardar_rtf(0) As controles.TextControl_01
            nomes_controis(0) = "mem_texto_rtf_mem"
            controis_para_gardar_rtf(0) = TextControl_011
            Insertar_textos_TXTextControl(nomes_controis, controis_para_gardar_rtf, directorio_temp, TextControl_08_invisible.TextControl, "_gen.rtf")
        End If

        If System.IO.File.Exists(ficheiro_final) Then
            Try
                File.Delete(ficheiro_final)
            Catch ex As Exception
                ' fichero is restored before rethrowing, so a failed delete does not leave it
                ' holding the template name.
                fichero = fich_tem_final
                Throw
            End Try

        End If
        Try
            File.Move(ficheiro_temporal, ficheiro_final)
        Catch ex As Exception
            ' Same restore as above, for a failed move, such as a missing template output.
            fichero = fich_tem_final
            Throw
        End Try


        'cogemos o nombre del ficheiro del que sale el campo 
        fichero = fich_tem_final

        ' fichero holds the section file name again here, so marks are removed from the moved
        ' file. The overall document is rebuilt only after this file is final.
        Quitar_marcas_en_RTF(_ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

        'ahora el codigo tecnico DB HS
        xerar_rtf_HS()
    End Sub

    ''' <summary>
    ''' Returns body fragments with no root element; xerar_rtf appends them after the title. The
    ''' order is the fixed text, helpers 2 to 5, the section 6 bodies, section 7, appendices A and
    ''' D, and the section 6 headings last.
    ''' </summary>
    Private Function Xerar_XML_HS4() As String
        Dim Texto_xml As String
        Dim Mostrar_Seccion_005 As Boolean = False
        Dim Mostrar_Seccion_0051 As Boolean = False
        Dim Mostrar_Seccion_0052 As Boolean = False
        Dim Mostrar_Seccion_0053 As Boolean = False
        Dim Mostrar_Seccion_00531 As Boolean = False
        Dim Mostrar_Seccion_00532 As Boolean = False

        'Añadimos el primer texto primitivo 
        Texto_xml = Texto_xml & "<texto_rtf>" & pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_seccion_04_texto_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</texto_rtf>"

        ' The helpers are called in this order and their fragments are concatenated in the same
        ' order.
        Texto_xml = Texto_xml & Xerar_XML_HS4_2()
        Texto_xml = Texto_xml & Xerar_XML_HS4_3()
        Texto_xml = Texto_xml & Xerar_XML_HS4_4()
        Texto_xml = Texto_xml & Xerar_XML_HS4_5()


        ' Each checked item adds its body and marks the headings above it. The headings are
        ' appended after all bodies and after the appendices below. Example: only Radio_P89_04_Si
        ' checked gives the 6, 6.3 and 6.3.2 titles, with no 6.1 or 6.2 title.
        If Radio_P89_01_Si.Checked Then
            Mostrar_Seccion_005 = True
            Mostrar_Seccion_0051 = True
            Texto_xml = Texto_xml & "<db_hs_s4_6_1_01>" & leer_arquivo_resx("db_hs_s4_6_1_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_1_01>"
        End If

        If Radio_P89_02_Si.Checked Then
            Mostrar_Seccion_005 = True
            Mostrar_Seccion_0052 = True
            Texto_xml = Texto_xml & "<db_hs_s4_6_2_01>" & leer_arquivo_resx("db_hs_s4_6_2_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_2_01>"
        End If

        ' The 6.3 heading is shared with Radio_P89_04_Si, so it is written once when either or
        ' both are checked.
        If Radio_P89_03_Si.Checked Then
            Mostrar_Seccion_005 = True
            Mostrar_Seccion_0053 = True
            Mostrar_Seccion_00531 = True
            Texto_xml = Texto_xml & "<db_hs_s4_6_3_1_01>" & leer_arquivo_resx("db_hs_s4_6_3_1_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_3_1_01>"
        End If

        If Radio_P89_04_Si.Checked Then
            Mostrar_Seccion_005 = True
            Mostrar_Seccion_0053 = True
            Mostrar_Seccion_00532 = True
            Texto_xml = Texto_xml & "<db_hs_s4_6_3_2_01>" & leer_arquivo_resx("db_hs_s4_6_3_2_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_3_2_01>"
        End If

        ' Section 7 writes its own title inline with its body, unlike section 6, whose titles are
        ' collected through the flags.
        If Radio_P90_01_Si.Checked Then
            Texto_xml = Texto_xml & "<db_hs_s4_7_titulo>" & leer_arquivo_resx("db_hs_s4_7_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_7_titulo>"
            Texto_xml = Texto_xml & "<db_hs_s4_7_01>" & leer_arquivo_resx("db_hs_s4_7_01", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_7_01>"
        End If

        ' Each appendix is independent of the others and of sections 6 and 7.
        If Radio_P91_01_Si.Checked Then
            Texto_xml = Texto_xml & "<db_hs_s4_apendice_A>" & leer_arquivo_resx("db_hs_s4_apendice_A", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_apendice_A>"
        End If
        If Radio_P91_02_Si.Checked Then
            Texto_xml = Texto_xml & "<db_hs_s4_apendice_D>" & leer_arquivo_resx("db_hs_s4_apendice_D", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_apendice_D>"
        End If

        ' True when any of the four Radio_P89 items is checked. With none checked, no section 6
        ' heading is written at all.
        If Mostrar_Seccion_005 Then
            Texto_xml = Texto_xml & "<db_hs_s4_6_titulo>" & leer_arquivo_resx("db_hs_s4_6_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_titulo>"
            If Mostrar_Seccion_0051 Then
                Texto_xml = Texto_xml & "<db_hs_s4_6_1_titulo>" & leer_arquivo_resx("db_hs_s4_6_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_1_titulo>"
            End If
            If Mostrar_Seccion_0052 Then
                Texto_xml = Texto_xml & "<db_hs_s4_6_2_titulo>" & leer_arquivo_resx("db_hs_s4_6_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_2_titulo>"
            End If
            If Mostrar_Seccion_0053 Then
                Texto_xml = Texto_xml & "<db_hs_s4_6_3_titulo>" & leer_arquivo_resx("db_hs_s4_6_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_3_titulo>"
                If Mostrar_Seccion_00531 Then
                    Texto_xml = Texto_xml & "<db_hs_s4_6_3_1_titulo>" & leer_arquivo_resx("db_hs_s4_6_3_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_3_1_titulo>"
                End If
                If Mostrar_Seccion_00532 Then
                    Texto_xml = Texto_xml & "<db_hs_s4_6_3_2_titulo>" & leer_arquivo_resx("db_hs_s4_6_3_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_6_3_2_titulo>"
                End If
            End If
        End If

        Return Texto_xml
    End Function
End Class
