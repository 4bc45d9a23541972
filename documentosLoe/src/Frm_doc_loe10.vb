' Collects five lists of agents for an LOE document across two switchable panels, saves them to
' the project database and renders them into an RTF report. On load each list gets the main
' connection and its stored entries, and checkboxes, textboxes and checked list boxes are hooked
' so that an edit sets the modified flag. Saving writes the lists back, records a form state and
' rebuilds the report. The lists are serialized to an XML file, which an XSLT turns into a
' _gen.rtf file beside it, and a viewer can open that file. The file name and folder come from the
' catalog connection and are held in shared fields that the XML and RTF steps read, so those
' fields must be set first, and closing the form with unsaved edits saves automatically.
Partial Public Class Frm_doc_loe10

    ''' <summary>
    ''' The last viewer opened by generar_rtf, kept so that a new preview can close the previous
    ''' one.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Main project connection, used to load and save the agent lists and to record the form state.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Catalog connection, used here only to look up the RTF template file name and folder.
    ''' </summary>
    Public oConn_Cat As OleDb.OleDbConnection
    ''' <summary>
    ''' Concatenated directly with directorio, so no separator is inserted between the two.
    ''' </summary>
    Public ruta_proyecto As String
    Friend error_txt As String
    ''' <summary>
    ''' Set by any tracked control change or list event, cleared by grabar_datos, and checked on
    ''' closing to decide whether to save.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    'Nombre del fichero xml que generamos con los datos del informe
    Friend fichero As String
    'Directorio de la plantilla rtf
    Friend directorio As String
    Public id_proyecto As Integer

    ''' <summary>
    ''' Two slots (upper bound 1), filled with panel1 and panel2 on load. panel_actual indexes this
    ''' array from 0, while the progress bar position counts from 1.
    ''' </summary>
    Private paneles(1) As Panel
    Private panel_actual As Integer
    Private inicio As Boolean = True

    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private oData_set_general, oData_set_particular, oData_set_agentes As DataSet
#Region " lista axentes "

    ''' <summary>
    ''' Raised with "doc_loe" after each state save.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
#End Region

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Closing is wired here instead of with Handles, and its handler saves any unsaved edits.
        AddHandler MyBase.Closing, AddressOf Form_doc_loe4_Closing
    End Sub

    ''' <summary>
    ''' Steps back one panel. Hiding every panel before showing the chosen one keeps exactly one
    ''' visible, and at the first panel nothing moves.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        ' The bar position is rewritten every time, even when the index did not change.
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Mirror of the previous link: at the last panel (index 1) it stays put.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked

        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True

        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub

    ''' <summary>
    ''' Maps the horizontal click position inside the bar to a step by dividing it by the width of
    ''' one step.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim posicion_x_barra, ancho_barra As Integer
        Dim ancho_paso, cuentaPaso As Double
        posicion_x_barra = CType(sender.location.x, Integer)
        ancho_barra = CType(sender.size.width, Integer)
        ' Example with the designer values: 809 / 2 = 404.5, which Math.Round takes to 404
        ' (round half to even). A click at e.X = 500 then gives 500 \ 404 = 1, the second panel.
        ancho_paso = Math.Round(ancho_barra / progressCaracteristicas.PasosTotales)
        ' The \ operator converts both operands to whole numbers before dividing, so the result is
        ' a step index.
        cuentaPaso = e.X \ ancho_paso
        'si has hecho click dentro de alguna de las posiciones que tengas
        If cuentaPaso < progressCaracteristicas.PasosTotales And cuentaPaso >= 0 Then
            panel_actual = cuentaPaso
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

