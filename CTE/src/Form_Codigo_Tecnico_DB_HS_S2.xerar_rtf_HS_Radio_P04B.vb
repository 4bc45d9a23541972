' Generates the HS report as RTF and manages the reserve-space panel and image previews of this
' form. xerar_rtf_HS checks saved control rows to pick an XSLT template and intro text, then
' writes an XML file, converts it through clase_xml, and may insert rich text from a hidden text
' control. It then renames the output to the catalog document name, optionally merges it, and
' strips marks. The Radio_P04B_01 handlers show or hide TPanel_P04B_01 and then recompute fraction
' warnings shared by the storage and reserve-space controls. A single handler opens any of seven
' images in a modal viewer.
Imports controles
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras

Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx
#Region "Declaración de variables"

    Public Delegate Sub Evento_HS_e_de_aplicacionEventHandler()
    Public Delegate Sub Evento_estadoEventHandler(ByVal menu As String)
    Public Delegate Sub Evento_ir_a_seccionEventHandler(ByVal num_seccion As Integer)

#End Region

#Region "Xerar RTF"
    ''' <summary>
    ''' Xera o fichero RTF .
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub xerar_rtf_HS()
        ' The helper gets the project and catalog connections, the project path and the language;
        ' it is used only for the RTF conversion after the XML file is written.
        Dim xml As New funciones.clase_xml(_conexionP, _conexionCat, _ruta_proxecto, idioma, Nothing)
        Dim texto_rtf As String
        Dim plantilla As String
        Dim nome_fich_rtf As String
        Dim nome_fich_rtf_modelo As String
        Dim nome_fich_rtf_xerado As String
        Dim fich_xml As IO.StreamWriter
        Dim todos_controis_marcados_DB_SI As Boolean
        Dim almacene_filas As Integer
        Dim almacene_filas_asistencia As Integer
        Dim almacene_filas_texto As Integer
        Dim valor_asistencia As Boolean
        Dim valor_texto As Boolean
        Dim TC_c1 As Acceso_datos.Acceso_datos
        Dim TC_totais As DataSet

        ' Base name of the final document, looked up per form id and language; the generated file
        ' is renamed to this name plus "_gen.rtf".
        nome_fich_rtf = funciones.funciones.get_fichero_rtf(Id_Form_DB_HS, idiomaToInt, _conexionCat, "documentos")

        todos_controis_marcados_DB_SI = False
        valor_asistencia = False
        valor_texto = False
        TC_c1 = New Acceso_datos.Acceso_datos
        TC_c1.conexion = _conexionP

        ' texto_rtf starts as Nothing, which VB concatenation treats as an empty string, so the
        ' title is always the first element of the body.
        texto_rtf = texto_rtf & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Me.mostrar_mensaje("titulo_DB_HS", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"


        ' This query only tests whether any control rows were saved at all; on an error or an
        ' empty table all three flags stay False and the fallback branch below is taken.
        TC_totais = TC_c1.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis", error_txt)
        If error_txt = "" Then
            If Not TC_totais Is Nothing Then
                almacene_filas = TC_totais.Tables(0).Rows.Count
                If almacene_filas > 0 Then
                    ' A row for this control name counts as the yes radio being checked; only the
                    ' presence of the row is tested, not any stored value.
                    TC_totais = TC_c1.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01.Groupb164.Groupb165.Radio_P01_Si'", error_txt)
                    If error_txt = "" Then
                        If Not TC_totais Is Nothing Then
                            almacene_filas = TC_totais.Tables(0).Rows.Count
                            If almacene_filas > 0 Then
                                todos_controis_marcados_DB_SI = True
                            End If
                        End If
                    End If

                    ' error_txt is overwritten by each query, so a failure here affects only this
                    ' flag and the texto query still runs.
                    TC_totais = TC_c1.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_asistencia'", error_txt)
                    If error_txt = "" Then
                        If Not TC_totais Is Nothing Then
                            almacene_filas_asistencia = TC_totais.Tables(0).Rows.Count
                            If almacene_filas_asistencia > 0 Then
                                valor_asistencia = True
                            End If
                        End If
                    End If
                    TC_totais = TC_c1.ejecuta_consulta("SELECT * FROM FCodigo_Tecnico_DB_HS_controis WHERE NOME_CONTROL = 'FCodigo_Tecnico_DB_HS.Panel_DB_HS_01_01.Gbx_tipo_justificacion.Radio_01_texto'", error_txt)
                    If error_txt = "" Then
                        If Not TC_totais Is Nothing Then
                            almacene_filas_texto = TC_totais.Tables(0).Rows.Count
                            If almacene_filas_texto > 0 Then
                                valor_texto = True
                            End If
                        End If
                    End If

                End If
            End If
        End If

        ' Template choice, for example: P01_Si and asistencia rows give plantilla_DB_SI plus
        ' introduccion_01; P01_Si and only texto gives "plantilla" with the title alone; P01_Si
        ' with neither gives plantilla_DB_SI with the title alone; no P01_Si row gives
        ' plantilla_DB_SI plus texto_DB_HS_01. asistencia is tested first, so it wins when both
        ' rows exist.
        If todos_controis_marcados_DB_SI Then
            If valor_asistencia Then
                plantilla = "plantilla_DB_SI"
                texto_rtf = texto_rtf & "<texto_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("introduccion_01", CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas), "textos_xml_db_hs", True) & "</texto_rtf>"
            Else
                If valor_texto Then
                    plantilla = "plantilla"
                Else
                    plantilla = "plantilla_DB_SI"
                End If
            End If
        Else
            plantilla = "plantilla_DB_SI"
            texto_rtf = texto_rtf & "<texto_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Me.mostrar_mensaje("texto_DB_HS_01", False, MsgBoxStyle.Information, "")) & "</texto_rtf>"
        End If

        ' This outer Try makes sure the data connection is closed on every exit, including the
        ' Exit Sub calls after a failed delete or move.
        Try
        ' The XML file is named after the chosen template and is overwritten (append is False) in
        ' UTF-8, matching the declaration written next.
        fich_xml = New IO.StreamWriter(_ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & plantilla & ".xml", False, System.Text.Encoding.UTF8)
        Try
        fich_xml.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        ' The processing instruction points at the template's .xslt file in the same directory, so
        ' the template name decides the layout.
        fich_xml.WriteLine("      <?xml-stylesheet href=""" & plantilla & ".xslt"" type=""text/xsl""?>")
        fich_xml.WriteLine(" <informe> ")
        ' Accent conversion runs once on the whole assembled body, after both title and text have
        ' been added.
        texto_rtf = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_rtf)
        fich_xml.WriteLine(texto_rtf)
        fich_xml.WriteLine(" </informe> ")
        Finally
            ' Closing here flushes the file before gen_rtf reads it; the file is closed even if a
            ' write throws.
            fich_xml.Close()
        End Try

        ' The later steps expect this call to leave plantilla & "_gen.rtf" in the same directory.
        xml.gen_rtf(plantilla, Directorio, True, True, True, True, True, True, "", True)

        ' Example: a document name "X" and template "plantilla" give X_gen.rtf as the final file
        ' and plantilla_gen.rtf as the file just generated.
        nome_fich_rtf_modelo = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & nome_fich_rtf & "_gen.rtf"
        nome_fich_rtf_xerado = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & plantilla & "_gen.rtf"

        ' Only the "plantilla" case, where yes and texto were chosen without asistencia, gets the
        ' free text inserted into the generated RTF.
        If todos_controis_marcados_DB_SI And valor_texto Then
            Dim camposbd() As String
            Dim controlesbd() As controles.TextControl_01
            Dim ruta_fichero As String
            ' ReDim (0) gives one-element arrays, pairing field mem_texto_rtf_mem with
            ' TextControl_09_invisible as its source.
            ReDim camposbd(0)
            ReDim controlesbd(0)

            ruta_fichero = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & plantilla
            camposbd(0) = "mem_texto_rtf_mem"
            controlesbd(0) = TextControl_09_invisible

            ' Works on ruta_fichero plus "_gen.rtf", which is the file that is moved below, so the
            ' insertion must happen before the rename.
            funciones.funciones.Insertar_textos_TXTextControl(camposbd, controlesbd, ruta_fichero, Me.TextControl_08_invisible.TextControl, "_gen.rtf")
        End If

        ' The old output is deleted first because File.Move fails when the destination exists.
        ' Both errors are shown to the user and stop the generation, so the previous document is
        ' not processed as if it were new.
        If IO.File.Exists(nome_fich_rtf_modelo) Then
            Try
                System.IO.File.Delete(nome_fich_rtf_modelo)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Exit Sub
            End Try
        End If

        Try
            System.IO.File.Move(nome_fich_rtf_xerado, nome_fich_rtf_modelo)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' plantilla is reused to hold the document name, so the mark removal below targets the
        ' renamed file rather than the template output.
        plantilla = nome_fich_rtf

        If todos_controis_marcados_DB_SI Then
            If valor_asistencia Then
                ' Merging happens only in the asistencia case, and only after the rename, when the
                ' output exists under the document name alone.
                XuntarRTF_DB_HS()
            End If
        End If

        ' Runs for every template choice as the last step on the final file.
        funciones.funciones.Quitar_marcas_en_RTF(_ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & plantilla & "_gen.rtf")


        Finally
            TC_c1.cerrar_conexion()
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' For each of the five fraction items, the warning is set on both controls only when that item
    ''' is checked in both the reserve-space and storage controls and Radio_P04B_01_Si is checked;
    ''' otherwise both are cleared. If either list is Nothing, nothing is changed and earlier
    ''' warnings stay as they were.
    ''' </summary>
    Private Sub Comprobar_fraccions()
        Dim almacens_con_datos As Boolean
        Dim espazos_de_reserva As Item_Espacios_de_reserva

        ' A Nothing list is taken as the storage control having no data.
        almacens_con_datos = Ctrl_almacens.Almacens.Almacens IsNot Nothing
        espazos_de_reserva = Ctrl_Espazos_de_reserva.Espacios_de_reserva

        If almacens_con_datos And espazos_de_reserva.Espacios_de_reserva IsNot Nothing Then

            If Ctrl_Espazos_de_reserva.Control_fraccion_item_01.V_Checkeado And Ctrl_almacens.Control_fraccion_item_01.V_Checkeado And Me.Radio_P04B_01_Si.Checked Then
                Ctrl_almacens.Control_fraccion_item_01.Mostrar_advertencia = True
                Ctrl_Espazos_de_reserva.Control_fraccion_item_01.Mostrar_advertencia = True
            Else
                Ctrl_almacens.Control_fraccion_item_01.Mostrar_advertencia = False
                Ctrl_Espazos_de_reserva.Control_fraccion_item_01.Mostrar_advertencia = False
            End If
            If Ctrl_Espazos_de_reserva.Control_fraccion_item_02.V_Checkeado And Ctrl_almacens.Control_fraccion_item_02.V_Checkeado And Me.Radio_P04B_01_Si.Checked Then
                Ctrl_almacens.Control_fraccion_item_02.Mostrar_advertencia = True
                Ctrl_Espazos_de_reserva.Control_fraccion_item_02.Mostrar_advertencia = True
            Else
                Ctrl_almacens.Control_fraccion_item_02.Mostrar_advertencia = False
                Ctrl_Espazos_de_reserva.Control_fraccion_item_02.Mostrar_advertencia = False
            End If
            If Ctrl_Espazos_de_reserva.Control_fraccion_item_03.V_Checkeado And Ctrl_almacens.Control_fraccion_item_03.V_Checkeado And Me.Radio_P04B_01_Si.Checked Then
                Ctrl_almacens.Control_fraccion_item_03.Mostrar_advertencia = True
                Ctrl_Espazos_de_reserva.Control_fraccion_item_03.Mostrar_advertencia = True
            Else
                Ctrl_almacens.Control_fraccion_item_03.Mostrar_advertencia = False
                Ctrl_Espazos_de_reserva.Control_fraccion_item_03.Mostrar_advertencia = False
            End If
            If Ctrl_Espazos_de_reserva.Control_fraccion_item_04.V_Checkeado And Ctrl_almacens.Control_fraccion_item_04.V_Checkeado And Me.Radio_P04B_01_Si.Checked Then
                Ctrl_almacens.Control_fraccion_item_04.Mostrar_advertencia = True
                Ctrl_Espazos_de_reserva.Control_fraccion_item_04.Mostrar_advertencia = True
            Else
                Ctrl_almacens.Control_fraccion_item_04.Mostrar_advertencia = False
                Ctrl_Espazos_de_reserva.Control_fraccion_item_04.Mostrar_advertencia = False
            End If
            If Ctrl_Espazos_de_reserva.Control_fraccion_item_05.V_Checkeado And Ctrl_almacens.Control_fraccion_item_05.V_Checkeado And Me.Radio_P04B_01_Si.Checked Then
                Ctrl_almacens.Control_fraccion_item_05.Mostrar_advertencia = True
                Ctrl_Espazos_de_reserva.Control_fraccion_item_05.Mostrar_advertencia = True
            Else
                Ctrl_almacens.Control_fraccion_item_05.Mostrar_advertencia = False
                Ctrl_Espazos_de_reserva.Control_fraccion_item_05.Mostrar_advertencia = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Switching between yes and no raises CheckedChanged on both radios;
    ''' Colocar_espacios_de_reserva reads only the current state, so running it twice gives the same
    ''' result.
    ''' </summary>
    Private Sub Radio_P04B_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04B_01_Si.CheckedChanged
        Colocar_espacios_de_reserva()
    End Sub

    Private Sub Radio_P04B_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04B_01_No.CheckedChanged
        Colocar_espacios_de_reserva()
    End Sub

    ''' <summary>
    ''' When neither radio is checked the panel keeps its current state, but the fraction warnings
    ''' are still recomputed so they track the yes radio.
    ''' </summary>
    Private Sub Colocar_espacios_de_reserva()
        If Me.Radio_P04B_01_Si.Checked Then
            TPanel_P04B_01.mostrar_des()
            TPanel_P04B_01.Visible = True
        ElseIf Me.Radio_P04B_01_No.Checked Then
            TPanel_P04B_01.ocultar_des()
            TPanel_P04B_01.Visible = False
        End If

        Comprobar_fraccions()
    End Sub
    ''' <summary>
    ''' One handler serves all seven image controls; the sender control supplies the image and its
    ''' title, and the dialog's own title is left empty.
    ''' </summary>
    Private Sub Ctrl_imagen_Evento_click_sobre_la_imagen(ByVal c As controles.Ctrl_imagen) Handles Ctrl_imagen_P17_01.Evento_click_sobre_la_imagen, _
    Ctrl_imagen_P12_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P10_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P09_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P07_01.Evento_click_sobre_la_imagen, _
     Ctrl_imagen_P24_01.Evento_click_sobre_la_imagen, Ctrl_imagen_P18_01.Evento_click_sobre_la_imagen


        Dim Form_mostrar_imaxe_1 As New controles.Form_mostrar_imaxe
        Form_mostrar_imaxe_1.TituloFormulario = ""
        Form_mostrar_imaxe_1.TituloImaxe = c.Titulo
        Form_mostrar_imaxe_1.Imaxe = c.Imagen
        ' ShowDialog blocks the form until the viewer is closed.
        Form_mostrar_imaxe_1.ShowDialog()

    End Sub


End Class
