' Handles section navigation, report generation and the finishing save for the form. Every section
' label routes through Ir_ao_panel, which looks up a panel by name and keeps panel_actual and the
' progress indicator in step. CreaRTF resolves the output file name and directory, and Xerar_rtf
' stores them in the fichero and directorio fields that montar_xml reads. montar_xml writes an XML
' report of the title, the regime flag and the scanned image lists. It then produces fichero +
' "_gen.rtf", places the images and passes TextControl_011 to the insertion routine.
' grabar_estado_finalizar saves data, rebuilds the report without previewing it, records the
' GRABADO state, raises evento_estado and clears modificado.
Partial Public Class frm_LE_SituacionJuridica
    Inherits formulario_resx.form_resx
#Region "Variables"

#End Region

    ''' <summary>
    ''' Ordered so that the saved state is recorded, the event raised and modificado cleared only
    ''' after saving and report generation return; if either throws, modificado stays True.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        GrabarDatos()
        CreaRTF(False)

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, funciones.ESTADO_FORM.GRABADO, _conexionP)

        RaiseEvent evento_estado("memoria")

        modificado = False
    End Sub
    Public Sub Ir_ao_panel(ByVal nome_panel As String)
        ' The search covers only the first PasosTotales entries of paneles, not the whole array.
        Dim num_panel As Integer = progressCaracteristicas.PasosTotales

        If paneles Is Nothing = False Then
            Dim posic_panel As Integer = -1

            ' If PasosTotales exceeds the array length, the call does nothing, which avoids
            ' indexing past the end.
            If num_panel <= paneles.Length Then
                Dim i As Integer

                ' The loop never exits early, so if two panels share a name the later index wins;
                ' Nothing entries are skipped.
                For i = 0 To num_panel - 1
                    If paneles(i) Is Nothing = False Then
                        If paneles(i).Name = nome_panel Then
                            posic_panel = i
                        End If
                    End If
                Next

                ' An unknown name leaves the current panel and progress position unchanged.
                If posic_panel > -1 Then
                    panel_actual = posic_panel

                    ' No other panel is hidden here; BringToFront puts this one on top of the
                    ' others.
                    paneles(panel_actual).Visible = True
                    paneles(panel_actual).BringToFront()

                    ' PosicionActual is one-based while panel_actual is zero-based, so index 2
                    ' shows as position 3.
                    progressCaracteristicas.PosicionActual = panel_actual + 1

                    ' Called after panel_actual is updated so it sees the new position.
                    comprobar_lb_siguiente_y_anterior()
                End If
            End If
        End If
    End Sub
#Region "Comportamiento botons seccion"
    ''' <summary>
    ''' Each handler serves the label with the same section number on panels 01 to 06.
    ''' </summary>
    Private Sub Ir_a_seccion_1_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles lb_Panel01_01.Click, lb_Panel02_01.Click,  _
        lb_Panel03_01.Click, lb_Panel04_01.Click, lb_Panel05_01.Click, lb_Panel06_01.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_01.Name)
    End Sub
    Private Sub Ir_a_seccion_2_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles lb_Panel01_02.Click, lb_Panel02_02.Click,  _
        lb_Panel03_02.Click, lb_Panel04_02.Click, lb_Panel05_02.Click, lb_Panel06_02.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_02.Name)
    End Sub
    Private Sub Ir_a_seccion_3_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles lb_Panel01_03.Click, lb_Panel02_03.Click,  _
       lb_Panel03_03.Click, lb_Panel04_03.Click, lb_Panel05_03.Click, lb_Panel06_03.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_03.Name)
    End Sub
    Private Sub Ir_a_seccion_4_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles lb_Panel01_04.Click, lb_Panel02_04.Click,  _
        lb_Panel03_04.Click, lb_Panel04_04.Click, lb_Panel05_04.Click, lb_Panel06_04.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_04.Name)
    End Sub
    Private Sub Ir_a_seccion_5_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles lb_Panel01_05.Click, lb_Panel02_05.Click,  _
       lb_Panel03_05.Click, lb_Panel04_05.Click, lb_Panel05_05.Click, lb_Panel06_05.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_05.Name)
    End Sub
    Private Sub Ir_a_seccion_6_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles lb_Panel01_06.Click, lb_Panel02_06.Click,  _
       lb_Panel03_06.Click, lb_Panel04_06.Click, lb_Panel05_06.Click, lb_Panel06_06.Click

        Ir_ao_panel(Me.Panel_Titulo_seccion_06.Name)
    End Sub
