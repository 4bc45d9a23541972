' Runs one questionnaire section as an ordered array of panels, Paneles, that the user steps
' through, and turns its answers into RTF reports. Load starts Paneles with the index and panel
' 01, restores the saved answers, tables and free text, and then replays the first answer so the
' panel chain is rebuilt. After Load, only Poner_Panel and Quitar_Panel change Paneles, and both
' keep the progress bar's step count and the previous/next hint in step with it. The save, finish
' and preview buttons show a status form in F, run grabar_datos and/or xerar_rtf, and close it.
' xerar_rtf writes an XML file next to its template, converts it to RTF, renames it to the section
' document, strips the marks, and ends with xerar_rtf_HS, which rebuilds the group-level HS
' document.
Imports funciones.funciones
Imports funciones
Imports controles
Imports Microsoft.VisualBasic.ApplicationServices
Imports idiomas.IdiomasUtilidades

Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Base name of the embedded RTF resource shown in panel 01. Cargar_idioma_Panel_DB_HS3_01
    ''' appends the current language's RTF extension to it, so each language needs its own resource
    ''' under this base name.
    ''' </summary>
    Private Const RTF_P01_01 As String = "DB_HS_RTF_S3_info_01"

    ''' <summary>
    ''' Runs only when one of the two radios is checked. With neither checked nothing changes and no
    ''' event is raised. The event is raised after Es_de_aplicacion is set, so handlers see the new
    ''' value.
    ''' </summary>
    Private Sub Sub_Radio_P01_01_Si()
        If Radio_P01_01_Si.Checked Then
            Es_de_aplicacion = True
            ' Panel 02 is shown inside panel 01 before the justification panels are laid out from
            ' the radios' current state.
            Poner_Panel(Panel_DB_HS3_02, Panel_DB_HS3_01)
            ' Poner_Panel does nothing when its anchor is missing, and this layout anchors panel
            ' 03 on panel 02, so it has to come after the line above. If neither justification
            ' radio is checked, the call changes nothing.
            Colocar_paneles_RADIO_01_asistencia()
            ' RaiseEvent does nothing when no handler is attached, so this step needs no guard
            ' when the form runs on its own.
            RaiseEvent Evento_HS_e_de_aplicacion()
        ElseIf Radio_P01_01_No.Checked Then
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
    
    ''' <summary>
    ''' Preview path: both reports are regenerated from the current control states, but nothing is
    ''' written to the database and the section state is left unchanged.
    ''' </summary>
    Private Sub Sub_Xerando_datos()
        Try
            xerar_rtf()
        Catch ex As Exception
        End Try
        ' F is assigned only by the three button handlers, so when this runs from anywhere else
        ' there may be no status form to close.
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub
#Region "Grabar datos a base de datos"
    Private Sub Sub_Grabando_datos()

        ' grabar_datos runs first. If it throws, neither the RTF nor the state is written. Errors
        ' are shown to the user, and the status form is always closed.
        Try
            Me.grabar_datos()
            xerar_rtf()
            ' grabar_estado stores state 1 and raises Evento_estado("memoria").
            ' Sub_Rematando_datos stores state 2 instead.
            grabar_estado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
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

        ' The status form opened by Btn_rematar_Click is closed here, after all three steps.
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
            RichTextBoxStreamType.RichText, "", "", "", Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

#Region "Sub para o control"
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Radio_01_texto.CheckedChanged
        ' Only this radio is wired here, so the layout is refreshed whenever its checked state
        ' changes.
        Colocar_paneles_RADIO_01_asistencia()
    End Sub