#Region "[_Form Load Unload Activate ]"
    Private Sub Form_doc_loe10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each list needs its connection before it can load. Each one then reads its stored
        ' entries under "Agentes_documentos_LOE", keyed by this form's Name.
        Control_lista_axentes_otros_entidad.ConexionPrincipal = oConn_P
        Control_lista_axentes_otros_laboratorio.ConexionPrincipal = oConn_P


        Control_lista_axentes_otros_constructor.ConexionPrincipal = oConn_P
        Control_lista_axentes_otros_subcontratista.ConexionPrincipal = oConn_P
        Control_lista_axentes_otros_suministrador.ConexionPrincipal = oConn_P

        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_entidad, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_laboratorio, Me.Name, oConn_P)

        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_constructor, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_subcontratista, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_suministrador, Me.Name, oConn_P)

        ' Only the first panel is shown at start.
        paneles(0) = panel1
        paneles(1) = panel2
        paneles(0).Visible = True
        paneles(0).BringToFront()
        ' Handlers are attached only at the end of Load, so nothing set earlier in Load marks the
        ' form as modified.
        asigna_eventos(Me.Controls)

    End Sub

    ''' <summary>
    ''' Walks the control tree and hooks change events so that edits set modificado. It matches the
    ''' exact runtime type name in lower case, so subclasses of these controls are not matched, and
    ''' it recurses only into Panel controls.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Windows.Forms.Control.ControlCollection)
        Dim i As Integer
        For i = 0 To coleccion_controles.Count - 1
            Dim nombre_tipo_datos As String
            nombre_tipo_datos = LCase(coleccion_controles.Item(i).GetType.ToString)
            Select Case nombre_tipo_datos
                Case "system.windows.forms.checkbox"
                    Dim casilla As CheckBox
                    casilla = CType(coleccion_controles.Item(i), CheckBox)
                    AddHandler casilla.CheckedChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.textbox"
                    Dim cuadro_texto As TextBox
                    cuadro_texto = CType(coleccion_controles.Item(i), TextBox)
                    AddHandler cuadro_texto.TextChanged, AddressOf evento_tbmodificado
                Case "system.windows.forms.panel"
                    asigna_eventos(coleccion_controles.Item(i).Controls)
                Case "system.windows.forms.radiobutton"
                    ' Radio buttons get no handler; Continue For moves on to the next control.
                    Continue For
                Case "system.windows.forms.checkedlistbox"
                    Dim ckListBox As CheckedListBox
                    ckListBox = CType(coleccion_controles.Item(i), CheckedListBox)
                    ' A change of selected value is the event that marks the form modified here.
                    AddHandler ckListBox.SelectedValueChanged, AddressOf ck_ListBox_modificado

            End Select
        Next

    End Sub
    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub ck_ListBox_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

