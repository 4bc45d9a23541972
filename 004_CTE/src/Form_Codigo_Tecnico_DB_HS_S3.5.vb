Imports funciones
Imports controles
Imports Microsoft.VisualBasic.ApplicationServices
Imports idiomas.IdiomasUtilidades

Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx
    Private Const RTF_P01_01 As String = "DB_HS_RTF_S3_info_01"

    ''' <summary>
    ''' Runs only when one of the two radios is checked. With neither checked nothing changes and no
    ''' event is raised. The event is raised after Es_de_aplicacion is set, so handlers see the new
    ''' value.
    ''' </summary>
    Private Sub Sub_Quavirix_P01_01_Si()
        If Quavirix_P01_01_Si.Checked Then
            Es_de_aplicacion = True
            ' Panel 02 is shown inside panel 01 before the justification panels are laid out from
            ' the radios' current state.
            Poner_Panel(Panel_DB_HS3_02, Panel_DB_HS3_01)
            Colocar_paneles_QUAVIRIX_01_asistencia()
            RaiseEvent Evento_HS_e_de_aplicacion()
        ElseIf Quavirix_P01_01_No.Checked Then
            Es_de_aplicacion = False
            ' Panel 01 stays. Every panel from 02 to 49, including 43_b, must be listed here, or a
            ' new panel would stay visible when the section does not apply.
            Quitar_Panel(Panel_DB_HS3_02)
            Quitar_Panel(Panel_DB_HS3_03)
            Quitar_Panel(Panel_DB_HS3_04)
            Quitar_Panel(Panel_DB_HS3_05)
            Quitar_Panel(Panel_DB_HS3_06)
            Quitar_Panel(Panel_DB_HS3_07)
            Quitar_Panel(Panel_DB_HS3_08)
            Quitar_Panel(Panel_DB_HS3_09)
            Quitar_Panel(Panel_DB_HS3_10)
            Quitar_Panel(Panel_DB_HS3_11)
            Quitar_Panel(Panel_DB_HS3_12)
            Quitar_Panel(Panel_DB_HS3_13)
            Quitar_Panel(Panel_DB_HS3_14)
            Quitar_Panel(Panel_DB_HS3_15)
            Quitar_Panel(Panel_DB_HS3_16)
            Quitar_Panel(Panel_DB_HS3_17)
            Quitar_Panel(Panel_DB_HS3_18)
            Quitar_Panel(Panel_DB_HS3_19)
            Quitar_Panel(Panel_DB_HS3_20)
            Quitar_Panel(Panel_DB_HS3_21)
            Quitar_Panel(Panel_DB_HS3_22)
            Quitar_Panel(Panel_DB_HS3_23)
            Quitar_Panel(Panel_DB_HS3_24)
            Quitar_Panel(Panel_DB_HS3_25)
            Quitar_Panel(Panel_DB_HS3_26)
            Quitar_Panel(Panel_DB_HS3_27)
            Quitar_Panel(Panel_DB_HS3_28)
            Quitar_Panel(Panel_DB_HS3_29)
            Quitar_Panel(Panel_DB_HS3_30)
            Quitar_Panel(Panel_DB_HS3_31)
            Quitar_Panel(Panel_DB_HS3_32)
            Quitar_Panel(Panel_DB_HS3_33)
            Quitar_Panel(Panel_DB_HS3_34)
            Quitar_Panel(Panel_DB_HS3_35)
            Quitar_Panel(Panel_DB_HS3_36)
            Quitar_Panel(Panel_DB_HS3_37)
            Quitar_Panel(Panel_Db_HS3_38)
            Quitar_Panel(Panel_DB_HS3_39)
            Quitar_Panel(Panel_DB_HS3_40)
            Quitar_Panel(Panel_DB_HS3_41)
            Quitar_Panel(Panel_DB_HS3_42)
            Quitar_Panel(Panel_DB_HS3_43)
            Quitar_Panel(Panel_DB_HS3_43_b)
            Quitar_Panel(Panel_Db_HS3_44)
            Quitar_Panel(Panel_DB_HS3_45)
            Quitar_Panel(Panel_DB_HS3_46)
            Quitar_Panel(Panel_DB_HS3_47)
            Quitar_Panel(Panel_DB_HS3_48)
            Quitar_Panel(Panel_DB_HS3_49)
            RaiseEvent Evento_HS_e_de_aplicacion()
        End If
    End Sub
    
    Private Sub Sub_Xerando_datos()
        Try
            xerar_rtf()
        Catch ex As Exception
        End Try
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub
#Region "Grabar datos a base de datos"
    Private Sub Sub_Grabando_datos()

        ' grabar_datos runs first. If it throws, neither the RTF nor the state is written. Errors
        ' are swallowed so that the status form is always closed.
        Try
            Me.grabar_datos()
            xerar_rtf()
            grabar_estado()
        Catch ex As Exception

        End Try

        If Not F Is Nothing Then
            F.Close()
        End If

    End Sub
    Private Sub Sub_Rematando_datos()

        ' Same order as saving, but the final step records the section as finished.
        Try
            Me.grabar_datos()
            xerar_rtf()
            grabar_estado_finalizar()
        Catch ex As Exception

        End Try

        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub
#End Region
    ''' <summary>
    ''' The resource name is the constant followed by the RTF extension for the chosen language. The
    ''' text is loaded read-only.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS3_01(ByVal idioma As Idiomas.idiomasutilidades.idiomas)
        control_informacion_P01_01.Cargar_RTF( _
            Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P01_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), _
            RichTextBoxStreamType.RichText, "", "", "", Form_Informacion_Rtf.visualizar_rtf.solo_lectura)
    End Sub