#End Region
#Region "rtf HS"
    ''' <summary>
    ''' Merges the group's section documents into the group-level HS document. Every path is built
    ''' the same way from the catalogue name for the current language, and the hidden TextControl_08
    ''' serves as the working editor for insertar_textos_TXTextControl.
    ''' </summary>
    Private Sub XuntarRTF_DB_HS()
        'Preparamos el vector con los ficheros a combinar
        '***************************************************************

        Dim RutasRtf(5) As String
        Dim nomes_temp_insert_text(4) As String

        ' Each path is <project><directory>\<catalogue document name>_gen.rtf. For example, a
        ' catalogue name "hs1" gives ...\hs1_gen.rtf.
        RutasRtf(0) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.funciones.get_fichero_rtf(Id_Form_DB_HS, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(1) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.funciones.get_fichero_rtf(Id_Form_DB_HS1, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(2) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.funciones.get_fichero_rtf(Id_Form_DB_HS2, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(3) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.funciones.get_fichero_rtf(Id_Form_DB_HS3, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(4) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.funciones.get_fichero_rtf(Id_Form_DB_HS4, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"
        RutasRtf(5) = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar _
                        + funciones.funciones.get_fichero_rtf(Id_Form_DB_HS5, idiomaToInt, _conexionCat, "documentos") _
                        + "_gen.rtf"

        ' Each name is a mark that a section's text is placed at. The number in each name follows
        ' the index in this array, from 01 at index 0 to 05 at index 4.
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
    ''' <summary>
    ''' Builds the group-level HS document from answers saved by another form, read back through its
    ''' controls table, rather than from this form's controls. xerar_rtf calls it last, so it sees
    ''' this section's freshly written file.
    ''' </summary>
    Public Sub xerar_rtf_HS()

        Dim ds As DataSet
        Dim err As String = Nothing
        Dim sql As String
        Dim ruta As String
        Dim B_E As Boolean
        Dim B_E_SI As Boolean
        Dim B_T As Boolean

        ' Used only for the gen_rtf call below, which turns <ruta>.xml into <ruta>_gen.rtf in the
        ' same directory.
        Dim Xml As clase_xml = New funciones.clase_xml(_conexionP, _conexionCat, _ruta_proxecto, Idioma, Nothing)
        Dim fich_dest As String
        Dim texto_a_meter_xml As String
        ' fich_dest is the name of the group-level document. The template output is renamed to
        ' <fich_dest>_gen.rtf, and the marks are stripped from that file.
        fich_dest = get_fichero_rtf(Id_Form_DB_HS, idiomaToInt, _conexionCat, "documentos")
        B_E = False
        B_E_SI = False
        B_T = False

        ' A separate data-access object on the project connection, used only for the flag queries
        ' and closed at the end of the method.
        Dim ac_datos As New Acceso_datos.Acceso_datos
        ac_datos.conexion = _conexionP

        ' texto_a_meter_xml starts as Nothing. In VB string concatenation Nothing acts as an empty
        ' string, so the first += gives just the title element.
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
                    ' Each lookup tests only whether a row exists for one full control path. The
                    ' values stored in those rows are never read, so the flags are plain presence
                    ' checks.
                    ds = ac_datos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si'", err)
                    If err = "" Then
                        If Not ds Is Nothing Then
                            num_filas = ds.Tables(0).Rows.Count
                            If num_filas > 0 Then
                                B_E = True
                            End If
                        End If
                    End If
                    ds = ac_datos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_asistencia'", err)
                    If err = "" Then
                        If Not ds Is Nothing Then
                            num_filas = ds.Tables(0).Rows.Count
                            If num_filas > 0 Then
                                B_E_SI = True
                            End If
                        End If
                    End If
                    ds = ac_datos.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_texto'", err)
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
                ' No <texto_rtf> is added for this template. Its text is inserted into the
                ' generated file after gen_rtf, in the B_E And B_T block below.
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
        texto_a_meter_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_a_meter_xml)
        f2.WriteLine(texto_a_meter_xml)
        f2.WriteLine(" </informe> ")
        f2.Close()

        ' This call passes True in the four positions where xerar_rtf passes False. Both callers
        ' expect the output at <template>_gen.rtf, which rtf_alb names below.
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
            ' The path has no extension, and "_gen.rtf" is passed separately. For example, ruta
            ' "plantilla" gives ...\plantilla plus "_gen.rtf", the same file that rtf_alb names.
            ruta_rtf_texto = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + ruta
            nomes_temp_insert_text(0) = "mem_texto_rtf_mem"
            controls_temp_insert_text(0) = Me.TextControl_09_invisible
            insertar_textos_TXTextControl(nomes_temp_insert_text, _
                                       controls_temp_insert_text, _
                                       ruta_rtf_texto, _
                                       Me.TextControl_08_invisible.TextControl, _
                                       "_gen.rtf")

        End If

        ' As in xerar_rtf, the old final file is deleted first so the move can create the new one.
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
            ' This runs after the move, so RutasRtf(0), which is the same path as rtf_final here,
            ' already holds the new title and introduction that the sections are merged into.
            XuntarRTF_DB_HS()
        End If

        ' This runs on every branch, after the optional merge, so marks from the merge are
        ' stripped as well.
        Quitar_marcas_en_RTF(_ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + ruta + "_gen.rtf") 'trato os RTFS para que non se vexan as marcas

        ac_datos.cerrar_conexion()

    End Sub