#End Region
    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Preview: looks up the template name and folder for this form and language, then builds and
    ''' shows the report without saving the lists.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
    End Sub
    ''' <summary>
    ''' Writes the XML input for the report. Five fixed elements appear in this order: constructor,
    ''' subcontrata, suministrador, control_calidad, laboratorio. Each one holds the matching list's
    ''' agents.
    ''' </summary>
    Private Sub montar_xml()
        Dim swXml As System.IO.StreamWriter
        ' Append is False, so each run overwrites the previous XML file.
        swXml = New System.IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim cadena_texto As String
        cadena_texto = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        cadena_texto += "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"


        Dim i, tam_elementos As Integer
        cadena_texto += "<constructor_relacion>"
        ' A list whose Elementos is Nothing still yields an empty element, so all five tags are
        ' always written.
        If Not Control_lista_axentes_otros_constructor.Elementos Is Nothing Then
            tam_elementos = Control_lista_axentes_otros_constructor.Elementos.Length
            For i = 0 To tam_elementos - 1
                ' Each agent becomes its escaped nombre, a space, its escaped apellidos and an RTF
                ' " \par " break. Two agents give "n1 a1 \par n2 a2 \par ".
                cadena_texto += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_constructor.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        cadena_texto += "</constructor_relacion>"


        cadena_texto += "<subcontrata_relacion>"
        If Not Control_lista_axentes_otros_subcontratista.Elementos Is Nothing Then
            tam_elementos = Control_lista_axentes_otros_subcontratista.Elementos.Length
            For i = 0 To tam_elementos - 1
                cadena_texto += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_subcontratista.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_subcontratista.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        cadena_texto += "</subcontrata_relacion>"

        cadena_texto += "<suministrador_relacion>"
        If Not Control_lista_axentes_otros_suministrador.Elementos Is Nothing Then
            tam_elementos = Control_lista_axentes_otros_suministrador.Elementos.Length
            For i = 0 To tam_elementos - 1
                cadena_texto += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_suministrador.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_suministrador.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        cadena_texto += "</suministrador_relacion>"

        cadena_texto += "<control_calidad_relacion>"
        If Not Control_lista_axentes_otros_entidad.Elementos Is Nothing Then
            tam_elementos = Control_lista_axentes_otros_entidad.Elementos.Length
            For i = 0 To tam_elementos - 1
                cadena_texto += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_entidad.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_entidad.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        cadena_texto += "</control_calidad_relacion>"

        cadena_texto += "<laboratorio_relacion>"
        If Not Control_lista_axentes_otros_laboratorio.Elementos Is Nothing Then
            tam_elementos = Control_lista_axentes_otros_laboratorio.Elementos.Length
            For i = 0 To tam_elementos - 1
                cadena_texto += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_laboratorio.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_laboratorio.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        cadena_texto += "</laboratorio_relacion>"

        ' Accent conversion runs over the whole accumulated string after escaping. The closing
        ' root tag is written separately afterwards.
        cadena_texto = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cadena_texto)

        swXml.WriteLine(cadena_texto)
        swXml.WriteLine("</informe>")
        swXml.Close()

    End Sub
    ''' <summary>
    ''' Turns the XML into fichero_gen.rtf in the same folder, using fichero.xslt, then
    ''' post-processes the result.
    ''' </summary>
    Private Sub genera_rtf()
        Dim j_xml As System.Xml.XmlDocument
        Dim directorio_actual As String
        Dim func As funciones.funciones
        directorio_actual = System.IO.Directory.GetCurrentDirectory.ToString
        func = New funciones.funciones
        ' Runs before the transform loads fichero.xslt from the same folder.
        func.gen_xslt(fichero + ".rtf", directorio, fichero, ruta_proyecto, directorio_actual)

        j_xml = New System.Xml.XmlDocument
        ' With no resolver, loading does not fetch external DTDs or entities.
        j_xml.XmlResolver = Nothing
        Dim xmlt As System.Xml.Xsl.XslTransform
        Dim json As System.Xml.XmlTextWriter
        directorio_actual = System.IO.Directory.GetCurrentDirectory.ToString
        Try
            j_xml.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' If the XML cannot be read, a message is shown and no RTF is produced, but
            ' generar_rtf still goes on to open the viewer.
            Exit Sub
        End Try
        xmlt = New System.Xml.Xsl.XslTransform
        Try
            ' The RTF is written in the system default encoding, unlike the UTF-8 XML input.
            json = New System.Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            xmlt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xmlt.Transform(j_xml, Nothing, json, Nothing)
            json.Close()
            ' Runs after the writer is closed and rewrites the generated file in place.
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub grabar_estado()
        ' Records state code 1 for this form and language. grabar_estado_finalizar records code 2
        ' instead.
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub
    ''' <summary>
    ''' Finish saves the lists, rebuilds the report and records state code 2.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub
    ''' <summary>
    ''' Save does the same as Finish but records state code 1.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        grabar_datos()
        grabar_estado()
    End Sub
    ''' <summary>
    ''' Saves each list under its control Name and this form's Name, clears the form and list
    ''' modified flags, then rebuilds the XML and RTF. The flags are cleared before the report is
    ''' rebuilt, so a report error does not leave the form marked unsaved.
    ''' </summary>
    Private Sub grabar_datos()
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_otros_entidad.Name, Me.Name, Me.Control_lista_axentes_otros_entidad.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_otros_laboratorio.Name, Me.Name, Me.Control_lista_axentes_otros_laboratorio.Elementos, oConn_P)

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_otros_constructor.Name, Me.Name, Me.Control_lista_axentes_otros_constructor.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_otros_subcontratista.Name, Me.Name, Me.Control_lista_axentes_otros_subcontratista.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_otros_suministrador.Name, Me.Name, Me.Control_lista_axentes_otros_suministrador.Elementos, oConn_P)
        modificado = False
        For Each lista As Agentes.Control_lista_axentes In {Control_lista_axentes_otros_suministrador, Control_lista_axentes_otros_subcontratista, Control_lista_axentes_otros_constructor, Control_lista_axentes_otros_laboratorio, Control_lista_axentes_otros_entidad} : lista.Modificado = False : Next
        ' The fields must be refreshed before montar_xml and genera_rtf, which build their paths
        ' from them.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()
    End Sub


    ''' <summary>
    ''' Closing from here goes through the Closing handler, which saves when there are pending
    ''' edits.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A change event from any of the five lists marks the form modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_otros_entidad.Evento_modificouse, Control_lista_axentes_otros_laboratorio.Evento_modificouse, Control_lista_axentes_otros_constructor.Evento_modificouse, Control_lista_axentes_otros_subcontratista.Evento_modificouse, Control_lista_axentes_otros_suministrador.Evento_modificouse
        modificado = True
    End Sub
    ''' <summary>
    ''' Stores the name and folder in the shared fields, builds the report, and opens it in a fresh
    ''' viewer.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
        ' Closing the earlier viewer keeps at most one preview open from this form.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' The viewer opens as an MDI child of the form hosting this one, at the same top-left
        ' position.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves and records state code 1 only when modificado is set. Cancel is never set, so the form
    ''' always closes.
    ''' </summary>
    Private Sub Form_doc_loe4_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
