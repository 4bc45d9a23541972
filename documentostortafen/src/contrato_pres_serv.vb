' Edits a professional-services contract across two panels and saves it to the project database.
' It also produces the contract as an RTF document. Load fills the fields from the one-row
' contrato_pres_serv table and the Datos_Proyecto location, and marks the form unmodified. Viewing
' runs the agent-list warning, then generar_rtf, which calls montar_xml to write the XML and
' genera_rtf to transform it through an XSLT and open a viewer. Saving runs grabar_datos, which
' writes the agent lists and fields, rebuilds the XML and RTF without a viewer, and leaves
' error_txt for the caller to decide whether to record a state. Shared fields fichero and
' directorio must be set before montar_xml, and montar_xml must finish before genera_rtf reads its
' file.
Option Explicit On 

Imports Idiomas.IdiomasUtilidades
Imports System.IO.Path
Imports Agentes


''' <summary>
''' The caller must set oConexionP before the form loads, and oConn_CAT and ruta_proyecto before any
''' view or save, because Load, the save path and document generation read them directly.
''' </summary>
Public Class contrato_pres_serv
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' oConexionP is the project database for every read and write here. oConn_CAT is used to look
    ''' up the RTF file name and folder and is passed to the location dialog. oConexionG is used
    ''' only when opening that dialog.
    ''' </summary>
    Public oConexionG, oConexionP, oConn_CAT As OleDb.OleDbConnection
    ''' <summary>
    ''' Every generated path is ruta_proyecto &amp; directorio &amp; separator &amp; fichero plus a
    ''' suffix. No separator is inserted between the first two parts, so one of those two values
    ''' must supply it.
    ''' </summary>
    Public ruta_proyecto As String
    Public id_proyecto As Integer
    ''' <summary>
    ''' Shared error channel: ejecuta_consulta fills it by reference and ejecuta_actualizacion
    ''' returns it. After grabar_datos it holds the result of its last update or insert, which the
    ''' save buttons and Closing test against "" before recording a state.
    ''' </summary>
    Private error_txt As String = ""
    ''' <summary>
    ''' Of these, oData_set5 holds the stored contract row that Load reads.
    ''' </summary>
    Private oData_set, oData_set2, oData_set3, oData_set4, oData_set5, oData_set_p, oData_set2_p, oData_set3_p, oData_set4_p, oData_set_fecha As DataSet
    Private oAcceso_datos As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Base file name and folder of the document template, looked up per form id and language
    ''' before each build. montar_xml writes fichero.xml and genera_rtf reads it and writes
    ''' fichero_gen.rtf, all under the same folder.
    ''' </summary>
    Private fichero, directorio As String
    ''' <summary>
    ''' Indexed by Month - 1. montar_xml replaces the array with Galician names when the language is
    ''' 1, and the replacement stays in place for later builds on this form.
    ''' </summary>
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    ''' <summary>
    ''' Two panels, indexes 0 and 1, filled in Load. Navigation shows exactly one at a time.
    ''' panel_actual is zero-based, while the progress control's PosicionActual is one-based, hence
    ''' the + 1 in each handler.
    ''' </summary>
    Private paneles(1) As Panel
    Private panel_actual As Integer
    ''' <summary>
    ''' Raised with "doc" after a state of 1 (saved) or 2 (finished) is recorded.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
    ''' <summary>
    ''' Holds the last viewer opened, so generar_rtf can close it before opening the next one.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Set by any edit handler or agent-list change, and cleared at the end of Load and after a
    ''' successful grabar_datos. When it is true on Closing, the form saves itself.
    ''' </summary>
    Private modificado As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Closing and the go-to control's click are wired by hand rather than with Handles. The
        ' closing handler is what saves pending edits.
        AddHandler MyBase.Closing, AddressOf frm_doc_loe6_Closing
        AddHandler Control_ir_a1.Evento_click_co_rato, AddressOf Control_ir_a1_Evento_click_co_rato
    End Sub

    ''' <summary>
    ''' Steps back one panel. On the first panel nothing changes except re-syncing the progress
    ''' control. For example, with panel_actual = 1 it becomes 0, Panel1 is shown and PosicionActual
    ''' becomes 1.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Steps forward one panel. On the last panel (index 1) the panel stays the same and only
    ''' PosicionActual is re-synced.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown

        ' This maps the click position to a step. With width 809 and 2 steps, s =
        ' Round(809 / 2) = 404, because Math.Round rounds half to even. A click at x = 500 gives
        ' 500 \ 404 = 1, which shows the second panel.
        Dim lx As Integer = sender.location.x
        Dim w As Integer = sender.size.width
        Dim num_pasos As Integer = Me.progressCaracteristicas.PasosTotales
        Dim s As Double = Math.Round(w / num_pasos)
        Dim eX As Double = e.X \ s

        ' Clicks that map outside 0 to PasosTotales - 1 leave the panel unchanged. With the same
        ' width and steps, x = 808 gives 808 \ 404 = 2, which is rejected.
        If eX < Me.progressCaracteristicas.PasosTotales And eX >= 0 Then
            panel_actual = CInt(eX)
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub

    ''' <summary>
    ''' Order matters here: panels, then agent lists, then the stored contract row, then location.
    ''' Change handlers are attached only after every control holds its loaded value, and modificado
    ''' is reset last.
    ''' </summary>
    Private Sub contrato_pres_serv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        paneles(0) = Panel1
        paneles(1) = Panel2

        Control_lista_axentes_arquitecto.ConexionPrincipal = oConexionP
        Control_lista_axentes_cliente.ConexionPrincipal = oConexionP
        Control_lista_axentes_representante.ConexionPrincipal = oConexionP
        Control_lista_axentes_sociedad.ConexionPrincipal = oConexionP


        ' The client and representative lists accept one agent each, while the architect and
        ' company lists have no limit set. montar_xml relies on the representative count to choose
        ' tag names for the client.
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1

        Control_lista_axentes_representante.Numero_maximo_de_elementos = 1
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, oConexionP)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConexionP)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_representante, Me.Name, oConexionP)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_sociedad, Me.Name, oConexionP)

        paneles(0).Visible = True
        paneles(0).BringToFront()


        oAcceso_datos.conexion = oConexionP
        Try

            ' Only row 0 is read. grabar_datos inserts only when the table is empty and otherwise
            ' updates, so saving through this form never adds a second row.
            oData_set5 = oAcceso_datos.ejecuta_consulta("SELECT * FROM contrato_pres_serv", error_txt)
        Catch ex As Exception
            error_txt = ex.Message


        End Try
        If oData_set5.Tables("tabla").Rows.Count > 0 Then


            ' These values are converted directly with CStr, CBool and CDate, without the FixNull
            ' used for the location fields below, so each stored column is expected to hold a
            ' value of that kind.
            tb_doc_aportada.Text = CStr(oData_set5.Tables("tabla").Rows(0).Item("doc_aportada"))
            tb_honorarios.Text = CStr(oData_set5.Tables("tabla").Rows(0).Item("honorarios"))
            tb_forma_pago.Text = CStr(oData_set5.Tables("tabla").Rows(0).Item("forma_pago"))
            tb_entrega_a_cuenta.Text = CStr(oData_set5.Tables("tabla").Rows(0).Item("entrega_a_cuenta"))
            tb_otras_condiciones.Text = CStr(oData_set5.Tables("tabla").Rows(0).Item("otras_condiciones"))
            ck_estudio_previo.Checked = CBool(oData_set5.Tables("tabla").Rows(0).Item("fase_estudio_previo"))
            ck_Anteproyecto.Checked = CBool(oData_set5.Tables("tabla").Rows(0).Item("fase_anteproyecto"))
            ck_proyecto_basico.Checked = CBool(oData_set5.Tables("tabla").Rows(0).Item("fase_proy_basico"))
            ck_proyecto_ejecucion.Checked = CBool(oData_set5.Tables("tabla").Rows(0).Item("fase_proy_ejecucion"))
            ck_direccion_obra.Checked = CBool(oData_set5.Tables("tabla").Rows(0).Item("fase_dir_obra"))
            ck_documentacion.Checked = CBool(oData_set5.Tables("tabla").Rows(0).Item("fase_documentacion"))
            tb_importe_int_visado.Text = CStr(oData_set5.Tables("tabla").Rows(0).Item("importe_int_visado"))
            r_cli_ret_tra_ofi_col.Checked = CBool(oData_set5.Tables("tabla").Rows(0).Item("cli_ret_tra_ofi_col"))
            r_cli_ret_tra_est_arq.Checked = CBool(oData_set5.Tables("tabla").Rows(0).Item("cli_ret_tra_est_arq"))
            DateTimePicker1.Value = CDate(oData_set5.Tables("tabla").Rows(0).Item("fecha"))

        End If
        Dim oData_localizacion As DataSet
        ' Supplies the municipality, which becomes <lugar>, and the work description, which
        ' becomes <clase_trabajo>, when the XML is built.
        oData_localizacion = oAcceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)


        If oData_localizacion.Tables(0).Rows.Count > 0 Then
            txt_concello.Text = funciones.funciones.FixNull(oData_localizacion.Tables(0).Rows(0).Item("municipio"))
            lb_clase_trabajo.Text = funciones.funciones.FixNull(oData_localizacion.Tables(0).Rows(0).Item("descripcion"))

        End If

        Try
            ' Errors from closing the connection are ignored, so the load still completes.
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try
        ' Attached after all fields are filled, so loading the values does not fire these
        ' handlers.
        asigna_eventos(Controls)
        ' Clears any flag set while loading, including Evento_modificouse raised by the agent
        ' lists as they were filled, so a form that was only opened does not save on close.
        modificado = False
    End Sub


    ''' <summary>
    ''' Shows the document built from the values currently on screen. The contract fields are not
    ''' saved to the database here.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click


        comprobar_as_listas_de_axentes()
        generar_rtf()
    End Sub

    ''' <summary>
    ''' Builds the whole XML in one string and writes it to fichero.xml, overwriting any existing
    ''' file, in UTF-8. The root &lt;informe&gt; is opened here and closed after the accent
    ''' conversion. The header names the stylesheet the document points to.
    ''' </summary>
    Private Sub montar_xml()

        Dim xml_file As System.IO.StreamWriter
        xml_file = New System.IO.StreamWriter(ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)

        Dim num_rep As Integer = 0
        Dim i As Integer
        Dim n As Integer
        Dim cad_xml As String
        cad_xml = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        cad_xml = cad_xml & "<?xml-stylesheet href=" & Chr(34) & "02-Contrato_prest_serv" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & _
        "?><informe>"

        ' Each architect gets its own <arquitectos> wrapper with name, college code and NIF. The
        ' name is nombre & " " & apellidos, escaped as one value.
        If Not Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            n = Control_lista_axentes_arquitecto.Elementos.Length
            For i = 0 To n - 1
                cad_xml = cad_xml & "<arquitectos><arquitecto_nombre>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_arquitecto.Elementos(i).axente.nombre & " " & Control_lista_axentes_arquitecto.Elementos(i).axente.apellidos) & "</arquitecto_nombre>"
                cad_xml = cad_xml & "<arquitecto_cod>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_arquitecto.Elementos(i).axente.cod_colegiado) & "</arquitecto_cod>"
                cad_xml = cad_xml & "<arquitecto_nif>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_arquitecto.Elementos(i).axente.dni_nif) & "</arquitecto_nif>"
                cad_xml = cad_xml & "</arquitectos>"
            Next
        End If

        ' Companies follow the same pattern as architects. The company's CIF is read from the
        ' agent's dni_nif field.
        If Not Control_lista_axentes_sociedad.Elementos Is Nothing Then
            n = Control_lista_axentes_sociedad.Elementos.Length
            For i = 0 To n - 1
                cad_xml = cad_xml & "<sociedades><sociedad_nombre>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_sociedad.Elementos(i).axente.nombre & " " & Control_lista_axentes_sociedad.Elementos(i).axente.apellidos) & "</sociedad_nombre>"
                cad_xml = cad_xml & "<sociedad_cod>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_sociedad.Elementos(i).axente.cod_colegiado) & "</sociedad_cod>"
                cad_xml = cad_xml & "<sociedad_cif>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_sociedad.Elementos(i).axente.dni_nif) & "</sociedad_cif>"
                cad_xml = cad_xml & "</sociedades>"
            Next
        End If

        ' Representative fields are written without a wrapper. num_rep stores how many there are,
        ' so the client section can tell whether a representative exists.
        If Not Control_lista_axentes_representante.Elementos Is Nothing Then
            n = Control_lista_axentes_representante.Elementos.Length
            num_rep = n
            For i = 0 To n - 1

                cad_xml = cad_xml & "<representante_nombre>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_representante.Elementos(i).axente.nombre & " " & Control_lista_axentes_representante.Elementos(i).axente.apellidos) & "</representante_nombre>"
                cad_xml = cad_xml & "<representante_nif>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_representante.Elementos(i).axente.dni_nif) & "</representante_nif>"
                cad_xml = cad_xml & "<representante_municipio>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_representante.Elementos(i).axente.municipio) & "</representante_municipio>"
                cad_xml = cad_xml & "<representante_cp>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_representante.Elementos(i).axente.cp) & "</representante_cp>"
                cad_xml = cad_xml & "<representante_direccion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_representante.Elementos(i).axente.direccion) & "</representante_direccion>"
                cad_xml = cad_xml & "<representante_telefono>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_representante.Elementos(i).axente.tlf) & "</representante_telefono>"

            Next

        End If

        ' With a representative, the client is written under cliente_* tags. With none, the
        ' client's data fills the representante_* tags instead, and cliente_nombre receives the
        ' localized "the same" text. So one client and an empty representative list give
        ' representante_nombre = the client's name and cliente_nombre = " el mismo " in language
        ' 0.
        Dim cadena_repeticion As String = "cliente"
        If num_rep = 0 Then

            cadena_repeticion = "representante"
        End If

        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            n = Control_lista_axentes_cliente.Elementos.Length
            For i = 0 To n - 1
                cad_xml = cad_xml & "<" + cadena_repeticion & "_nombre>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre & " " & Control_lista_axentes_cliente.Elementos(i).axente.apellidos) & "</" + cadena_repeticion & "_nombre>"
                cad_xml = cad_xml & "<" + cadena_repeticion & "_nif>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.dni_nif) & "</" + cadena_repeticion & "_nif>"
                cad_xml = cad_xml & "<" + cadena_repeticion & "_municipio>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.municipio) & "</" + cadena_repeticion & "_municipio>"
                cad_xml = cad_xml & "<" + cadena_repeticion & "_cp>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.cp) & "</" + cadena_repeticion & "_cp>"
                cad_xml = cad_xml & "<" + cadena_repeticion & "_direccion>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.direccion) & "</" + cadena_repeticion & "_direccion>"
                cad_xml = cad_xml & "<" + cadena_repeticion & "_telefono>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.tlf) & "</" + cadena_repeticion & "_telefono>"
                If cadena_repeticion = "representante" Then
                    ' Only languages 0 and 1 add a cliente_nombre in that case. Any other language
                    ' value adds none.
                    Select Case idiomaToInt()
                        Case 0
                            cad_xml &= "<cliente_nombre> el mismo </cliente_nombre>"
                        Case 1
                            cad_xml &= "<cliente_nombre> o mesmo </cliente_nombre>"
                    End Select
                End If
            Next
        End If


        cad_xml = cad_xml & "<clase_trabajo>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(lb_clase_trabajo.Text) + "</clase_trabajo>"

        ' The six phase check boxes are listed in a fixed order. Checked captions are joined with
        ' ", ", so checking only the first and third gives "caption0, caption2". None checked
        ' gives an empty <fases>.
        Dim checkboxes(5) As CheckBox
        checkboxes(0) = ck_estudio_previo
        checkboxes(1) = ck_Anteproyecto
        checkboxes(2) = ck_proyecto_basico
        checkboxes(3) = ck_proyecto_ejecucion
        checkboxes(4) = ck_direccion_obra
        checkboxes(5) = ck_documentacion
        Dim texto As String = ""
        Dim primero As Boolean = True
        For i = 0 To checkboxes.Length - 1
            If checkboxes(i).Checked Then
                If primero Then
                    texto &= checkboxes(i).Text
                    primero = False
                Else
                    texto &= ", " & checkboxes(i).Text
                End If
            End If
        Next

        ' If all six are checked, the joined list is replaced by the fixed text "Misión completa",
        ' whatever the language.
        Dim todas_fases_marcadas As Boolean = True
        For i = 0 To checkboxes.Length - 1
            If Not checkboxes(i).Checked Then
                todas_fases_marcadas = False
            End If
        Next


        If todas_fases_marcadas Then
            cad_xml = cad_xml & "<fases>Misión completa</fases>"
        Else
            cad_xml = cad_xml & "<fases>" + texto + "</fases>"
        End If
        ' Escaping runs first, then each carriage return becomes the RTF " \par " control word so
        ' line breaks survive into the document. The LF of a CRLF pair stays in the text.
        cad_xml = cad_xml & "<documentacion_aportada>" + Replace(Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_doc_aportada.Text), Chr(13), " \par ") + "</documentacion_aportada>"
        cad_xml = cad_xml & "<honorarios>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_honorarios.Text) + "</honorarios>"
        cad_xml = cad_xml & "<forma_pago>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_forma_pago.Text) + "</forma_pago>"
        cad_xml = cad_xml & "<entrega_a_cuenta>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_entrega_a_cuenta.Text) + "</entrega_a_cuenta>"
        cad_xml = cad_xml & "<importe_int_visado>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_importe_int_visado.Text) + "</importe_int_visado>"
        ' The radio buttons become an "X" or an empty element, giving the template a mark to print
        ' for the chosen delivery option.
        If r_cli_ret_tra_ofi_col.Checked Then
            cad_xml = cad_xml & "<cli_ret_tra_ofi_col>X</cli_ret_tra_ofi_col>"
        Else
            cad_xml = cad_xml & "<cli_ret_tra_ofi_col></cli_ret_tra_ofi_col>"
        End If

        If r_cli_ret_tra_est_arq.Checked Then
            cad_xml = cad_xml & "<cli_ret_tra_est_arq>X</cli_ret_tra_est_arq>"
        Else
            cad_xml = cad_xml & "<cli_ret_tra_est_arq></cli_ret_tra_est_arq>"
        End If
        cad_xml = cad_xml & "<otras_condiciones>" + Replace(Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_otras_condiciones.Text), Chr(13), " \par ") + "</otras_condiciones>"
        If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
        ' Spelled-out date: a value with Day 5 and Month 3 gives "5 de Marzo de " followed by the
        ' year in language 0, or "Marzo" from the Galician list in language 1.
        cad_xml = cad_xml + "<fecha>" & DateTimePicker1.Value.Day.ToString & " de " & meses(DateTimePicker1.Value.Month - 1) & " de " & DateTimePicker1.Value.Year.ToString & "</fecha>"


        cad_xml = cad_xml & "<lugar>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(txt_concello.Text) + "</lugar>"
        ' Runs once over the assembled text, tags included, after each field has already been
        ' escaped. It runs before anything is written.
        cad_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cad_xml)
        xml_file.WriteLine(cad_xml)
        xml_file.WriteLine("</informe>")

        ' Closing flushes the file. genera_rtf loads it right after, so it must be complete by
        ' then.
        xml_file.Close()
    End Sub


    ''' <summary>
    ''' Transforms fichero.xml with fichero.xslt into fichero_gen.rtf in the same folder. Errors are
    ''' reported in message boxes and never propagate to the caller.
    ''' </summary>
    Private Sub genera_rtf()
        Dim ruta_actual As String = System.IO.Directory.GetCurrentDirectory.ToString

        Dim oFunciones As New funciones.funciones
        Dim dataDoc As New Xml.XmlDocument
        ' With no resolver, Load does not fetch external DTDs or entities referenced by the file.
        dataDoc.XmlResolver = Nothing

        ruta_actual = System.IO.Directory.GetCurrentDirectory.ToString
        ' The transform below loads fichero.xslt from the project folder. gen_xslt runs first with
        ' the template name, folder, base name, project path and current directory.
        oFunciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, ruta_actual)


        Try
            ' If the XML cannot be loaded, the message is shown and no RTF is produced.
            dataDoc.Load(ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero + ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try


        Dim xtlTransform As New Xml.Xsl.XslTransform
        ' The RTF is written in the system's default ANSI encoding. generar_rtf opens this same
        ' path in the viewer.
        Dim xtwXmlWriter As New Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        Try
            xtlTransform.Load(ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero + ".xslt")
            xtlTransform.Transform(dataDoc, Nothing, xtwXmlWriter, Nothing)
            xtwXmlWriter.Close()
            ' Receives the path only after the writer is closed, so it works on the finished file.
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The order is: warn, save the lists and fields, rebuild the documents, then record state 1.
    ''' A failed save of the fields is shown and records no state.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click


        comprobar_as_listas_de_axentes()
        grabar_datos()
        If error_txt = "" Then grabar_estado()
    End Sub

    ''' <summary>
    ''' Saves the four agent lists, then the contract fields. On success it clears modificado and
    ''' rebuilds the XML and RTF from the current values, without opening a viewer.
    ''' </summary>
    Private Sub grabar_datos()

        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto.Name, Me.Name, Control_lista_axentes_arquitecto.Elementos, oConexionP)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConexionP)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_representante.Name, Me.Name, Control_lista_axentes_representante.Elementos, oConexionP)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_sociedad.Name, Me.Name, Control_lista_axentes_sociedad.Elementos, oConexionP)

        oAcceso_datos.conexion = oConexionP
        Dim consulta As String
        ' Row existence decides between UPDATE and INSERT.
        Dim set_datos As DataSet = oAcceso_datos.ejecuta_consulta("Select * FROM contrato_pres_serv", error_txt)
        If set_datos.Tables(0).Rows.Count > 0 Then
            ' Single quotes in the text fields are doubled. Check box states go in as "True" or
            ' "False". The date is the culture's short date format inside double quotes. The
            ' UPDATE has no WHERE clause, so it applies to every row of the table.
            consulta = "UPDATE contrato_pres_serv SET importe_int_visado = '" & Replace(tb_importe_int_visado.Text, "'", "''") & "', " & _
            "cli_ret_tra_ofi_col = " & CStr(r_cli_ret_tra_ofi_col.Checked) & ", cli_ret_tra_est_arq = " & CStr(r_cli_ret_tra_est_arq.Checked) & ", doc_aportada = '" & Replace(tb_doc_aportada.Text, "'", "''") & _
            "', honorarios = '" & Replace(tb_honorarios.Text, "'", "''") & "', forma_pago= '" & Replace(tb_forma_pago.Text, "'", "''") & "', entrega_a_cuenta = '" & Replace(tb_entrega_a_cuenta.Text, "'", "''") & _
            "', otras_condiciones = '" & Replace(tb_otras_condiciones.Text, "'", "''") & "', fecha=" & Chr(34) & DateTimePicker1.Value.ToShortDateString & Chr(34)
            consulta = consulta & " ,fase_estudio_previo=" & ck_estudio_previo.Checked.ToString
            consulta = consulta & " ,fase_anteproyecto=" & ck_Anteproyecto.Checked.ToString
            consulta = consulta & " ,fase_proy_basico=" & ck_proyecto_basico.Checked.ToString
            consulta = consulta & " ,fase_proy_ejecucion=" & ck_proyecto_ejecucion.Checked.ToString
            consulta = consulta & " ,fase_dir_obra=" & ck_direccion_obra.Checked.ToString
            consulta = consulta & " ,fase_documentacion=" & ck_documentacion.Checked.ToString
            error_txt = oAcceso_datos.ejecuta_actualizacion(consulta)
        Else
            ' The column list and the VALUES list below must stay in the same order: visado
            ' amount, the two radio states, four texts, date, then the six phases.
            consulta = "INSERT INTO contrato_pres_serv  (importe_int_visado , cli_ret_tra_ofi_col , cli_ret_tra_est_arq , doc_aportada, honorarios , forma_pago, entrega_a_cuenta , otras_condiciones, fecha,fase_estudio_previo,fase_anteproyecto,fase_proy_basico,fase_proy_ejecucion,fase_dir_obra,fase_documentacion)"

            consulta = consulta & " VALUES (   '" & Replace(tb_importe_int_visado.Text, "'", "''") & "', " & CStr(r_cli_ret_tra_ofi_col.Checked) & _
            ", " & CStr(r_cli_ret_tra_est_arq.Checked) & ",'" & Replace(tb_doc_aportada.Text, "'", "''") & "', '" & Replace(tb_honorarios.Text, "'", "''") & "', '" & Replace(tb_forma_pago.Text, "'", "''") & "','" & _
            Replace(tb_entrega_a_cuenta.Text, "'", "''") & "','" & Replace(tb_otras_condiciones.Text, "'", "''") & "'," & Chr(34) & DateTimePicker1.Value.ToShortDateString & Chr(34) & " ," & _
            ck_estudio_previo.Checked.ToString & "," & ck_Anteproyecto.Checked.ToString & "," & ck_proyecto_basico.Checked.ToString & "," & ck_proyecto_ejecucion.Checked.ToString & _
            "," & ck_direccion_obra.Checked.ToString & "," & ck_documentacion.Checked.ToString & ")"
            error_txt = oAcceso_datos.ejecuta_actualizacion(consulta)
        End If
        set_datos = Nothing
        Try
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try
        ' On failure the error is shown and regeneration is skipped. modificado stays true, so
        ' closing the form will attempt the save again.
        If error_txt <> "" Then
            MsgBox(error_txt, MsgBoxStyle.Critical)
            Exit Sub
        End If

        modificado = False
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        montar_xml()
        genera_rtf()

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Called once from Load with the form's own controls. A second call would attach each handler
    ''' again.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)


        Dim i As Integer
        For i = 0 To coleccion_controles.Count - 1
            ' Controls are matched by exact type name, so subclasses of TextBox or CheckBox get no
            ' handler. Recursion only enters plain Panel containers. Radio buttons set modificado
            ' as check boxes do.
            Dim cad_tipo As String = LCase(coleccion_controles(i).GetType.ToString)
            If cad_tipo = "system.windows.forms.checkbox" Then
                Dim c As CheckBox = CType(coleccion_controles(i), CheckBox)
                AddHandler c.CheckedChanged, AddressOf evento_ckmodificado
            ElseIf cad_tipo = "system.windows.forms.textbox" Then
                Dim c As TextBox = CType(coleccion_controles(i), TextBox)
                AddHandler c.TextChanged, AddressOf evento_tbmodificado
            ElseIf cad_tipo = "system.windows.forms.panel" Then

                asigna_eventos(coleccion_controles(i).Controls)
            ElseIf cad_tipo = "system.windows.forms.radiobutton" Then
                AddHandler CType(coleccion_controles(i), RadioButton).CheckedChanged, AddressOf evento_ckmodificado
            ElseIf cad_tipo = "system.windows.forms.datetimepicker" Then
                AddHandler CType(coleccion_controles(i), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
            ElseIf cad_tipo = "system.windows.forms.checkedlistbox" Then
                Dim c As CheckedListBox = CType(coleccion_controles(i), CheckedListBox)
                AddHandler c.SelectedValueChanged, AddressOf ck_ListBox_modificado

            End If
        Next

    End Sub

    ''' <summary>
    ''' These three handlers, like the DateTimePicker one, only raise the modified flag. The event
    ''' type decides which one is attached.
    ''' </summary>
    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As EventArgs)
        modificado = True

    End Sub

    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As EventArgs)
        modificado = True
    End Sub

    Private Sub ck_ListBox_modificado(ByVal sender As Object, ByVal e As EventArgs)
        modificado = True

    End Sub

    ''' <summary>
    ''' Text changes in the municipality label also count as edits.
    ''' </summary>
    Private Sub Label_municipio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_municipio.TextChanged
        modificado = True
    End Sub

    ''' <summary>
    ''' Returns the named column of the first Datos_Proyecto row, with nulls passed through FixNull.
    ''' When the query reports an error or the table is empty, no Return runs and the function
    ''' yields Nothing.
    ''' </summary>
    Private Function dato_campo_proyecto(ByVal campo As String) As String

        oAcceso_datos.conexion = oConexionP

        Dim oData_set As DataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)

        Try
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try

        If error_txt = "" And oData_set.Tables(0).Rows.Count > 0 Then
            Return funciones.funciones.FixNull(oData_set.Tables(0).Rows(0).Item(campo))
        End If


    End Function

    ''' <summary>
    ''' campo is placed into the statement as a column name. valor is wrapped in double quotes with
    ''' embedded double quotes doubled, so a"b becomes "a""b". The statement has no WHERE clause, so
    ''' every Datos_Proyecto row is updated. The outcome is left in error_txt.
    ''' </summary>
    Private Function actualiza_campo_proyecto(ByVal campo As String, ByVal valor As String) As String


        oAcceso_datos.conexion = oConexionP

        error_txt = oAcceso_datos.ejecuta_actualizacion("update Datos_Proyecto set " + campo + "=" + Chr(34) + Replace(valor, Chr(34), Chr(34) & Chr(34)) + Chr(34) + " ")

        Try

            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try

        If error_txt = "" Then


        End If

    End Function
    ''' <summary>
    ''' Records state 1 for this form and language, then notifies listeners.
    ''' </summary>
    Private Sub grabar_estado()

        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConexionP)
        RaiseEvent evento_estado("doc")
    End Sub

    ''' <summary>
    ''' Same as grabar_estado, but records state 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConexionP)

        RaiseEvent evento_estado("doc")
    End Sub

    ''' <summary>
    ''' Finishes the document: the same warning and save as btn_grabar, but it records state 2 when
    ''' the save reports no error.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        comprobar_as_listas_de_axentes()
        grabar_datos()
        If error_txt = "" Then grabar_estado_finalizar()


    End Sub

    ''' <summary>
    ''' Collects the text for each agent list that is missing or empty (codes 100, 103, 101 and 102
    ''' for architect, client, representative and company), joined with ", ". It then shows one
    ''' combined warning framed by codes 137 and 138. The warning never blocks the save or view that
    ''' follows.
    ''' </summary>
    Private Sub comprobar_as_listas_de_axentes()

        Dim mostrar_msg As String = ""

        ' A list that is Nothing and one with zero elements are treated the same.
        If Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            mostrar_msg &= mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        ElseIf Control_lista_axentes_arquitecto.Elementos.Length <= 0 Then
            mostrar_msg &= mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        End If


        If Control_lista_axentes_cliente.Elementos Is Nothing Then
            If mostrar_msg = "" Then
                mostrar_msg &= mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                mostrar_msg &= ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If

        ElseIf Control_lista_axentes_cliente.Elementos.Length <= 0 Then
            If mostrar_msg = "" Then
                mostrar_msg &= mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                mostrar_msg &= ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If


        End If

        If Control_lista_axentes_representante.Elementos Is Nothing Then
            If mostrar_msg = "" Then
                mostrar_msg &= mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
            Else
                mostrar_msg &= ", " & mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
            End If


        ElseIf Control_lista_axentes_representante.Elementos.Length <= 0 Then
            If mostrar_msg = "" Then
                mostrar_msg &= mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
            Else
                mostrar_msg &= ", " & mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
            End If


        End If


        If Control_lista_axentes_sociedad.Elementos Is Nothing Then
            If mostrar_msg = "" Then
                mostrar_msg &= mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            Else
                mostrar_msg &= ", " & mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            End If


        ElseIf Control_lista_axentes_sociedad.Elementos.Length <= 0 Then
            If mostrar_msg = "" Then
                mostrar_msg &= mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            Else
                mostrar_msg &= ", " & mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            End If

        End If

        If mostrar_msg <> "" Then
            mostrar_mensaje(mostrar_mensaje(137, False, MsgBoxStyle.Information, "") & mostrar_msg & ". " & Chr(10) & mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)

        End If

    End Sub

    ''' <summary>
    ''' Adding, removing or editing an agent in any of the four lists marks the form modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_representante.Evento_modificouse, Control_lista_axentes_sociedad.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_arquitecto.Evento_modificouse
        modificado = True
    End Sub




    ''' <summary>
    ''' Builds the documents from the current on-screen values, closes any viewer already open, and
    ''' opens a new one on fichero_gen.rtf. The viewer is a child of the same MDI parent, placed at
    ''' this form's position.
    ''' </summary>
    Private Sub generar_rtf()
        fichero = Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_CAT, "documentos")
        directorio = Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_CAT, "documentos")
        montar_xml()
        genera_rtf()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves only when there are pending edits. The close goes ahead even if the save fails; the
    ''' failure is only shown by grabar_datos.
    ''' </summary>
    Private Sub frm_doc_loe6_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            If error_txt = "" Then grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Opens the project-location editor. Only when it returns OK is txt_concello reloaded from
    ''' Datos_Proyecto and the form marked modified, so the next save or close rebuilds the document
    ''' with the new place.
    ''' </summary>
    Private Sub Control_ir_a1_Evento_click_co_rato()
        Dim formulario As New forms_comunes.form_modificar_proxecto(oConn_CAT, oConexionP, oConexionG, forms_comunes.tipo_datos_proxecto.localizacion)
        If formulario.ShowDialog() <> DialogResult.OK Then Exit Sub
        oAcceso_datos.conexion = oConexionP
        Dim datos As DataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        If datos.Tables(0).Rows.Count > 0 Then
            txt_concello.Text = Global.funciones.funciones.FixNull(datos.Tables(0).Rows(0).Item("municipio"))
        End If
        modificado = True
    End Sub
End Class