#End Region
    ''' <summary>
    ''' Builds this section's own report from the live Checked state of the radios, not from saved
    ''' rows. Because of that, the preview reflects unsaved answers. Every button path and every
    ''' branch here ends in xerar_rtf_HS.
    ''' </summary>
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
        ' The title is added on every path. Only the body depends on the answers below.
        texto_a_meter_xml += "<titulo_rtf>" + leer_arquivo_resx("db_hs_seccion_03", CType(idiomaToInt, Idiomas.Idiomasutilidades.Idiomas), "Textos_xml_DB_HS3", True) + "</titulo_rtf>"

        ' If Si is checked with neither justification option, or neither Si nor No is checked, the
        ' report uses plantilla_B_T2 and holds only the title.
        If Radio_P01_01_Si.Checked Then
            If Radio_01_asistencia.Checked Then
                fichero = "plantilla_B_T2"
                ' In the guided case the body is whatever Xerar_XML_HS3 returns, appended after
                ' the title inside <informe>.
                texto_a_meter_xml += Xerar_XML_HS3()
            ElseIf Radio_01_texto.Checked Then
                ' Free-text case: no body element is added. The user's text is inserted into the
                ' generated file after gen_rtf, in the block further down.
                fichero = "plantilla_A_T2"

            End If
        ElseIf Radio_P01_01_No.Checked Then
            fichero = "plantilla_B_T2"
            texto_a_meter_xml += "<texto_rtf>" + pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_seccion_03_texto_02", CType(idiomaToInt, Idiomas.Idiomasutilidades.Idiomas), "Textos_xml_DB_HS3", True)) + "</texto_rtf>"
        End If

        ' The False argument makes StreamWriter overwrite any earlier XML for the same template
        ' instead of appending to it.
        Dim f2 = New IO.StreamWriter(_ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        f2.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        f2.WriteLine("      <?xml-stylesheet href=""" + fichero + ".xslt"" type=""text/xsl""?>")

        f2.WriteLine(" <informe> ")
        ' Accent conversion is applied once to the whole assembled fragment, tags included.
        texto_a_meter_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_a_meter_xml)
        f2.WriteLine(texto_a_meter_xml)
        f2.WriteLine(" </informe> ")
        f2.Close()

        Xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)
        ' For example, if fich_dest is "x", the result is <project><directory>\x_gen.rtf. rtf_alb
        ' expects gen_rtf to have written <template>_gen.rtf in the same directory.
        rtf_final = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fich_dest + "_gen.rtf"
        rtf_alb = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf"
        ' rtf_out is the template path without a suffix. For example, fichero "plantilla_A_T2"
        ' gives ...\plantilla_A_T2, and with the "_gen.rtf" passed below it matches rtf_alb.
        rtf_out = _ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero

        ' The user's free text from TextControl_011 goes in at the "mem_texto_rtf_mem" mark of the
        ' template output. This has to run before the move below, because it works on the
        ' template-named file that the move renames.
        If Radio_P01_01_Si.Checked And Radio_01_texto.Checked Then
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


#Region "Carga, paneis e botons"
    ''' <summary>
    ''' The order matters. Paneles must exist before any radio handler runs. fichero and directorio
    ''' are loaded by recargar_formulario. Change tracking is hooked before values are restored, so
    ''' modificado is cleared only at the end, after the restore has fired those handlers.
    ''' </summary>
    Private Sub Form_Codigo_Tecnico_DB_HS_S3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the index and panel 01 start in the array. Every other panel comes in through
        ' Poner_Panel as the restored answers are replayed.
        ReDim Paneles(1)
        Paneles(0) = Panel_DB_HS3_00_indice
        Paneles(1) = Panel_DB_HS3_01
        Paneles(0).BringToFront()
        panel_actual = 0
        ' Starts equal to the two entries. Poner_Panel and Quitar_Panel keep it equal to
        ' Paneles.Length from here on.
        progressCaracteristicas.PasosTotales = 2
        recargar_formulario()
        asigna_eventos(Controls)
        ' Restoring the saved values changes the radios, and their CheckedChanged handlers can
        ' already insert panels, because Paneles exists by now. For Me.Name "abc", the table is
        ' "abc_controis".
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        ' The rooms ventilated through openings and those through windows and doors, as saved.
        Dim aberturas As New Tipos_de_datos.Estructuras.Tipo_locais_aberturas_ventilacion_HS3
        ' The loaded object array is cast to the typed array that the list control expects. The
        ' same table names are written by grabar_datos.
        aberturas.vLocais = CType(Cargar_estruturas_da_BD(_conexionP, "DB_HS3_locais_aberturas_ventiladas", "iposicion", GetType(Tipos_de_datos.Estructuras.Tipo_local_aberturas_ventilacion_HS3)), Tipos_de_datos.Estructuras.Tipo_local_aberturas_ventilacion_HS3())
        Ctrl_locais_aberturas_ventilacion_HS3.Locais = aberturas
        Dim ventas As New Tipos_de_datos.Estructuras.Tipo_locais_ventas_portas_HS3
        ventas.vLocais = CType(Cargar_estruturas_da_BD(_conexionP, "DB_HS3_locais_ventas_portas", "iposicion", GetType(Tipos_de_datos.Estructuras.Tipo_local_ventas_portas_HS3)), Tipos_de_datos.Estructuras.Tipo_local_ventas_portas_HS3())
        Ctrl_locais_ventas_portas_HS3.Locais = ventas
        ' The rooms of the programme of needs, which both lists' "add existing rooms" dialogs offer; handed on after their
        ' rooms, as the setter relinks the saved ones to them.
        acceso_bd.conexion = _conexionP
        Dim error_txt As String = ""
        Dim ds_locais As DataSet = acceso_bd.ejecuta_consulta("select id, id_nivel, nombre_local, superficie_local from Pro_Nec_Niv_Loc_Tab order by id_nivel, id", error_txt)
        ' The array is refilled only when the query succeeds and returns rows. Otherwise _locais
        ' keeps its previous contents and is still passed to both controls below.
        If error_txt = "" AndAlso ds_locais.Tables(0).Rows.Count > 0 Then
            ' The upper bound is the row count minus one. For example, 3 rows give indices 0 to 2,
            ' one entry per room in id_nivel, id order.
            ReDim _locais(ds_locais.Tables(0).Rows.Count - 1)
            For i As Integer = 0 To ds_locais.Tables(0).Rows.Count - 1
                With ds_locais.Tables(0).Rows(i)
                    _locais(i).iId = .Item("id")
                    _locais(i).iId_nivel = .Item("id_nivel")
                    ' Only the name goes through FixNull. Id, level and surface are assigned
                    ' straight from the row.
                    _locais(i).sNombre_local = funciones.funciones.FixNull(.Item("nombre_local"))
                    _locais(i).dSuperficie_local = .Item("superficie_local")
                End With
            Next
        End If
        Ctrl_locais_aberturas_ventilacion_HS3.Locais_programa_de_necesidades = _locais
        Ctrl_locais_ventas_portas_HS3.Locais_programa_de_necesidades = _locais
        ' The hybrid and mechanical extraction ducts' stretches, as saved.
        Ctrl_cond_extraccion_hib_HS3._conexionP = _conexionP : Ctrl_cond_extraccion_hib_HS3._conexionCat = _conexionCat : Ctrl_cond_extraccion_hib_HS3._conexionG = _conexionG
        Dim hibridos As New Tipos_de_datos.Estructuras.Tipo_conds_extraccion_hib_HS3
        hibridos.vConds_extraccion_hib = CType(Cargar_estruturas_da_BD(_conexionP, "DB_HS3_conds_extraccion_hib", "iposicion", GetType(Tipos_de_datos.Estructuras.Tipo_cond_extraccion_hib_HS3)), Tipos_de_datos.Estructuras.Tipo_cond_extraccion_hib_HS3())
        Ctrl_cond_extraccion_hib_HS3.Elementos = hibridos
        Dim mecanicos As New Tipos_de_datos.Estructuras.Tipo_conds_extraccion_mec_HS3
        mecanicos.vConds_extraccion_mec = CType(Cargar_estruturas_da_BD(_conexionP, "DB_HS3_conds_extraccion_mec", "iposicion", GetType(Tipos_de_datos.Estructuras.Tipo_cond_extraccion_mec_HS3)), Tipos_de_datos.Estructuras.Tipo_cond_extraccion_mec_HS3())
        Ctrl_cond_extraccion_mec_HS3.Elementos = mecanicos
        Dim aTextcontrols(0) As controles.TextControl_01
        aTextcontrols(0) = TextControl_011
        ' TextControl_011 is loaded from <project>\07 BD\Textos\<form name>, the same folder that
        ' grabar_datos saves it to.
        funciones.funciones.Cargar_TextControis(aTextcontrols, _ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        ' An explicit replay, so that panels 02 and on match the restored answer. If neither radio
        ' is checked, it changes nothing.
        Sub_Radio_P01_01_Si()
        Comprobar_lbl_siguiente_y_anterior()
        modificado = False
    End Sub

    ''' <summary>
    ''' Besides the panel texts and the language of the four list controls, this refreshes fichero
    ''' and directorio from the catalogue. Report paths therefore follow the current language.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Cargar_idioma_Panel_DB_HS3_01(idiomaToInt)
        Cargar_idioma_Panel_DB_HS3_10(idiomaToInt)
        Cargar_idioma_Panel_DB_HS3_11(idiomaToInt)
        Cargar_idioma_Panel_DB_HS3_12(idiomaToInt)
        Cargar_idioma_Panel_DB_HS3_18(idiomaToInt)
        Cargar_idioma_Panel_DB_HS3_22(idiomaToInt)
        Cargar_idioma_Panel_DB_HS3_24(idiomaToInt)
        Cargar_idioma_Panel_DB_HS3_25(idiomaToInt)
        Ctrl_cond_extraccion_hib_HS3.Idioma = idiomaToInt
        Ctrl_cond_extraccion_mec_HS3.Idioma = idiomaToInt
        Ctrl_locais_aberturas_ventilacion_HS3.Idioma = idiomaToInt
        Ctrl_locais_ventas_portas_HS3.Idioma = idiomaToInt
        Comprobar_lbl_siguiente_y_anterior()
        ' xerar_rtf copies fichero into fich_dest on entry and restores it before returning, so
        ' this value names the final section document.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
    End Sub

    ''' <summary>
    ''' When the answer changes, this can fire for both radios. Each call reads the current Checked
    ''' values, and a moment where neither radio is checked leaves everything as it was.
    ''' </summary>
    Private Sub Radio_P01_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_01_Si.CheckedChanged, Radio_P01_01_No.CheckedChanged
        Sub_Radio_P01_01_Si()
    End Sub

    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        Colocar_paneles_RADIO_01_asistencia()
    End Sub

    ''' <summary>
    ''' Decides the questionnaire from the justification answer, as HS4's Colocacion_Asistencia_programa
    ''' does. Guided: the chain runs from panel 02 to 49 in numerical order; the panels that hang on an
    ''' answer (05-08 on P04, 10-14 on P09, 16-20 on P15, 22-24 on P21, 27-30 and 36-39 on the
    ''' Comprobar_ checks) are left out and placed after their anchors by the replays below. Free text
    ''' keeps only the text box of panel 02.
    ''' </summary>
    Private Sub Colocar_paneles_RADIO_01_asistencia()
        ' Each Poner_Panel anchors on the panel placed just before it. If one link is missing,
        ' every later panel in the chain is skipped too. If neither radio is checked, neither
        ' branch runs.
        If Radio_01_asistencia.Checked Then
            TPanel_P01_01_01.ocultar_des()
            TPanel_P01_01_01.Visible = False
            Poner_Panel(Panel_DB_HS3_03, Panel_DB_HS3_02)
            Poner_Panel(Panel_DB_HS3_04, Panel_DB_HS3_03)
            Poner_Panel(Panel_DB_HS3_09, Panel_DB_HS3_04)
            Poner_Panel(Panel_DB_HS3_15, Panel_DB_HS3_09)
            Poner_Panel(Panel_DB_HS3_21, Panel_DB_HS3_15)
            Poner_Panel(Panel_DB_HS3_25, Panel_DB_HS3_21)
            Poner_Panel(Panel_DB_HS3_26, Panel_DB_HS3_25)
            Poner_Panel(Panel_DB_HS3_31, Panel_DB_HS3_26)
            Poner_Panel(Panel_DB_HS3_32, Panel_DB_HS3_31)
            Poner_Panel(Panel_DB_HS3_33, Panel_DB_HS3_32)
            Poner_Panel(Panel_DB_HS3_34, Panel_DB_HS3_33)
            Poner_Panel(Panel_DB_HS3_35, Panel_DB_HS3_34)
            Poner_Panel(Panel_DB_HS3_40, Panel_DB_HS3_35)
            Poner_Panel(Panel_DB_HS3_41, Panel_DB_HS3_40)
            Poner_Panel(Panel_DB_HS3_42, Panel_DB_HS3_41)
            Poner_Panel(Panel_DB_HS3_43, Panel_DB_HS3_42)
            Poner_Panel(Panel_DB_HS3_43_b, Panel_DB_HS3_43)
            Poner_Panel(Panel_Db_HS3_44, Panel_DB_HS3_43_b)
            Poner_Panel(Panel_DB_HS3_45, Panel_Db_HS3_44)
            Poner_Panel(Panel_DB_HS3_46, Panel_DB_HS3_45)
            Poner_Panel(Panel_DB_HS3_47, Panel_DB_HS3_46)
            Poner_Panel(Panel_DB_HS3_48, Panel_DB_HS3_47)
            Poner_Panel(Panel_DB_HS3_49, Panel_DB_HS3_48)

            ' Replays each parent question's current answer after the chain exists, so its panels
            ' and, through the Comprobar_ checks, those of the openings and ducts come back.
            Colocar_paneles_Radio_P04_01_Si()
            Colocar_paneles_Radio_P09_01_Si()
            Colocar_paneles_Radio_P15_01_Si()
            Colocar_paneles_Radio_P21_01_Si()

        ElseIf Radio_01_texto.Checked Then
            TPanel_P01_01_01.mostrar_des()
            TPanel_P01_01_01.Visible = True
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
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as Colocar_paneles_Radio_P09_01_Si: dwellings (P04 Si) show the choice of
    ''' their ventilation system and bring the dwelling panels 05 to 08 after panel 04.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P04_01_Si()
        If Radio_P04_01_Si.Checked Then
            TPanel_P04_02.mostrar_des()
            TPanel_P04_02.Visible = True
            ' Inserting each panel after the one before it gives 04, 05, 06, 07, 08 and then 09,
            ' which the main chain had placed after 04.
            Poner_Panel(Panel_DB_HS3_05, Panel_DB_HS3_04)
            Poner_Panel(Panel_DB_HS3_06, Panel_DB_HS3_05)
            Poner_Panel(Panel_DB_HS3_07, Panel_DB_HS3_06)
            Poner_Panel(Panel_DB_HS3_08, Panel_DB_HS3_07)
        ElseIf Radio_P04_01_No.Checked Then
            TPanel_P04_02.ocultar_des()
            TPanel_P04_02.Visible = False
            Quitar_Panel(Panel_DB_HS3_05)
            Quitar_Panel(Panel_DB_HS3_06)
            Quitar_Panel(Panel_DB_HS3_07)
            Quitar_Panel(Panel_DB_HS3_08)
        End If
        ' These checks run even when neither P04 radio is checked, because the opening and duct
        ' panels depend on answers from several questions, not only P04.
        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_paso()
        Comprobar_abertura_de_ventilacion()
        Comprobar_ventilacion_hibrida()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Radio_P04_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P04_01_Si.CheckedChanged, Radio_P04_01_No.CheckedChanged
        Colocar_paneles_Radio_P04_01_Si()
    End Sub

    ' The general ventilation system of the dwellings (hybrid or mechanical) decides the duct panels.
    Private Sub Ckb_P04_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P04_01.CheckedChanged, Ckb_P04_02.CheckedChanged
        Comprobar_abertura_de_ventilacion()
        Comprobar_ventilacion_hibrida()
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    ' The window class (0 or 1, 2 to 4) decides the admission openings.
    Private Sub Ckb_P06_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P06_01.CheckedChanged, Ckb_P06_01_02.CheckedChanged, Ckb_P06_02.CheckedChanged, Ckb_P06_02_02.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub

    ''' <summary>
    ''' Panel 29 goes after the last hybrid-related panel present, checking 28, then 27, then 26.
    ''' For example, with 27 present and 28 absent, the order becomes 26, 27, 29, 30. Panel 37
    ''' follows 36 if present, otherwise 35.
    ''' </summary>
    Private Sub Sub_poner_opciones_extraccion_hibrida()
        If Array.IndexOf(Paneles, Panel_DB_HS3_28) > -1 Then
            Poner_Panel(Panel_DB_HS3_29, Panel_DB_HS3_28)
        ElseIf Array.IndexOf(Paneles, Panel_DB_HS3_27) > -1 Then
            Poner_Panel(Panel_DB_HS3_29, Panel_DB_HS3_27)
        Else
            Poner_Panel(Panel_DB_HS3_29, Panel_DB_HS3_26)
        End If
        Poner_Panel(Panel_DB_HS3_30, Panel_DB_HS3_29)
        If Array.IndexOf(Paneles, Panel_DB_HS3_36) > -1 Then
            Poner_Panel(Panel_DB_HS3_37, Panel_DB_HS3_36)
        Else
            Poner_Panel(Panel_DB_HS3_37, Panel_DB_HS3_35)
        End If
        Comprobar_aspiradores_hibridos_mecanicos_o_extractores()
    End Sub

    ' Mechanical extraction ducts (panel 38): dwellings with a mechanical system, and, as
    ' Comprobar_conductos_extraccion_para_ventilacion_hibrida reads the hybrid answers, the waste
    ' stores (13, 14) and storage rooms (19, 20) ventilated mechanically with extraction, and the
    ' garages with a mechanical system.
    Private Sub Comprobar_conductos_extraccion_para_ventilacion_mecanica()
        Dim mecanica As Boolean = False
        If Radio_P04_01_Si.Checked And Ckb_P04_02.Checked Then mecanica = True
        ' VB's And and Or evaluate both sides, which does not matter for Checked reads. For
        ' example, P09 Si with Ckb_P09_03 and P14 Si sets mecanica even when both P13 answers are
        ' No.
        If Radio_P09_01_Si.Checked And Ckb_P09_03.Checked And ((Radio_P13_02_Si.Checked And Radio_P13_02_Si_01_Si.Checked) Or Radio_P14_01_Si.Checked) Then mecanica = True
        If Radio_P15_01_Si.Checked And Ckb_P15_03.Checked And ((Radio_P19_01_Si.Checked And Radio_P19_01_Si_01_Si.Checked) Or Radio_P20_01_Si.Checked Or Radio_P20_02_Si.Checked) Then mecanica = True
        If Radio_P21_01_Si.Checked And Ckb_P21_02.Checked Then mecanica = True
        If mecanica Then
            ' Panel 38 goes after the last of 37, 36 and 35 that is present, so the mechanical
            ' ducts follow the hybrid duct panels when those are shown.
            If Array.IndexOf(Paneles, Panel_DB_HS3_37) > -1 Then
                Poner_Panel(Panel_Db_HS3_38, Panel_DB_HS3_37)
            ElseIf Array.IndexOf(Paneles, Panel_DB_HS3_36) > -1 Then
                Poner_Panel(Panel_Db_HS3_38, Panel_DB_HS3_36)
            Else
                Poner_Panel(Panel_Db_HS3_38, Panel_DB_HS3_35)
            End If
        Else
            Quitar_Panel(Panel_Db_HS3_38)
        End If
        ' Panel 39 depends on 38, so it is rechecked after every change to 38.
        Comprobar_aspiradores_hibridos_mecanicos_o_extractores()
    End Sub

    ' Panel 39 (hybrid and mechanical extractors) stands while either duct panel does.
    Private Sub Comprobar_aspiradores_hibridos_mecanicos_o_extractores()
        If Array.IndexOf(Paneles, Panel_DB_HS3_37) > -1 Or Array.IndexOf(Paneles, Panel_Db_HS3_38) > -1 Then
            ' When both duct panels are present, 39 is anchored on 38, which already follows 37,
            ' so 39 comes last.
            If Array.IndexOf(Paneles, Panel_Db_HS3_38) > -1 Then
                Poner_Panel(Panel_DB_HS3_39, Panel_Db_HS3_38)
            Else
                Poner_Panel(Panel_DB_HS3_39, Panel_DB_HS3_37)
            End If
        Else
            Quitar_Panel(Panel_DB_HS3_39)
        End If
    End Sub

    ''' <summary>
    ''' Inserts p right after p_anterior by growing the array by one and shifting the tail up. For
    ''' example, [idx, 01, 02, 04] with p 03 after 02 gives indice 2, the loop moves 04 to index 4,
    ''' and the result is [idx, 01, 02, 03, 04]. It does nothing if p is already present or the
    ''' anchor is absent.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim indice As Integer = Array.IndexOf(Paneles, p_anterior)
        If Array.IndexOf(Paneles, p) = -1 And indice > -1 Then
            Dim n_paneis As Integer = Paneles.Length
            ReDim Preserve Paneles(n_paneis)
            ' The loop counts down so each element is copied before its old slot is overwritten.
            ' When the anchor is the last element, the loop is empty.
            For i As Integer = n_paneis To indice + 2 Step -1
                Paneles(i) = Paneles(i - 1)
            Next
            Paneles(indice + 1) = p
            progressCaracteristicas.PasosTotales = Paneles.Length
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Removes p by shifting the later entries down one place and shrinking the array. For example,
    ''' [idx, 01, 02, 03] without 02 becomes [idx, 01, 03]. If panel_actual was 3, it is pulled back
    ''' to 2.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim indice As Integer = Array.IndexOf(Paneles, p)
        If indice > -1 Then
            Dim n_paneis As Integer = Paneles.Length
            For i As Integer = indice To n_paneis - 2
                Paneles(i) = Paneles(i + 1)
            Next
            ReDim Preserve Paneles(n_paneis - 2)
            progressCaracteristicas.PasosTotales = Paneles.Length
            If panel_actual > Paneles.Length - 1 Then panel_actual = Paneles.Length - 1
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    Private Sub Comprobar_lbl_siguiente_y_anterior()
        If Paneles Is Nothing Then Exit Sub
        ' With a single panel, the last-panel case wins, because it is tested first.
        If Paneles.Length - 1 = panel_actual Then
            Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_04", False, MsgBoxStyle.Information, "")
            Lbl_info_sig_ant.Visible = True
        ElseIf panel_actual = 0 Then
            Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_08", False, MsgBoxStyle.Information, "")
            Lbl_info_sig_ant.Visible = True
        Else
            Lbl_info_sig_ant.Visible = False
        End If
    End Sub

    Private Sub Lkl_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            Paneles(panel_actual).BringToFront()
        Else
            RaiseEvent Evento_ir_a_seccion(2)
        End If
        ' The progress position is 1-based, so panel_actual 0 shows as step 1. It is updated even
        ' when the event is raised instead of moving.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    Private Sub Lkl_seguinte_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < Paneles.Length - 1 Then
            panel_actual += 1
            Paneles(panel_actual).BringToFront()
        Else
            RaiseEvent Evento_ir_a_seccion(4)
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim ancho As Integer = CInt(sender.size.width)
        ' Each step is an equal slice of the control's width. For example, width 200 with 4 steps
        ' gives 50 px per step, and a click at X 120 gives floor(2.4) = index 2.
        Dim posicion As Integer = CInt(Math.Floor(e.X / (ancho / progressCaracteristicas.PasosTotales)))
        ' Clicks that map outside the array, or onto the panel already shown, leave the view as it
        ' is.
        If posicion < Paneles.Length And posicion >= 0 And posicion <> panel_actual Then
            panel_actual = posicion
            Paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' A title from a message code takes precedence over the literal title. The body comes from the
    ''' embedded RTF for the current language if one is named, otherwise from the message code. If
    ''' both are empty, the viewer opens with no content.
    ''' </summary>
    Private Sub Mostrar_informacion(ByVal nome_rtf As String, ByVal codigo_mensaxe As String, ByVal cod_titulo As String, ByVal titulo As String)
        Dim visor As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        If cod_titulo <> "" Then
            visor.titulo_formulario = cargar_mensaxe(cod_titulo, idiomaToInt)
        ElseIf titulo <> "" Then
            visor.titulo_formulario = titulo
        End If
        visor.Titulo = visor.titulo_formulario
        visor.pe_de_paxina = ""
        If nome_rtf <> "" Then
            visor.Cargar_rtf(Get_Stream_Recurso_Incrustado(nome_rtf & get_extenxion_rtf_del_idioma(idiomaToInt)), RichTextBoxStreamType.RichText)
        ElseIf codigo_mensaxe <> "" Then
            visor.Texto = mostrar_mensaje(codigo_mensaxe)
        End If
        visor.ShowDialog()
    End Sub

    Private Sub Lkl_P06_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P06_01.LinkClicked, Lkl_P06_03.LinkClicked
        ' The clicked link's own text becomes the viewer title, so both links that share a
        ' resource title the window differently.
        Mostrar_informacion(RTF_P06_01, "", "", CType(sender, LinkLabel).Text)
    End Sub

    Private Sub Lkl_P06_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P06_02.LinkClicked, Lkl_P06_04.LinkClicked
        Mostrar_informacion(RTF_P06_02, "", "", CType(sender, LinkLabel).Text)
    End Sub

    Private Sub Ctrl_imagen_Evento_click_sobre_la_imagen(ByVal c As controles.Ctrl_imagen) Handles Ctrl_imagen_P16_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P17_01.Evento_click_sobre_la_imagen, _
        Ctrl_imagen_P18_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P19_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P20_01.Evento_click_sobre_la_imagen, _
        Ctrl_imagen_P24_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P27_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P31_01.Evento_click_sobre_la_imagen, _
        Ctrl_imagen_P34_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P37_02.Evento_click_sobre_la_imagen
        ' Shows the clicked control's image and title in a modal window, so the form waits until
        ' it is closed.
        Dim frm As New controles.Form_mostrar_imaxe
        frm.TituloFormulario = ""
        frm.TituloImaxe = c.Titulo
        frm.Imaxe = c.Imagen
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds one element per room in the openings list. Text fields are escaped with
    ''' pasar_texto_a_texto_xml_rtf, and numbers are concatenated as they are. The wrapper and its
    ''' &lt;etiquetas&gt; block are added only when there is at least one room. No rooms, or a
    ''' Nothing array, gives "".
    ''' </summary>
    Private Function XML_locais_aberturas_ventilacion() As String
        Dim resultado As String = ""
        Dim locais As Tipos_de_datos.Estructuras.Tipo_locais_aberturas_ventilacion_HS3 = Ctrl_locais_aberturas_ventilacion_HS3.Locais
        If locais.vLocais Is Nothing Then Return ""
        For Each l As Tipos_de_datos.Estructuras.Tipo_local_aberturas_ventilacion_HS3 In locais.vLocais
            resultado &= "<local_abertura_ventilacion>" & _
                "<nome>" & pasar_texto_a_texto_xml_rtf(l.sNome_local) & "</nome>" & _
                "<uso>" & pasar_texto_a_texto_xml_rtf(l.sUso_local) & "</uso>" & _
                "<qv_admision>" & l.dQv_01 & "</qv_admision><area_admision_db_hs3>" & l.dArea_DBHS3_01 & "</area_admision_db_hs3><area_admision_proxecto>" & l.dArea_proyecto_01 & "</area_admision_proxecto>" & _
                "<qv_extraccion>" & l.dQv_02 & "</qv_extraccion><area_extraccion_db_hs3>" & l.dArea_DBHS3_02 & "</area_extraccion_db_hs3><area_extraccion_proxecto>" & l.dArea_proyecto_02 & "</area_extraccion_proxecto>" & _
                "<qv_paso>" & l.dQvp_03 & "</qv_paso><area_paso_db_hs3>" & l.dArea_DBHS3_03 & "</area_paso_db_hs3><area_paso_proxecto>" & l.dArea_proyecto_03 & "</area_paso_proxecto>" & _
                "</local_abertura_ventilacion>"
        Next
        ' etiquetas_xml receives the label prefix and field names that match the child tags above,
        ' so renaming a tag means changing it in both places.
        If resultado <> "" Then resultado = "<locais_aberturas_ventilacion><etiquetas>" & etiquetas_xml("db_hs_s3_local_abertura_", idiomaToInt, "Textos_xml_DB_HS3", "nome", "uso", "qv_admision", "area_admision_db_hs3", "area_admision_proxecto", "qv_extraccion", "area_extraccion_db_hs3", "area_extraccion_proxecto", "qv_paso", "area_paso_db_hs3", "area_paso_proxecto") & "</etiquetas>" & resultado & "</locais_aberturas_ventilacion>"
        Return resultado
    End Function

    ''' <summary>
    ''' Same pattern as the openings list, with three surface values per room. The name is the only
    ''' escaped field.
    ''' </summary>
    Private Function XML_locais_ventas_portas() As String
        Dim resultado As String = ""
        Dim locais As Tipos_de_datos.Estructuras.Tipo_locais_ventas_portas_HS3 = Ctrl_locais_ventas_portas_HS3.Locais
        If locais.vLocais Is Nothing Then Return ""
        For Each l As Tipos_de_datos.Estructuras.Tipo_local_ventas_portas_HS3 In locais.vLocais
            resultado &= "<local_ventas_portas><nome>" & pasar_texto_a_texto_xml_rtf(l.sNome) & "</nome>" & _
                "<superficie_util>" & l.dSupUtil & "</superficie_util><superficie_minima_db_hs3>" & l.dSupMinimaHS3 & "</superficie_minima_db_hs3>" & _
                "<superficie_minima_proxecto>" & l.dSupMinimaProyecto & "</superficie_minima_proxecto></local_ventas_portas>"
        Next
        If resultado <> "" Then resultado = "<locais_ventas_portas><etiquetas>" & etiquetas_xml("db_hs_s3_local_ventas_portas_", idiomaToInt, "Textos_xml_DB_HS3", "nome", "superficie_util", "superficie_minima_db_hs3", "superficie_minima_proxecto") & "</etiquetas>" & resultado & "</locais_ventas_portas>"
        Return resultado
    End Function

    ''' <summary>
    ''' Hybrid duct sections are text values, so they are escaped here. The mechanical version
    ''' writes its sections as numbers.
    ''' </summary>
    Private Function XML_tramos_conds_extraccion_hibrida() As String
        Dim resultado As String = ""
        Dim conds As Tipos_de_datos.Estructuras.Tipo_conds_extraccion_hib_HS3 = Ctrl_cond_extraccion_hib_HS3.Elementos
        If conds.vConds_extraccion_hib Is Nothing Then Return ""
        For Each c As Tipos_de_datos.Estructuras.Tipo_cond_extraccion_hib_HS3 In conds.vConds_extraccion_hib
            resultado &= "<tramo_extraccion_hibrida><nome>" & pasar_texto_a_texto_xml_rtf(c.sNome) & "</nome>" & _
                "<zona_termica>" & pasar_texto_a_texto_xml_rtf(c.sZona_Termica) & "</zona_termica><plantas>" & pasar_texto_a_texto_xml_rtf(c.sNumPlantas) & "</plantas>" & _
                "<clase_tiro>" & pasar_texto_a_texto_xml_rtf(c.sClasesDeTiro) & "</clase_tiro><qvt>" & c.dQvt & "</qvt>" & _
                "<seccion_db_hs3>" & pasar_texto_a_texto_xml_rtf(c.sSeccion_de_conds_extraccion_minima_DBHS3) & "</seccion_db_hs3><seccion_proxecto>" & pasar_texto_a_texto_xml_rtf(c.sSeccion_de_conds_extraccion_minima_proyecto) & "</seccion_proxecto></tramo_extraccion_hibrida>"
        Next
        If resultado <> "" Then resultado = "<tramos_extraccion_hibrida><etiquetas>" & etiquetas_xml("db_hs_s3_tramo_extraccion_hibrida_", idiomaToInt, "Textos_xml_DB_HS3", "nome", "zona_termica", "plantas", "clase_tiro", "qvt", "seccion_db_hs3", "seccion_proxecto") & "</etiquetas>" & resultado & "</tramos_extraccion_hibrida>"
        Return resultado
    End Function

    ''' <summary>
    ''' One element per mechanical duct stretch. An empty list gives "", so no wrapper or labels are
    ''' written.
    ''' </summary>
    Private Function XML_tramos_conds_extraccion_mecanica() As String
        Dim resultado As String = ""
        Dim conds As Tipos_de_datos.Estructuras.Tipo_conds_extraccion_mec_HS3 = Ctrl_cond_extraccion_mec_HS3.Elementos
        If conds.vConds_extraccion_mec Is Nothing Then Return ""
        For Each c As Tipos_de_datos.Estructuras.Tipo_cond_extraccion_mec_HS3 In conds.vConds_extraccion_mec
            resultado &= "<tramo_extraccion_mecanica><nome>" & pasar_texto_a_texto_xml_rtf(c.sNome) & "</nome>" & _
                "<situacion>" & pasar_texto_a_texto_xml_rtf(c.sSituacion) & "</situacion><qvt>" & c.dQvt & "</qvt>" & _
                "<seccion_db_hs3>" & c.dSeccion_de_nominal_minima_DBHS3 & "</seccion_db_hs3><seccion_proxecto>" & c.dSeccion_de_nominal_minima_proyecto & "</seccion_proxecto></tramo_extraccion_mecanica>"
        Next
        If resultado <> "" Then resultado = "<tramos_extraccion_mecanica><etiquetas>" & etiquetas_xml("db_hs_s3_tramo_extraccion_mecanica_", idiomaToInt, "Textos_xml_DB_HS3", "nome", "situacion", "qvt", "seccion_db_hs3", "seccion_proxecto") & "</etiquetas>" & resultado & "</tramos_extraccion_mecanica>"
        Return resultado
    End Function

    ''' <summary>
    ''' Writes the same stores that Load reads, in this order: the free-text file, the controls
    ''' table named &lt;form name&gt;_controis, then the four structure tables. modificado is
    ''' cleared only once all of them have been written.
    ''' </summary>
    Private Sub grabar_datos()
        Dim lista_TXT(0) As controles.TextControl_01
        lista_TXT(0) = TextControl_011
        funciones.funciones.Gardar_TextControis(lista_TXT, _ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        Gardar_estruturas_na_BD(_conexionP, "DB_HS3_locais_aberturas_ventiladas", Ctrl_locais_aberturas_ventilacion_HS3.Locais.vLocais)
        Gardar_estruturas_na_BD(_conexionP, "DB_HS3_locais_ventas_portas", Ctrl_locais_ventas_portas_HS3.Locais.vLocais)
        Gardar_estruturas_na_BD(_conexionP, "DB_HS3_conds_extraccion_hib", Ctrl_cond_extraccion_hib_HS3.Elementos.vConds_extraccion_hib)
        Gardar_estruturas_na_BD(_conexionP, "DB_HS3_conds_extraccion_mec", Ctrl_cond_extraccion_mec_HS3.Elementos.vConds_extraccion_mec)
        modificado = False
    End Sub

    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 1, Me._conexionP)
        RaiseEvent Evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Same as grabar_estado but stores state 2, used by the finish button.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 2, Me._conexionP)
        RaiseEvent Evento_estado("memoria")
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        ' The status form is shown before the work starts. The save then runs synchronously on the
        ' UI thread inside this click.
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A2_Grabando)
        F.Show()
        Sub_Grabando_datos()
    End Sub

    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A0_Finalizando)
        F.Show()
        Sub_Rematando_datos()
    End Sub

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A1_Visualizando)
        F.Show()
        Sub_Xerando_datos()
        ' Any earlier viewer is closed before a new one opens on the regenerated file. Its path
        ' uses the same catalogue lookups for Id_Form and the current language as fichero and
        ' directorio.
        If Not form_visualizador Is Nothing Then form_visualizador.Close()
        form_visualizador = funciones.clase_xml.visualizar_rtf(Me, _ruta_proxecto & funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & "_gen.rtf")
    End Sub

    ' Each answer, tick and box the user changes marks the window changed, so its close saves them, as the other
    ' sections' windows do.
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        ' Recurses into every child collection, so controls inside panels and group boxes are
        ' tracked too. These handlers are added alongside the designer's Handles clauses, not in
        ' place of them.
        For Each c As Control In coleccion_controles
            If TypeOf c Is RadioButton Then AddHandler CType(c, RadioButton).CheckedChanged, AddressOf evento_modificado
            If TypeOf c Is CheckBox Then AddHandler CType(c, CheckBox).CheckedChanged, AddressOf evento_modificado
            If TypeOf c Is TextBox Then AddHandler c.TextChanged, AddressOf evento_modificado
            asigna_eventos(c.Controls)
        Next
    End Sub

    Private Sub evento_modificado(ByVal sender As Object, ByVal e As EventArgs)
        modificado = True
    End Sub

    Private Sub Form_Codigo_Tecnico_DB_HS_S3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closing with changes writes the data and state 1, but does not regenerate the RTF
        ' reports.
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each label raises Evento_ir_a_seccion with a fixed number. The receiver of the event decides
    ''' what it does.
    ''' </summary>
    Private Sub Lbl_P77_DB_HS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_01.Click, Lbl_P77_02.Click, Lbl_P77_03.Click
        RaiseEvent Evento_ir_a_seccion(0)
    End Sub

    Private Sub Lbl_P77_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_07.Click
        RaiseEvent Evento_ir_a_seccion(1)
    End Sub

    Private Sub Lbl_P77_08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_08.Click
        RaiseEvent Evento_ir_a_seccion(2)
    End Sub

    Private Sub Lbl_P77_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_10.Click
        RaiseEvent Evento_ir_a_seccion(4)
    End Sub

    Private Sub Lbl_P77_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_11.Click
        RaiseEvent Evento_ir_a_seccion(5)
    End Sub
#End Region
End Class
