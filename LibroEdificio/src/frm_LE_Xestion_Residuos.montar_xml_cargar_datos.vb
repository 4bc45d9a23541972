#Region " Imports "

Imports System.IO
Imports funciones.Constantes
Imports funciones.funciones
Imports formulario_resx.Metodos_obxetos_xerais
Imports Tipos_de_datos.Estructuras

#End Region
Partial Public Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx

#Region " Funcions comúns do libro do edificio "




    ''' <summary>
    ''' The XML is built in one string, linea, and written to ruta_proxecto &amp; directorio &amp;
    ''' separator &amp; fichero &amp; ".xml". The shape of the report depends on the radio buttons.
    ''' Its placeholders are then resolved against the generated "_gen.rtf" file, so the XML text
    ''' and the buscar/Lista_controis_textos pairs below must stay aligned.
    ''' </summary>
    Private Sub montar_xml()

        Dim sNovoFich As String
        Dim sAntigoFich As String
        Dim sNomeRTFresultado As String
        ' Holds the value fichero has on entry. The final rename target is built from it, and
        ' fichero is set back to it before returning.
        Dim sFicheiroAuxiliar As String = fichero

        Dim clase_xml1 As funciones.clase_xml
        Dim buscar() As String
        Dim oSW As StreamWriter
        Dim linea As String = ""
        Dim Lista_controis_textos() As controles.TextControl_01
        ' The append argument is False, so each call overwrites any XML left by an earlier run
        ' instead of adding to it.
        oSW = New StreamWriter(ruta_proxecto & directorio & Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        ' clase_xml1 is created up front but used only after the XML file has been closed, when
        ' gen_rtf is called.
        clase_xml1 = New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proxecto, idioma, Nothing)

        '***************************
        linea = "<?xml version=" & Chr(34) & "1.0" & Chr(34)
        linea += " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        linea += "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>"
        linea += "<informe>"

        ' The title comes from the "titulo_xestion_residuos" message text and is escaped for
        ' XML/RTF before being placed in titulo_rtf.
        linea += "<titulo_rtf>" & pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_xestion_residuos", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        ' There are three outcomes. If the regulation does not apply, there is one fixed resx
        ' text. If it applies and the assistance mode is on, the full structured report is built.
        ' If it applies in any other mode, a single placeholder is written and filled later from
        ' TextControl_011.
        If Radio_Aplicacion_Si.Checked Then
            If Radio_01_asistencia.Checked Then
                linea += "<texto_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("gestion_residuos_plantilla", idiomaToInt, "Textos_xml_LE", False) & "</texto_rtf>"

                ' A Nothing Elementos list gives no proyectista elements. Otherwise each agent
                ' gives one element holding name, a space and surnames, escaped as a single
                ' string.
                If Not Control_lista_axentes_arquitecto.Elementos Is Nothing Then
                    Dim KK As Integer
                    Dim num_axentes_KK As Integer = Control_lista_axentes_arquitecto.Elementos.Length

                    For KK = 0 To num_axentes_KK - 1
                        linea += "<proyectista>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_arquitecto.Elementos(KK).axente.nombre & " " & Control_lista_axentes_arquitecto.Elementos(KK).axente.apellidos) & "</proyectista>"
                    Next
                End If
                ' Same pattern as the architect list, producing one promotor element per client
                ' agent.
                If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
                    Dim KK As Integer
                    Dim num_axentes_KK As Integer = Control_lista_axentes_cliente.Elementos.Length

                    For KK = 0 To num_axentes_KK - 1
                        linea += "<promotor>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(KK).axente.nombre & " " & Control_lista_axentes_cliente.Elementos(KK).axente.apellidos) & "</promotor>"
                    Next
                End If

                For KK As Integer = 0 To oResiduosI.Length - 1
                    If oResiduosI(KK).Residuo.boolExiste Then

                        linea += "<tabla_residuos>"
                        linea += "<codigo>" & pasar_texto_a_texto_xml_rtf(oResiduosI(KK).Residuo.codigo) & "</codigo>"
                        linea += "<descripcion>" & pasar_texto_a_texto_xml_rtf(oResiduosI(KK).Residuo.nombre) & "</descripcion>"
                        linea += "<cantidad>" & pasar_texto_a_texto_xml_rtf(CStr(oResiduosI(KK).Residuo.Cantidad)) & "</cantidad>"
                        linea += "<volumen>" & pasar_texto_a_texto_xml_rtf(CStr(oResiduosI(KK).Residuo.Volumen)) & "</volumen>"

                        Dim t_eliminacion As String = ""
                        Dim t_valoracion As String = ""

                        ' The check positions are split in two. Positions 0–14 map to elimination
                        ' codes D1–D15. Positions 15 and up map to valuation codes R1, R2… through
                        ' kk2 - 14. For example, checks at 2, 7 and 16 give eliminacion "D3, D8"
                        ' and valoracion "R2".
                        For kk2 As Integer = 0 To oResiduosI(KK).Residuo.arrayChecks.Length - 1
                            ' Si está activado o check
                            If oResiduosI(KK).Residuo.arrayChecks(kk2) Then
                                If kk2 < 15 Then

                                    ' The first code is written without a separator and every
                                    ' later one is preceded by ", ", so no list starts or ends
                                    ' with a comma.
                                    If t_eliminacion = "" Then
                                        t_eliminacion += "D" & (kk2 + 1).ToString
                                    Else

                                        t_eliminacion += ", D" & (kk2 + 1).ToString

                                    End If
                                Else
                                    If t_valoracion = "" Then
                                        t_valoracion += "R" & (kk2 - 14).ToString
                                    Else
                                        t_valoracion += ", R" & (kk2 - 14).ToString
                                    End If
                                End If

                            End If
                        Next kk2
                        ' These two lists hold only letters, digits, commas and spaces, so they
                        ' are written without the escaping used for the other fields. An empty
                        ' list yields an empty element.
                        linea += "<valoracion>" & t_valoracion & "</valoracion>"
                        linea += "<eliminacion>" & t_eliminacion & "</eliminacion>"
                        linea += "</tabla_residuos>"
                    End If
                Next

                For KK As Integer = 0 To oResiduosII.Length - 1
                    If oResiduosII(KK).Residuo.boolExiste Then
                        linea += "<tabla_residuos>"
                        linea += "<codigo>" & pasar_texto_a_texto_xml_rtf(oResiduosII(KK).Residuo.codigo) & "</codigo>"
                        linea += "<descripcion>" & pasar_texto_a_texto_xml_rtf(oResiduosII(KK).Residuo.nombre) & "</descripcion>"
                        linea += "<cantidad>" & pasar_texto_a_texto_xml_rtf(CStr(oResiduosII(KK).Residuo.Cantidad)) & "</cantidad>"
                        linea += "<volumen>" & pasar_texto_a_texto_xml_rtf(CStr(oResiduosII(KK).Residuo.Volumen)) & "</volumen>"

                        Dim t_eliminacion As String = ""
                        Dim t_valoracion As String = ""
                        For kk2 As Integer = 0 To oResiduosII(KK).Residuo.arrayChecks.Length - 1
                            ' Si está activado o check
                            If oResiduosII(KK).Residuo.arrayChecks(kk2) Then
                                If kk2 < 15 Then

                                    If t_eliminacion = "" Then
                                        t_eliminacion += "D" & (kk2 + 1).ToString
                                    Else

                                        t_eliminacion += ", D" & (kk2 + 1).ToString

                                    End If
                                Else
                                    If t_valoracion = "" Then
                                        t_valoracion += "R" & (kk2 - 14).ToString
                                    Else
                                        t_valoracion += ", R" & (kk2 - 14).ToString
                                    End If
                                End If

                            End If
                        Next kk2
                        linea += "<valoracion>" & t_valoracion & "</valoracion>"
                        linea += "<eliminacion>" & t_eliminacion & "</eliminacion>"
                        linea += "</tabla_residuos>"
                    End If
                Next

                '----------------------------
                ' MEDIDAS
                '-----------------------------

                linea += "<medidas>"
                ' The placeholder is written only when the text control holds non-blank text. A
                ' blank control leaves an empty medidas element, so nothing is substituted there
                ' later.
                If TextControl_015.TextControl.Text.Trim() <> "" Then linea += "mem_texto_rtf_mem1"
                linea += "</medidas>"

                '----------------------------
                ' "LUGAR"
                '-----------------------------
                linea += "<lugares>"
                ' The same rule applies: "mem_texto_rtf_mem2" appears only when TextControl_012
                ' has non-blank text, and it is later replaced with that control's content.
                If TextControl_012.TextControl.Text.Trim() <> "" Then linea += "mem_texto_rtf_mem2"
                linea += "</lugares>"

                '----------------------------
                ' "Estimación del coste de GR del proyecto"
                '-----------------------------
                If lb_EstimacionCoste.Text.Trim() <> "" Then
                    ' The cost estimate is included only when the label shows something. The label
                    ' text is appended as it stands, after the resx lead-in text and before "
                    ' euros ".
                    linea += "<estimacion>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("gestion_residuos_texto_presupuesto", idiomaToInt, "Textos_xml_LE", False)
                    linea += lb_EstimacionCoste.Text & " euros "
                    linea += "</estimacion>"
                End If


                '-----------------------------
                'FINANCIACIÓN
                '-----------------------------
                linea += "<financiacion>"
                ' Placeholder 3 is tied to TextControl_013. It goes inside financiacion only when
                ' that control has non-blank text.
                If TextControl_013.TextControl.Text.Trim() <> "" Then linea += "mem_texto_rtf_mem3"
                linea += "</financiacion>"

                ' "PROCEDIMIENTO "
                linea += "<procedimiento>"
                ' Placeholder 4 is tied to TextControl_014. It goes inside procedimiento only when
                ' that control has non-blank text.
                If TextControl_014.TextControl.Text.Trim() <> "" Then linea += "mem_texto_rtf_mem4"
                linea += "</procedimiento>"
                '-----------------------------
                linea += "<nome_obra>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoNombre) & "</nome_obra>"
                ' Street, number, municipality and province are joined with ", " before escaping.
                ' Empty parts still leave their separators, for example "Rúa X, , Lugo, Lugo".
                linea += "<situacion_obra>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoDireccion & ", " & _ProyectoNumDireccion & ", " & _ProyectoMunicipio & ", " & _ProyectoProvincia) & "</situacion_obra>"
            Else

                ' This is the single placeholder for the free-text mode. Its name is also the
                ' prefix of the four numbered placeholders, but only one of the two forms is ever
                ' written in a given run.
                linea += "<texto_rtf> mem_texto_rtf_mem </texto_rtf>"
            End If
        Else
            ' When the regulation is not applicable, the report is just the title plus this fixed
            ' resx text, and no placeholders are written, so no substitution takes place.
            linea += "<texto_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("gestion_residuos_no_aplicacion", idiomaToInt, "Textos_xml_LE", False) & "</texto_rtf>"

        End If

        ' The accent conversion runs over the whole assembled body, including text that has
        ' already been escaped. The closing </informe> tag is written separately and does not pass
        ' through it.
        linea = pasar_texto_a_texto_xml_rtf_acentos(linea)
        oSW.WriteLine(linea)
        oSW.WriteLine("</informe>")


        ' Closing flushes the UTF-8 writer, so gen_rtf reads a complete XML file.
        oSW.Close()

        ' By default, one empty placeholder slot is allocated. It is filled only when a mode below
        ' is selected; left empty (the regulation not applying), nothing is inserted.
        ReDim buscar(0)
        ReDim Lista_controis_textos(0)
        ' The placeholder names and text controls are paired by index. In assistance mode,
        ' mem1–mem4 must map to TextControl_015, 012, 013 and 014, the same controls tested when
        ' the XML was written.
        If Radio_Aplicacion_Si.Checked Then
            ' In free-text mode the single slot is filled with the placeholder written inside
            ' texto_rtf and the control that supplies its text.
            If Radio_01_texto.Checked Then

                buscar(0) = "mem_texto_rtf_mem"


                Lista_controis_textos(0) = TextControl_011


            End If
            If Radio_01_asistencia.Checked Then

                ' ReDim without Preserve discards the free-text pair. If both radios were somehow
                ' checked, only the four assistance pairs would be used.
                ReDim buscar(3)
                ReDim Lista_controis_textos(3)

                buscar(0) = "mem_texto_rtf_mem1"
                buscar(1) = "mem_texto_rtf_mem2"
                buscar(2) = "mem_texto_rtf_mem3"
                buscar(3) = "mem_texto_rtf_mem4"

                Lista_controis_textos(0) = TextControl_015
                Lista_controis_textos(1) = TextControl_012
                Lista_controis_textos(2) = TextControl_013
                Lista_controis_textos(3) = TextControl_014
            End If
        End If

        ' The later steps expect gen_rtf to leave a file named fichero & "_gen.rtf" in the same
        ' directory.
        clase_xml1.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)


        sNovoFich = ruta_proxecto & directorio & Path.DirectorySeparatorChar & sFicheiroAuxiliar & "_gen.rtf"
        sAntigoFich = ruta_proxecto & directorio & Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' The result name is passed without an extension. The "_gen.rtf" suffix is supplied
        ' separately in the Insertar_textos_TXTextControl call.
        sNomeRTFresultado = ruta_proxecto & directorio & Path.DirectorySeparatorChar & fichero
        ' Substitution runs only when the first slot was filled, which means the regulation
        ' applies and one of the two modes is selected. Otherwise the generated RTF is kept as
        ' gen_rtf produced it.
        If Lista_controis_textos(0) IsNot Nothing Then Insertar_textos_TXTextControl(buscar, Lista_controis_textos, sNomeRTFresultado, TextControl_08_invisible.TextControl, "_gen.rtf")
        Try
            ' The generated file is renamed from the current fichero to the name captured on
            ' entry. Any failure, such as the destination already existing, is swallowed and the
            ' file keeps its name.
            System.IO.File.Move(sAntigoFich, sNovoFich)
        Catch EX As Exception

        End Try

        ' Restores fichero, so callers see the same value they had before montar_xml ran.
        fichero = sFicheiroAuxiliar

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()

    End Sub


    Private Sub Txt_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only sets the modified flag. This method has no Handles clause in this file.
        modificado = True
    End Sub

    ''' <summary>
    ''' Any edit to the free-text control marks the form as needing to be saved.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    ''' <summary>
    ''' Acts only when assistance is selected and the regulation applies. Unchecking this radio
    ''' changes nothing here; the free-text handler removes the panels.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Radio_01_asistencia.Checked And Radio_Aplicacion_Si.Checked Then

            ' The free-text panel is hidden so that only the structured sections remain visible.
            TPanel.ocultar_des()
            TPanel.Visible = False

            ' control de agentes
            Poner_Panel(Panel_agentes, Panel_01)

            Poner_Panel(Panel_Titulo_parte_00, Panel_agentes)
            Poner_Panel(Panel_02, Panel_Titulo_parte_00)

            '-------------------------------
            ' 5a PARTE: "Caracteristicas da obra "
            Poner_Panel(Panel_03, Panel_02)
            Poner_Panel(Panel_04, Panel_03)

            Poner_Panel(Panel_05, Panel_04)
            '---Control de Gestion de Residuos
            Poner_Panel(Panel_06, Panel_05)
            coloca_Residuos_NivI()
            coloca_Residuos_NivII()
            ' The next title is anchored to whichever of Panel_08, Panel_07 or Panel_06, checked
            ' in that order, is found first in paneles. This keeps the chain unbroken when the
            ' later residue panels are not present.
            If Array.IndexOf(paneles, Panel_08) >= 0 Then
                '---Control de Gestion de Residuos
                Poner_Panel(Panel_Titulo_parte_02, Panel_08)
            Else
                If Array.IndexOf(paneles, Panel_07) >= 0 Then
                    '---Control de Gestion de Residuos
                    Poner_Panel(Panel_Titulo_parte_02, Panel_07)
                Else
                    Poner_Panel(Panel_Titulo_parte_02, Panel_06)
                End If

            End If


            '-------------------------------
            ' 5a PARTE: "XESTION DE RESIDUOS"
            '         Memoria
            '         Lugares

            Poner_Panel(Panel_09_medidas, Panel_Titulo_parte_02)

            Poner_Panel(Panel_Titulo_parte_03, Panel_09_medidas)
            Poner_Panel(Panel_10_lugares, Panel_Titulo_parte_03)


            '-------------------------------
            ' 7a PARTE: "ESTIMACIÓN DO CUSTE DO PROXECTO DE XESTIÓN 
            'DE RESIDUOS"
            '         Memoria
            Poner_Panel(Panel_Titulo_parte_04, Panel_10_lugares)


            Poner_Panel(Panel_11_estimacion, Panel_Titulo_parte_04)

            Poner_Panel(Panel_Titulo_parte_05, Panel_11_estimacion)
            Poner_Panel(Panel_12_financiacion, Panel_Titulo_parte_05)

            Poner_Panel(Panel_Titulo_parte_06, Panel_12_financiacion)
            Poner_Panel(Panel_13_procedimiento, Panel_Titulo_parte_06)

            ' The modified flag is set only when the layout was actually rebuilt.
            modificado = True
        End If
    End Sub

    ''' <summary>
    ''' When checked, every structured section and title is removed and the free-text panel is
    ''' shown. When unchecked, only the progress bar is shown again. The form is marked modified in
    ''' both cases.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked Then
            Quitar_Panel(Panel_agentes)
            Quitar_Panel(Panel_Titulo_parte_00)
            Quitar_Panel(Panel_02)
            Quitar_Panel(Panel_03)
            Quitar_Panel(Panel_04)
            Quitar_Panel(Panel_05)
            Quitar_Panel(Panel_06)
            Quitar_Panel(Panel_07)
            Quitar_Panel(Panel_08)
            Quitar_Panel(Panel_09_medidas)
            Quitar_Panel(Panel_10_lugares)
            Quitar_Panel(Panel_11_estimacion)
            Quitar_Panel(Panel_12_financiacion)
            Quitar_Panel(Panel_13_procedimiento)

            Quitar_Panel(Panel_Titulo_parte_02)
            Quitar_Panel(Panel_Titulo_parte_03)
            Quitar_Panel(Panel_Titulo_parte_04)
            Quitar_Panel(Panel_Titulo_parte_05)
            Quitar_Panel(Panel_Titulo_parte_06)
            progressCaracteristicas.Visible = False
            TPanel.mostrar_des()

            TPanel.Visible = True
        Else
            progressCaracteristicas.Visible = True

        End If
        modificado = True
    End Sub


#End Region

    ''' <summary>
    ''' Loads the embedded RTF resource named nome_arquivo plus the extension for the current
    ''' language into RTb. Any failure, whether opening the resource or parsing the RTF, is
    ''' swallowed.
    ''' </summary>
    Private Sub carga_texto_en_RichTb(ByVal RTb As RichTextBox, ByVal nome_arquivo As String)
        Try
            Dim informe1 As Stream
            Dim extension_del_arquivo As String = Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idiomaToInt)
            informe1 = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(nome_arquivo & extension_del_arquivo)
            RTb.LoadFile(informe1, System.Windows.Forms.RichTextBoxStreamType.RichText)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fills the five information controls from the embedded resources RTF_01 to RTF_05, each with
    ''' the current language's extension. The author and modification date are always empty.
    ''' </summary>
    Private Sub cargaInfos()
        Dim informe1 As Stream
        Dim titulo As String = "Ámbito de aplicación"
        Dim autor As String = ""
        Dim Fecha_modificacion As String = ""

        informe1 = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idiomaToInt))

        Control_informacion1.Cargar_RTF(informe1, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, Fecha_modificacion, autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


        titulo = "Definiciones"
        autor = ""
        Fecha_modificacion = ""
        informe1 = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idiomaToInt))
        Control_informacion2.Cargar_RTF(informe1, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, Fecha_modificacion, autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


        ' titulo is not reassigned before this call, so the third information control is shown
        ' with the title "Definiciones" as well.
        informe1 = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_03 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idiomaToInt))
        Control_informacion3.Cargar_RTF(informe1, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, Fecha_modificacion, autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        titulo = "Real Decreto 105/2008 . Art 7"
        autor = ""
        Fecha_modificacion = ""

        informe1 = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_04 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idiomaToInt))
        Control_informacion_articulo7.Cargar_RTF(informe1, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, Fecha_modificacion, autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


        titulo = "Real Decreto 105/2008 . Art 8"
        autor = ""
        Fecha_modificacion = ""

        informe1 = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_05 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idiomaToInt))
        Control_informacion_art8.Cargar_RTF(informe1, System.Windows.Forms.RichTextBoxStreamType.RichText, titulo, Fecha_modificacion, autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


    End Sub

    ''' <summary>
    ''' AsignaControlResiduos runs first, so that the control arrays and the control1 links exist
    ''' before catalogue rows are written into them. Resetting both counters makes the rows fill the
    ''' slots from 0 again.
    ''' </summary>
    Private Sub cargar_datos()
        AsignaControlResiduos()
        indiceArr1 = 0
        indiceArr2 = 0

        ' acceso_bd.conexion is shared state, so it is set before each query;
        ' carga_ValoresChecksXestion switches it to oConn_P.
        acceso_bd.conexion = oConn_Cat

        Dim sSQL As String = "select * from LE_Gestion_Residuos"
        Dim oDx As DataSet = acceso_bd.ejecuta_consulta(sSQL, error_txt)
        ' If the query reports an error, no residue is loaded and every slot keeps whatever it
        ' held before.
        If error_txt = "" Then
            Dim N_Reg As Integer

            For N_Reg = 0 To oDx.Tables(0).Rows.Count - 1
                ' Leer datos de la posición N_Reg
                Dim DataRow As DataRow = oDx.Tables(0).Rows(N_Reg)
                ' Rows are placed in the order the query returns them. A Nivel other than 1 or 2
                ' is ignored, a null Nivel makes CInt throw, and more rows of a level than that
                ' level has slots causes an index-out-of-range exception.
                EngadirResiduoArray(FixNull(DataRow("Codigo")), FixNull(DataRow("Descripcion")), CInt(DataRow("Nivel")))
                DataRow = Nothing
            Next

        End If
    End Sub

    Private Sub AsignaControlResiduos()
        ArrayResiduos_NivelI(0) = ctrl_MAM_NivI_1
        ArrayResiduos_NivelI(1) = ctrl_MAM_NivI_2
        ArrayResiduos_NivelI(2) = ctrl_MAM_NivI_3
        ArrayResiduos_NivelII(0) = ctrl_MAM_NivII_1
        ArrayResiduos_NivelII(1) = ctrl_MAM_NivII_2
        ArrayResiduos_NivelII(2) = ctrl_MAM_NivII_3
        ArrayResiduos_NivelII(3) = ctrl_MAM_NivII_4
        ArrayResiduos_NivelII(4) = ctrl_MAM_NivII_5
        ArrayResiduos_NivelII(5) = ctrl_MAM_NivII_6
        ArrayResiduos_NivelII(6) = ctrl_MAM_NivII_7
        ArrayResiduos_NivelII(7) = ctrl_MAM_NivII_8
        ArrayResiduos_NivelII(8) = ctrl_MAM_NivII_9
        ArrayResiduos_NivelII(9) = ctrl_MAM_NivII_10
        ArrayResiduos_NivelII(10) = ctrl_MAM_NivII_11
        ArrayResiduos_NivelII(11) = ctrl_MAM_NivII_12
        ArrayResiduos_NivelII(12) = ctrl_MAM_NivII_13
        ArrayResiduos_NivelII(13) = ctrl_MAM_NivII_14
        ArrayResiduos_NivelII(14) = ctrl_MAM_NivII_15
        ArrayResiduos_NivelII(15) = ctrl_MAM_NivII_16
        ArrayResiduos_NivelII(16) = ctrl_MAM_NivII_17
        ArrayResiduos_NivelII(17) = ctrl_MAM_NivII_18
        ArrayResiduos_NivelII(18) = ctrl_MAM_NivII_19
        ArrayResiduos_NivelII(19) = ctrl_MAM_NivII_20
        ArrayResiduos_NivelII(20) = ctrl_MAM_NivII_21
        ArrayResiduos_NivelII(21) = ctrl_MAM_NivII_22
        ArrayResiduos_NivelII(22) = ctrl_MAM_NivII_23
        ArrayResiduos_NivelII(23) = ctrl_MAM_NivII_24
        ArrayResiduos_NivelII(24) = ctrl_MAM_NivII_25
        ArrayResiduos_NivelII(25) = ctrl_MAM_NivII_26
        ArrayResiduos_NivelII(26) = ctrl_MAM_NivII_27
        ArrayResiduos_NivelII(27) = ctrl_MAM_NivII_28
        ArrayResiduos_NivelII(28) = ctrl_MAM_NivII_29
        ArrayResiduos_NivelII(29) = ctrl_MAM_NivII_30
        ArrayResiduos_NivelII(30) = ctrl_MAM_NivII_31
        ArrayResiduos_NivelII(31) = ctrl_MAM_NivII_32
        ArrayResiduos_NivelII(32) = ctrl_MAM_NivII_33
        ArrayResiduos_NivelII(33) = ctrl_MAM_NivII_34
        ArrayResiduos_NivelII(34) = ctrl_MAM_NivII_35
        ArrayResiduos_NivelII(35) = ctrl_MAM_NivII_36
        ArrayResiduos_NivelII(36) = ctrl_MAM_NivII_37
        ArrayResiduos_NivelII(37) = ctrl_MAM_NivII_38
        ArrayResiduos_NivelII(38) = ctrl_MAM_NivII_39
        ArrayResiduos_NivelII(39) = ctrl_MAM_NivII_40
        ArrayResiduos_NivelII(40) = ctrl_MAM_NivII_41
        ArrayResiduos_NivelII(41) = ctrl_MAM_NivII_42
        ArrayResiduos_NivelII(42) = ctrl_MAM_NivII_43
        ArrayResiduos_NivelII(43) = ctrl_MAM_NivII_44
        ArrayResiduos_NivelII(44) = ctrl_MAM_NivII_45
        ArrayResiduos_NivelII(45) = ctrl_MAM_NivII_46
        ArrayResiduos_NivelII(46) = ctrl_MAM_NivII_47
        ArrayResiduos_NivelII(47) = ctrl_MAM_NivII_48
        ArrayResiduos_NivelII(48) = ctrl_MAM_NivII_49
        ArrayResiduos_NivelII(49) = ctrl_MAM_NivII_50
        ArrayResiduos_NivelII(50) = ctrl_MAM_NivII_51
        ArrayResiduos_NivelII(51) = ctrl_MAM_NivII_52
        ArrayResiduos_NivelII(52) = ctrl_MAM_NivII_53
        ArrayResiduos_NivelII(53) = ctrl_MAM_NivII_54
        Dim IndiceR As Integer
        For IndiceR = 0 To ArrayResiduos_NivelI.Length - 1
            ArrayResiduos_NivelI(IndiceR).Tag = IndiceR

            ' AddHandler adds to existing subscriptions. Calling this method a second time would
            ' make each change event run its handler twice.
            AddHandler ArrayResiduos_NivelI(IndiceR).eventoCambioCheck, AddressOf ctrl_MAM_eventoCambioCheck
            AddHandler ArrayResiduos_NivelI(IndiceR).eventoCambioCantidad, AddressOf ctrl_MAM_eventoCambioCantidad
            AddHandler ArrayResiduos_NivelI(IndiceR).eventoCambioVolumen, AddressOf ctrl_MAM_eventoCambioVolumen
        Next

        For IndiceR = 0 To ArrayResiduos_NivelII.Length - 1

            ArrayResiduos_NivelII(IndiceR).Tag = IndiceR
            AddHandler ArrayResiduos_NivelII(IndiceR).eventoCambioCheck, AddressOf ctrl_MAM_eventoCambioCheck
            AddHandler ArrayResiduos_NivelII(IndiceR).eventoCambioCantidad, AddressOf ctrl_MAM_eventoCambioCantidad
            AddHandler ArrayResiduos_NivelII(IndiceR).eventoCambioVolumen, AddressOf ctrl_MAM_eventoCambioVolumen
        Next

        ' Each data slot is linked to the control at the same index, so oResiduosI(i) and
        ' ArrayResiduos_NivelI(i) always describe the same residue.
        For IndiceR = 0 To ArrayResiduos_NivelI.Length - 1
            oResiduosI(IndiceR).control1 = ArrayResiduos_NivelI(IndiceR)
        Next
        For IndiceR = 0 To ArrayResiduos_NivelII.Length - 1
            oResiduosII(IndiceR).control1 = ArrayResiduos_NivelII(IndiceR)
        Next

    End Sub

    ''' <summary>
    ''' Stores one catalogue entry in the next free slot of its level. The code and description go
    ''' to the control, and a new XR_elemento holding them goes to the data array. That slot's
    ''' counter then advances. For example, the first level 2 row goes to slot 0 of both level II
    ''' arrays and sets indiceArr2 to 1.
    ''' </summary>
    Private Sub EngadirResiduoArray(ByVal Codigo As String, ByVal Descripcion As String, ByVal Nivel As Integer)
        Dim xResiduo As New XR_elemento
        Select Case Nivel
            Case 1
                With ArrayResiduos_NivelI(indiceArr1)
                    .sNomeCodigo = Codigo
                    .sDescripcion = Descripcion
                End With
                xResiduo.nombre = Descripcion
                xResiduo.codigo = Codigo
                ' The array is given 28 positions, indices 0–27, all initially False. montar_xml
                ' reads 0–14 as D1–D15 and 15–27 as R1–R13.
                ReDim xResiduo.arrayChecks(27)
                ' A fresh XR_elemento replaces whatever the slot held, so re-running cargar_datos
                ' drops earlier checks and values for that slot.
                oResiduosI(indiceArr1).Residuo = xResiduo
                indiceArr1 += 1
            Case 2
                With ArrayResiduos_NivelII(indiceArr2)
                    .sNomeCodigo = Codigo
                    .sDescripcion = Descripcion
                End With
                xResiduo.nombre = Descripcion
                xResiduo.codigo = Codigo
                ReDim xResiduo.arrayChecks(27)
                oResiduosII(indiceArr2).Residuo = xResiduo

                indiceArr2 = indiceArr2 + 1
        End Select

    End Sub

    ''' <summary>
    ''' Reads the table named after the form with "_Gestion" appended, from the project connection.
    ''' Each row sets one check to True on the residue with the same level and code, so cargar_datos
    ''' must have run first.
    ''' </summary>
    Private Sub carga_ValoresChecksXestion()

        acceso_bd.conexion = oConn_P

        Dim sSQL As String = "select * from " & Me.Name & "_Gestion"
        Dim oDx As DataSet = acceso_bd.ejecuta_consulta(sSQL, error_txt)
        If error_txt = "" Then
            Dim N_Reg As Integer

            Dim CodigoResiduo As String
            Dim N_nivel As Integer

            Dim columna_posicion_check As Integer


            For N_Reg = 0 To oDx.Tables(0).Rows.Count - 1
                ' Leer datos de la posición N_Reg
                Dim DataRow As DataRow = oDx.Tables(0).Rows(N_Reg)
                ' NIVEL selects the array to search, CODIGO identifies the residue, and
                ' POSICIONCHECK is the check index, which must lie within 0–27 for the assignment
                ' below.
                N_nivel = CInt(DataRow("NIVEL"))
                CodigoResiduo = CStr(DataRow("CODIGO"))
                columna_posicion_check = CInt(DataRow("POSICIONCHECK"))
                Select Case N_nivel
                    Case 1
                        For kk As Integer = 0 To oResiduosI.Length - 1

                            ' Only the first slot with a matching code is marked. A code with no
                            ' match is ignored, and duplicate rows just set the same check again.
                            If CodigoResiduo = oResiduosI(kk).Residuo.codigo Then
                                ' Checks are only ever set to True here, never cleared, so the
                                ' result also keeps any checks that were already set in memory.
                                oResiduosI(kk).Residuo.arrayChecks(columna_posicion_check) = True
                                Exit For
                            End If
                        Next kk
                    Case 2
                        For kk As Integer = 0 To oResiduosII.Length - 1

                            If CodigoResiduo = oResiduosII(kk).Residuo.codigo Then
                                oResiduosII(kk).Residuo.arrayChecks(columna_posicion_check) = True
                                Exit For
                            End If
                        Next kk


                End Select

                DataRow = Nothing
            Next

        End If
    End Sub


End Class