#End Region
    Private Sub montar_xml()
        ' Captured before any path is built; fichero is not reassigned in this method, so
        ' nombre_pdf below holds the same path as nombre_rtf.
        Dim nombre_fichero_rtf As String = fichero

        Dim rtf As funciones.clase_xml
        Dim ImaxesEscaneados() As Tipos_de_datos.Estructuras.imaxes_peches

        ' Append is False, so each run overwrites the previous XML for this file.
        Dim WriterXML As IO.StreamWriter = New IO.StreamWriter(ruta_proyecto + directorio + "\" + fichero + ".xml", False, System.Text.Encoding.UTF8)
        Dim elem() As String
        Dim controles() As controles.TextControl_01

        Dim linea As String = ""
        Dim titu_MTC As String
        Dim nombre_pdf As String
        Dim nombre_rtf As String

        rtf = New funciones.clase_xml(_conexionP, _conexionCat, ruta_proyecto, Me.idioma, Nothing)

        linea = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The xml-stylesheet instruction names the XSLT, and the informe root opened here is
        ' closed after the body is written.
        linea += "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        linea += "<titulo_rtf>" + funciones.funciones.pasar_texto_a_texto_xml_rtf(Me.lb_titulo.Text) + "</titulo_rtf>"
        ' Section 1 (its heading and the typed text) only for a work under a protection regime.
        If Radio_P00_01_Si.Checked Then linea += "<regimen>1</regimen>"

        ' Starts as an empty, non-Nothing array so xmlListaImaxen can grow it from Length 0; all
        ' five lists append to it in section order.
        ReDim ImaxesEscaneados(-1)

        linea += "<escaneados1>"
        ' A list prints only under its section's Si and scanned answers; otherwise its element is left empty.
        If Radio_P00_02_Si.Checked And Radio_P00_02_Si_escaneado.Checked And Me.Ctrl_ListaImaxen_P00_02.Lista.Items.Count > 0 Then
            linea += Me.xmlListaImaxen(Me.Ctrl_ListaImaxen_P00_02, ImaxesEscaneados)
        End If
        linea += "</escaneados1>"
        linea += "<escaneados2>"
        If Radio_P00_03_si.Checked And Radio_P00_03_si_escaneado.Checked And Me.Ctrl_ListaImaxen_P00_03.Lista.Items.Count > 0 Then
            linea += Me.xmlListaImaxen(Me.Ctrl_ListaImaxen_P00_03, ImaxesEscaneados)
        End If
        linea += "</escaneados2>"
        linea += "<escaneados3>"
        If Radio_P03_01_Si.Checked And Radio_P03_01_Si_escaneado.Checked And Me.Ctrl_ListaImaxen_P03_01.Lista.Items.Count > 0 Then
            linea += Me.xmlListaImaxen(Me.Ctrl_ListaImaxen_P03_01, ImaxesEscaneados)
        End If
        linea += "</escaneados3>"
        linea += "<escaneados4>"
        If Radio_P04_01_Si.Checked And Radio_P04_01_Si_escaneado.Checked And Me.Ctrl_ListaImaxen_P04_01.Lista.Items.Count > 0 Then
            linea += Me.xmlListaImaxen(Me.Ctrl_ListaImaxen_P04_01, ImaxesEscaneados)
        End If
        linea += "</escaneados4>"
        linea += "<escaneados5>"
        If Radio_P05_01_Si.Checked And Radio_P05_01_Si_escaneado.Checked And Me.Ctrl_ListaImaxen_P05_01.Lista.Items.Count > 0 Then
            linea += Me.xmlListaImaxen(Me.Ctrl_ListaImaxen_P05_01, ImaxesEscaneados)
        End If
        linea += "</escaneados5>"

        ' The accent conversion runs once over the whole assembled string, tags included.
        linea = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(linea)

        WriterXML.WriteLine(linea)

        WriterXML.WriteLine("</informe>")

        ' The writer is closed before gen_rtf so the XML is flushed to disk when it is read.
        WriterXML.Close()

        rtf.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

        ' Image tags gathered by xmlListaImaxen are matched in the generated "_gen.rtf" and paired
        ' with their file paths.
        funciones.funciones.insertar_imagenes_en_etiquetas(ruta_proyecto + directorio + "\" + fichero + "_gen.rtf", ImaxesEscaneados)

        'insertamos os textos do rtf
        nombre_pdf = ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + nombre_fichero_rtf + "_gen.rtf"
        nombre_rtf = ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf"
        titu_MTC = ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero

        ' The two arrays are paired by index, so elem(0) belongs to controles(0); more entries
        ' need both arrays resized together.
        ReDim elem(0)
        ReDim controles(0)

        elem(0) = "mem_texto_rtf_mem"
        controles(0) = Me.TextControl_011
        funciones.funciones.Insertar_textos_TXTextControl(elem, controles, nombre_pdf, Me.TextControl_08_invisible.TextControl, "")

    End Sub
    ''' <summary>
    ''' Appends one entry to ImaxesEscaneados per list item and returns the escaped tags, each
    ''' followed by the RTF "\par " break. ByRef keeps entries from earlier calls, so the array
    ''' accumulates across sections.
    ''' </summary>
    Private Function xmlListaImaxen(ByVal ListaImg As ctrl_ListaImaxen, ByRef ImaxesEscaneados() As Tipos_de_datos.Estructuras.imaxes_peches) As String
        Dim str As String = ""
        Dim i As Integer

        For i = 0 To ListaImg.Lista.Items.Count - 1
            ' Redimensioning to the old Length adds exactly one slot, for example from Length 2 to
            ' upper bound 2 and Length 3.
            ReDim Preserve ImaxesEscaneados(ImaxesEscaneados.Length)
            ' The tag is the control name followed by the item text, so a list named L with item
            ' "a.jpg" yields "La.jpg"; the path prefixes RutaDocumentos instead.
            ImaxesEscaneados(ImaxesEscaneados.Length - 1).tag = ListaImg.Name & ListaImg.Lista.Items.Item(i)
            ImaxesEscaneados(ImaxesEscaneados.Length - 1).ruta = ListaImg.RutaDocumentos & ListaImg.Lista.Items.Item(i)

            str += Global.funciones.clase_xml.pasar_texto_a_texto_xml(ImaxesEscaneados(ImaxesEscaneados.Length - 1).tag) + "\par "
        Next

        Return str
    End Function
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        ' Marks unsaved edits; grabar_estado_finalizar clears the flag after saving.
        modificado = True
    End Sub
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        CreaRTF(True)
    End Sub
    Private Sub CreaRTF(ByVal visualiza As Boolean)
        ' File name and directory are looked up again on every call, using the form id and current
        ' language.
        Me.fichero = funciones.funciones.get_fichero_rtf(Id_Form, Me.idiomaToInt(), Me._conexionCat, funciones.funciones.Get_Cte_PermisoDirectorioDocumentos(Me.idiomaToInt, Me._conexionP))
        Me.directorio = funciones.funciones.get_directorio_rtf(Id_Form, Me.idiomaToInt(), Me._conexionCat, funciones.funciones.Get_Cte_PermisoDirectorioDocumentos(Me.idiomaToInt, Me._conexionP))

        Xerar_rtf(Me.fichero, Me.directorio, visualiza)
    End Sub

    ''' <summary>
    ''' evento_estado carries a menu name; grabar_estado_finalizar passes "memoria".
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    Private Sub Xerar_rtf(ByVal fich As String, ByVal dir As String, ByVal visualiza As Boolean)
        fichero = fich
        directorio = dir
        montar_xml()
        If visualiza Then
            ' Any earlier preview from this form is closed so a fresh viewer opens on the newly
            ' generated file.
            If Not Form_visualizadorRTF Is Nothing Then
                Form_visualizadorRTF.Close()
            End If
            Form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
            ' This path must match the "_gen.rtf" file that montar_xml produces.
            Form_visualizadorRTF.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
            Form_visualizadorRTF.MdiParent = Me.MdiParent
            Form_visualizadorRTF.Show()
        End If
    End Sub
End Class