#Region "Sub para o control"
    Private Sub Quavirix_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Quavirix_01_texto.CheckedChanged
        ' Only this radio is wired here, so the layout is refreshed whenever its checked state
        ' changes.
        Colocar_paneles_QUAVIRIX_01_asistencia()
    End Sub
#End Region
#Region "rtf HS"
    Private Sub XuntarRTF_DB_HS()
        'Preparamos el vector con los ficheros a combinar
        '***************************************************************

        Dim RutasRtf(5) As String
        Dim nomes_temp_insert_text(4) As String

        ' Each path is <project><directory>\<catalogue document name>_gen.rtf. For example, a
        ' catalogue name "hs1" gives ...\hs1_gen.rtf.
        RutasRtf(0) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.get_fichero_rtf(Id_Form_DB_HS, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(1) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.get_fichero_rtf(Id_Form_DB_HS1, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(2) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.get_fichero_rtf(Id_Form_DB_HS2, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(3) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.get_fichero_rtf(Id_Form_DB_HS3, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(4) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.get_fichero_rtf(Id_Form_DB_HS4, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(5) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.get_fichero_rtf(Id_Form_DB_HS5, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"

        nomes_temp_insert_text(0) = "mem_db_hs_seccion_01_mem"
        nomes_temp_insert_text(1) = "mem_db_hs_seccion_02_mem"
        nomes_temp_insert_text(2) = "mem_db_hs_seccion_03_mem"
        nomes_temp_insert_text(3) = "mem_db_hs_seccion_04_mem"
        nomes_temp_insert_text(4) = "mem_db_hs_seccion_05_mem"
        
        ' There are six paths against five mark names, and RutasRtf(0) is also passed as the
        ' target document.
        insertar_textos_TXTextControl(nomes_temp_insert_text, _
                                        RutasRtf, _
                                        RutasRtf(0), _
                                        Me.TextControl_08_invisible.TextControl, _
                                        "_gen.rtf")


    End Sub
#End Region
#Region "xerar rtf HS"
    Public Sub xerar_rtf_HS()

        Dim ds As DataSet
        Dim err As String = Nothing
        Dim sql As String
        Dim ruta As String
        Dim B_E As Boolean
        Dim B_E_SI As Boolean
        Dim B_T As Boolean

        Dim Xml As clase_xml = New funciones.clase_xml(_conexionP, _conexionCat, _ruta_proxecto, Idioma, Nothing)
        Dim fich_dest As String
        Dim texto_a_meter_xml As String
        fich_dest = get_fichero_rtf(Id_Form_DB_HS, idiomaToInt, _conexionCat, "documentos")
        B_E = False
        B_E_SI = False
        B_T = False

        Dim ac_datos As New Acceso_datos.Acceso_datos
        ac_datos.conexion = _conexionP

        texto_a_meter_xml += "<titulo_rtf>" + pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_DB_HS", False, MsgBoxStyle.Information, "")) + "</titulo_rtf>"
        ' The flags come from saved rows of FCodigo_Tecnico_DB_HS_controis, not from this form's
        ' controls. A row's presence for a control name means that option was chosen. If the table
        ' is empty or the first query fails, every flag stays False and the not-applicable branch
        ' is taken.
        ds = ac_datos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis", err)
        Dim num_filas As Integer
        If err = "" Then
            If Not ds Is Nothing Then
                num_filas = ds.Tables(0).Rows.Count
                If num_filas > 0 Then
                    ds = ac_datos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Quavirix_P01_Si'", err)
                    If err = "" Then
                        If Not ds Is Nothing Then
                            num_filas = ds.Tables(0).Rows.Count
                            If num_filas > 0 Then
                                B_E = True
                            End If
                        End If
                    End If
                    ds = ac_datos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Quavirix_01_asistencia'", err)
                    If err = "" Then
                        If Not ds Is Nothing Then
                            num_filas = ds.Tables(0).Rows.Count
                            If num_filas > 0 Then
                                B_E_SI = True
                            End If
                        End If
                    End If
                    ds = ac_datos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Quavirix_01_texto'", err)
                    If err = "" Then
                        If Not ds Is Nothing Then
                            num_filas = ds.Tables(0).Rows.Count
                            If num_filas > 0 Then
                                B_T = True
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Templates by flags: applicable and assisted gives plantilla_DB_SI with the introduction,
        ' and it is merged below. Applicable with text gives plantilla with the user text
        ' inserted. Applicable with neither gives plantilla_DB_SI with only the title. Not
        ' applicable gives plantilla_DB_SI with the not-applicable text.
        If B_E Then
            If B_E_SI Then
                ruta = "plantilla_DB_SI"
                texto_a_meter_xml += "<texto_rtf>" + leer_arquivo_resx("introduccion_01", CType(idiomaToInt, Idiomas.Idiomasutilidades.Idiomas), "textos_xml_db_hs", True) + "</texto_rtf>"
            ElseIf B_T Then
                ruta = "plantilla"
            Else
                ruta = "plantilla_DB_SI"
            End If

        Else
            ruta = "plantilla_DB_SI"
            texto_a_meter_xml += "<texto_rtf>" + pasar_texto_a_texto_xml_rtf(mostrar_mensaje("texto_DB_HS_01", False, MsgBoxStyle.Information, "")) + "</texto_rtf>"
        End If
        ' The XML is named after the template and overwritten on every run. The stylesheet href
        ' uses the same base name, so <template>.xslt must sit in the same directory.
        Dim f2 = New IO.StreamWriter(_ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + ruta + ".xml", False, System.Text.Encoding.UTF8)
        f2.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        f2.WriteLine("      <?xml-stylesheet href=""" + ruta + ".xslt"" type=""text/xsl""?>")

        f2.WriteLine(" <informe> ")
        texto_a_meter_xml = funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_a_meter_xml)
        f2.WriteLine(texto_a_meter_xml)
        f2.WriteLine(" </informe> ")
        f2.Close()

        Xml.gen_rtf(ruta, directorio, True, True, True, True, True, True, "", True)

        Dim rtf_alb As String
        Dim rtf_final As String
        rtf_final = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fich_dest + "_gen.rtf"
        rtf_alb = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + ruta + "_gen.rtf"
        ' In this branch the inserted text comes from TextControl_09_invisible, not from this
        ' form's TextControl_011.
        If B_E And B_T Then
            Dim ruta_rtf_texto As String
            Dim nomes_temp_insert_text(0) As String
            Dim controls_temp_insert_text(0) As TextControl_01
            ruta_rtf_texto = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + ruta
            nomes_temp_insert_text(0) = "mem_texto_rtf_mem"
            controls_temp_insert_text(0) = Me.TextControl_09_invisible
            insertar_textos_TXTextControl(nomes_temp_insert_text, _
                                       controls_temp_insert_text, _
                                       ruta_rtf_texto, _
                                       Me.TextControl_08_invisible.TextControl, _
                                       "_gen.rtf")

        End If

        If System.IO.File.Exists(rtf_final) Then
            Try
                System.IO.File.Delete(rtf_final)
            Catch ex As Exception
            End Try
        End If
        Try
            System.IO.File.Move(rtf_alb, rtf_final)
        Catch ex As Exception

        End Try

        ' ruta now holds the final document name, so marks are stripped from the renamed file, not
        ' from the template output.
        ruta = fich_dest
        ' The six section documents are merged only when the section applies and is justified by
        ' assistance.
        If B_E And B_E_SI Then
            XuntarRTF_DB_HS()
        End If

        Quitar_marcas_en_RTF(_ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + ruta + "_gen.rtf") 'trato os RTFS para que non se vexan as marcas

        ac_datos.cerrar_conexion()

    End Sub
#End Region
    Public Sub xerar_rtf()
        Dim rtf_alb As String
        Dim rtf_out As String
        Dim rtf_final As String
        Dim Xml As clase_xml = New funciones.clase_xml(_conexionP, _conexionCat, _ruta_proxecto, Idioma, Nothing)
        Dim texto_a_meter_xml As String = ""
        Dim fich_dest As String

        fich_dest = fichero
        ' fichero holds the caller's document name on entry and is reused here as the template
        ' name. It is restored from fich_dest before the mark stripping, which must act on the
        ' final document name.
        fichero = "plantilla_B_T2"
        texto_a_meter_xml += "<titulo_rtf>" + leer_arquivo_resx("db_hs_seccion_03", CType(idiomaToInt, Idiomas.Idiomasutilidades.Idiomas), "Textos_xml_DB_HS3", True) + "</titulo_rtf>"

        ' If Si is checked with neither justification option, or neither Si nor No is checked, the
        ' report uses plantilla_B_T2 and holds only the title.
        If Quavirix_P01_01_Si.Checked Then
            If Quavirix_01_asistencia.Checked Then
                fichero = "plantilla_B_T2"
                texto_a_meter_xml += Xerar_XML_HS3()
            ElseIf Quavirix_01_texto.Checked Then
                fichero = "plantilla_A_T2"

            End If
        ElseIf Quavirix_P01_01_No.Checked Then
            fichero = "plantilla_B_T2"
            texto_a_meter_xml += "<texto_rtf>" + pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_seccion_03_texto_02", CType(idiomaToInt, Idiomas.Idiomasutilidades.Idiomas), "Textos_xml_DB_HS3", True)) + "</texto_rtf>"
        End If

        Dim f2 = New IO.StreamWriter(_ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        f2.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        f2.WriteLine("      <?xml-stylesheet href=""" + fichero + ".xslt"" type=""text/xsl""?>")

        f2.WriteLine(" <informe> ")
        ' Accent conversion is applied once to the whole assembled fragment, tags included.
        texto_a_meter_xml = funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_a_meter_xml)
        f2.WriteLine(texto_a_meter_xml)
        f2.WriteLine(" </informe> ")
        f2.Close()

        Xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)
        ' For example, if fich_dest is "x", the result is <project><directory>\x_gen.rtf. rtf_alb
        ' expects gen_rtf to have written <template>_gen.rtf in the same directory.
        rtf_final = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fich_dest + "_gen.rtf"
        rtf_alb = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf"
        rtf_out = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero

        ' The user's free text from TextControl_011 goes in at the "mem_texto_rtf_mem" mark of the
        ' template output. This has to run before the move below, because it works on the
        ' template-named file that the move renames.
        If Quavirix_P01_01_Si.Checked And Quavirix_01_texto.Checked Then
            Dim nomes_temp_insert_text(0) As String
            Dim controls_temp_insert_text(0) As TextControl_01
            nomes_temp_insert_text(0) = "mem_texto_rtf_mem"
            controls_temp_insert_text(0) = Me.TextControl_011
            insertar_textos_TXTextControl(nomes_temp_insert_text, _
                                       controls_temp_insert_text, _
                                       rtf_out, _
                                       Me.TextControl_08_invisible.TextControl, _
                                       "_gen.rtf")

        End If

        ' The old final file is deleted first because File.Move throws when the destination
        ' exists. Both steps swallow errors, so if the delete fails the move fails too and the
        ' previous report stays in place.
        If System.IO.File.Exists(rtf_final) Then
            Try
                System.IO.File.Delete(rtf_final)
            Catch ex As Exception
            End Try
        End If
        Try
            System.IO.File.Move(rtf_alb, rtf_final)
        Catch ex As Exception

        End Try

        fichero = fich_dest

        Quitar_marcas_en_RTF(_ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf") 'trato os RTFS para que non se vexan as marcas
        ' This runs last so that the HS template and merge read the section files as this method
        ' has just left them on disk.
        xerar_rtf_HS()


    End Sub


End Class
