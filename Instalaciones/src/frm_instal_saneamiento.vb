' Windows Forms step-by-step editor for a project's sanitation installation section, which saves
' its inputs to the project database and text files and builds an RTF document from them. The
' paneles array holds the ordered steps: Load starts it with Panel0 only, and the two mode radio
' buttons insert Panel1 to Panel10 after it (assisted mode) or remove them again (free-text mode),
' while the progress bar and the previous/next links move panel_actual over that array. Fifteen
' data panels are registered in paneles_control, each with a table prefix, and this one list
' drives loading, saving and XML export through panel_din and clase_xml. Each save path runs
' grabar_datos, which saves and then regenerates the RTF, followed by a state write and
' evento_estado; modificado tracks unsaved edits, so closing saves only when something changed.
Imports Acceso_datos
Imports System.Text
Imports System.Data
Imports OleDb
Imports System.IO
Imports Idiomas.Eventos


Public Class frm_instal_saneamiento
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Raised with "memoria" by grabar_estado and grabar_estado_finalizar after the section state
    ''' has been written.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
    Public Event evento_imagen(ByVal memoria As String, ByVal valor As Integer)

    ''' <summary>
    ''' Set by every hooked control change, the radio handlers and the text editor; cleared after
    ''' loading and after each save, and read by the Closing handler to decide whether to save.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Ordered list of the panels that currently form the wizard steps; its length is kept equal to
    ''' progressCaracteristicas.PasosTotales by Poner_Panel and Quitar_Panel.
    ''' </summary>
    Dim paneles(0) As Panel
    ''' <summary>
    ''' Zero-based index into paneles of the visible step; the progress bar position is this value
    ''' plus one.
    ''' </summary>
    Dim panel_actual As Integer
    Dim error_txt As String
    Public id_proyecto As Integer
    Public ruta_proyecto As String
    Public Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.Nuevo
    Public Plantilla As String = ""
    Dim tex_box_no_generados(0) As Text_box_no_gen
    Structure Text_box_no_gen
        Dim textbox As TextBox
        Dim nombre As String
        Dim tabla As String
    End Structure
    ''' <summary>
    ''' Fixed 15 slots (indices 0 to 14), all filled by cargar_controles_paneles; the panel/table
    ''' pairs are read in order by load, save, language reload and XML export.
    ''' </summary>
    Private paneles_control() As funciones.clase_paneles_dinamicos.Controles_paneles = New funciones.clase_paneles_dinamicos.Controles_paneles(14) {}
    Dim contador_panel As Integer = 0

    Public promotor As String
    Public ubicacion As String

    Dim acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Load, save and RTF generation pass oConn_P and oConn_Cat straight on, and nothing in this
    ''' class assigns them, so they must be set before the form loads.
    ''' </summary>
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    Public oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Declared As Object, so calls such as f.get_fichero_rtf and f.grabar_estado are late-bound
    ''' and resolved at run time.
    ''' </summary>
    Dim f As Object = New funciones.funciones
    Dim form_visualizadorRTF As VisualizadorRTF.visualizadorRTF
    Dim panel_din As funciones.clase_paneles_dinamicos

    ''' <summary>
    ''' id is stored before Load runs, because Load passes id_proyecto to the dynamic panel loader.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        'Agregar código de inicialización después de la llamada a InitializeComponent
        id_proyecto = id
        ' Closing and WinButton2 are wired here by AddHandler instead of a Handles clause, so
        ' these two lines are what connects their handlers.
        AddHandler MyBase.Closing, AddressOf frm_instal_saneamiento_Closing
        AddHandler WinButton2.Click, AddressOf WinButton2_Click
    End Sub
    ''' <summary>
    ''' Order matters: the step list is reset, stored values are loaded, change handlers are
    ''' attached, the mode is chosen, and modificado is cleared last so that the loading itself does
    ''' not count as an edit.
    ''' </summary>
    Private Sub frm_instal_saneamiento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only Panel0 is a step at first; assisted mode adds the rest through Poner_Panel.
        paneles(0) = Panel0
        Dim i As Integer
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0

        ' Static control values come from the table named after the form plus "_controis";
        ' grabar_datos writes to the same table.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        cargar_controles_paneles()
        ' The dynamic panel helper is built over the filled paneles_control list, then each
        ' registered panel gets its layout and its stored values, skipping empty slots.
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        For i = 0 To paneles_control.Length - 1
            If Not paneles_control(i).panel Is Nothing Then
                panel_din.carga_panel_form(paneles_control(i).panel, paneles_control(i).tabla)
                panel_din.carga_valores(paneles_control(i).panel, paneles_control(i).tabla)
            End If
        Next

        ' Only Panel1 to Panel10 get change handlers; the nested walk reaches the data panels
        ' placed inside them.
        eventos_paneles(Panel1)
        eventos_paneles(Panel2)
        eventos_paneles(Panel3)
        eventos_paneles(Panel4)
        eventos_paneles(Panel5)
        eventos_paneles(Panel6)
        eventos_paneles(Panel7)
        eventos_paneles(Panel8)
        eventos_paneles(Panel9)
        eventos_paneles(Panel10)
        ' Reform, rehabilitation and mixed works keep the justification choice available; any
        ' other work type is forced into free-text mode with the progress bar and the choice group
        ' hidden.
        Select Case Tipo_de_obra
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Reforma, Tipos_de_datos.Enumerados.Tipo_de_obras.Rehabilitacion, Tipos_de_datos.Enumerados.Tipo_de_obras.mixto
                Me.Lbl_P06_01.Visible = False
            Case Else
                Me.Lbl_P06_01.Visible = True
                Me.progressCaracteristicas.Visible = False
                ' Setting Checked here runs Radio_01_texto_CheckedChanged, which shows the free-text
                ' editor and sets modificado.
                Me.Radio_01_texto.Checked = True
                Me.Gbx_tipo_justificacion.Visible = False
        End Select
        comprobar_lb_siguiente_y_anterior()

        ' The free-text editor content is read from "07 BD/Textos/<form name>" under the project
        ' folder, the same path grabar_datos writes.
        Dim aT(0) As controles.TextControl_01
        aT(0) = Me.TextControl_011
        funciones.funciones.Cargar_TextControis(aT, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        modificado = False
    End Sub

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
Handles Lkl_Anterior.LinkClicked

        ' Going back from the first step only refreshes the bar and links; the index stays at 0.
        If panel_actual > 0 Then
            panel_actual -= 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' The bar is one-based, so step index 2 is shown as position 3.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Lkl_Seguinte.LinkClicked

        ' Going forward stops at the last step in paneles, so the index never passes
        ' paneles.Length - 1.
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown

        ' sender is the progress bar, read late-bound for its location and width.
        Dim x_posicion_panel As Integer = sender.location.x
        Dim ancho_panel As Integer = sender.size.width
        Dim numero_total_pasos As Integer = progressCaracteristicas.PasosTotales
        ' Width of one step in pixels, from the bar's own width. Example: with
        ' width 809 and 11 steps, Math.Round(809 / 11) = 74. A click at e.X = 150 then
        ' selects step 150 \ 74 = 2, which is paneles(2).
        Dim local_de_cada_paso As Double = Math.Round(ancho_panel / numero_total_pasos)
        Dim paso_seleccionado As Double = e.X \ CLng(local_de_cada_paso)

        ' A click beyond the last step, for example step 11 of 11, is ignored and the current
        ' panel stays shown.
        If (paso_seleccionado < progressCaracteristicas.PasosTotales And paso_seleccionado >= 0) Then

            panel_actual = CInt(paso_seleccionado)
            Dim i As Integer
            For i = 0 To paneles.Length - 1

                paneles(i).Visible = False

            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' Runs even when the click was ignored, which keeps the bar position and links in sync
        ' with panel_actual.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub


    ''' <summary>
    ''' Hides Next on the last step and Previous on the first, and hides the whole bar when there is
    ''' at most one step, as in free-text mode with only Panel0.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_Seguinte.Visible = False
        Else
            Lkl_Seguinte.Visible = True
        End If

        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_Anterior.Visible = False
        Else
            Lkl_Anterior.Visible = True
        End If

        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Inserts p into paneles right after p_anterior, but only when p is not yet a step and
    ''' p_anterior is; a second call for the same panel does nothing. Example: with paneles =
    ''' [Panel0], Poner_Panel(Panel1, Panel0) finds index 0, grows the array to length 2, the shift
    ''' loop runs from 1 down to 2 and so not at all, and Panel1 lands in slot 1.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)

        Dim indice As Integer = Array.IndexOf(paneles, p)
        Dim indice_anterior As Integer = Array.IndexOf(paneles, p_anterior)
        If indice = -1 And indice_anterior > -1 Then

            Dim longitud As Integer = paneles.Length
            ReDim Preserve paneles(longitud)
            Dim i As Integer
            ' Shifts the panels after p_anterior one slot to the right, starting from the end so
            ' that none is overwritten before it is copied.
            For i = longitud To indice_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next

            ' The new step is made visible but sent behind the current panel, so the panel on
            ' screen does not change.
            p.SendToBack()
            p.Visible = True
            paneles(indice_anterior + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Removes p from paneles and shifts the later panels left. Example: [Panel0, Panel1, Panel2]
    ''' without Panel1 copies Panel2 into slot 1 and shrinks to [Panel0, Panel2]. A panel that is
    ''' not a step is left alone.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim indice As Integer = Array.IndexOf(paneles, p)
        If indice > -1 Then
            paneles(indice).Visible = False
            Dim longitud As Integer = paneles.Length

            Dim i As Integer
            For i = indice To longitud - 2
                paneles(i) = paneles(i + 1)
            Next
            ' ReDim with longitud - 2 as upper bound cuts the array to one element fewer, dropping
            ' the duplicate last slot.
            ReDim Preserve paneles(longitud - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds panel_din with the current idioma and asks it to reload each registered panel's
    ''' language texts; stored values are not reloaded here.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        Dim i As Integer = 0
        For i = 0 To paneles_control.Length - 1
            If Not paneles_control(i).panel Is Nothing Then
                panel_din.cargar_idioma_en_paneles(paneles_control(i).panel, paneles_control(i).tabla, True)
            End If
        Next

    End Sub


    ''' <summary>
    ''' Each data panel is paired with the table prefix that panel_din and clase_xml use to load,
    ''' save and export its fields.
    ''' </summary>
    Private Sub cargar_controles_paneles()
        paneles_control(0).panel = Panel_situacion_red_alcantarillado
        paneles_control(0).tabla = "Ins_San_Car_Red_"
        paneles_control(1).panel = Panel_situacion_edificio_red
        paneles_control(1).tabla = "Ins_San_Sit_Edi_"
        paneles_control(2).panel = Panel_efluentes_evacuar
        paneles_control(2).tabla = "Ins_San_Efl_"

        paneles_control(3).panel = Panel_aguas_pluviales
        paneles_control(3).tabla = "Ins_San_Efl_Agu_Plu_"
        paneles_control(4).panel = Panel_Normativa
        paneles_control(4).tabla = "Ins_San_Nor_"
        paneles_control(5).panel = Panel_descrip_instalacion
        paneles_control(5).tabla = "Ins_San_Des_Ins_"
        paneles_control(6).panel = Panel_desc_inst_materiales
        paneles_control(6).tabla = "Ins_San_Des_Mat_"
        paneles_control(7).panel = Panel_juntas_tubos
        paneles_control(7).tabla = "Ins_San_Jun_Tub_"
        paneles_control(8).panel = Panel_pequena_evacuacion
        paneles_control(8).tabla = "Ins_San_Red_Peq_"
        paneles_control(9).panel = Panel_red_bajantes
        paneles_control(9).tabla = "Ins_San_Red_Baj_"
        paneles_control(10).panel = Panel_red_colectores
        paneles_control(10).tabla = "Ins_San_Red_Col_"

        paneles_control(11).panel = Panel_red_colectores_diseno_2
        paneles_control(11).tabla = "Ins_San_Red_Col_Sub_"

        paneles_control(12).panel = Panel_dimensionado_bajantes
        paneles_control(12).tabla = "Ins_San_Dim_Baj_"
        paneles_control(13).panel = Panel_dimensionado_colectores
        paneles_control(13).tabla = "Ins_San_Dim_Col_"
        paneles_control(14).panel = Panel_dimensionado_elem_especiales
        paneles_control(14).tabla = "Ins_San_Dim_Ele_Esp_"
    End Sub

    ''' <summary>
    ''' Saves everything and writes state 1, the same steps the Closing handler takes when there are
    ''' unsaved changes.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        grabar_datos()
        grabar_estado()
    End Sub

    ''' <summary>
    ''' Writes an XML report for the section and turns it into RTF via clase_xml.gen_rtf. The output
    ''' name and folder come from the catalog for this form and language.
    ''' </summary>
    Private Sub generar_rtf()
        Dim formato_texto As String = f.get_fichero_rtf(Me.Id_Form, idiomaToInt, Me.oConn_Cat)
        Dim directorio_txt As String = f.get_directorio_rtf(Me.Id_Form, idiomaToInt, Me.oConn_Cat)
        Dim title As String
        Dim clase_xml As New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proyecto, idioma, Nothing)
        Dim info_txt As String
        ' Free-text mode: the real output name is kept in title, the template name in Plantilla
        ' becomes the working file name, and the XML holds only the localized title.
        If Radio_01_texto.Checked = True Then
            title = formato_texto
            formato_texto = Plantilla
            info_txt &= "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_saneamento", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        ElseIf Radio_01_asistencia.Checked = True Then
            Dim i As Integer
            For i = 0 To paneles_control.Length - 1
                info_txt &= clase_xml.xml_panel(paneles_control(i).panel, paneles_control(i).tabla)
            Next
            info_txt &= "<ubicacion_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ubicacion) & "</ubicacion_proyecto>" & _
                        "<promotor_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cargar_promotores()) & "</promotor_proyecto>"

        End If
        ' The XML overwrites any earlier file of the same name and references an XSLT stylesheet
        ' with the same base name.
        Dim escritor_xml As New StreamWriter(ruta_proyecto & directorio_txt & "\" & formato_texto & ".xml", False, System.Text.Encoding.UTF8)
        escritor_xml.WriteLine("<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>")
        escritor_xml.WriteLine("      <?xml-stylesheet href=" & Chr(34) & formato_texto & ".xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>")
        escritor_xml.WriteLine(" <informe> ")
        ' The accent conversion runs on the whole body at once, after all parts are joined.
        info_txt = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(info_txt)
        escritor_xml.WriteLine(info_txt)
        escritor_xml.WriteLine(" </informe> ")
        escritor_xml.Close()

        ' In free-text mode this RTF is generated under the template name; the steps below turn it
        ' into the file under the real title.
        clase_xml.gen_rtf(formato_texto, directorio_txt, True, False, False, False, False, False, "", True)
        ' The editor content is passed to Insertar_textos_TXTextControl with the tag
        ' "mem_texto_rtf_mem" and the template path with "_gen.rtf"; the result is then renamed to
        ' the real title.
        If Radio_01_texto.Checked = True Then
            Dim origen As String = ruta_proyecto & directorio_txt & Path.DirectorySeparatorChar & title & "_gen.rtf"
            Dim destino As String = ruta_proyecto & directorio_txt & Path.DirectorySeparatorChar & formato_texto & "_gen.rtf"
            Dim txt_box As String = ruta_proyecto & directorio_txt & Path.DirectorySeparatorChar & formato_texto
            Dim etiqueta(0) As String
            Dim caja(0) As controles.TextControl_01
            etiqueta(0) = "mem_texto_rtf_mem"
            caja(0) = Me.TextControl_011
            funciones.funciones.Insertar_textos_TXTextControl(etiqueta, caja, txt_box, Me.TextControl_08_invisible.TextControl, "_gen.rtf")
            ' File.Move fails if the target exists, so any earlier title_gen.rtf is deleted first.
            ' Errors from either step leave the files as they were; the failed move, which a failed
            ' delete also causes, is shown.
            If File.Exists(origen) Then
                Try
                    File.Delete(origen)
                Catch ex As Exception

                End Try

            End If
            Try
                File.Move(destino, origen)
            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            ' Restores the real output name after the rename; nothing later in this method reads
            ' formato_texto.
            formato_texto = title
        End If


    End Sub
    ''' <summary>
    ''' Returns the names of agents with id_tipo = 4 as one sentence-like string: ", " between
    ''' names, the text of message 171 between the last two, and nothing after the last. Example:
    ''' rows A, B, C give "A, B &lt;msg&gt; C", where &lt;msg&gt; is message 171. One row gives just
    ''' "nombre apellido"; a query error or no rows gives "".
    ''' </summary>
    Private Function cargar_promotores() As String
        Dim titulo_sql_in As String = ""
        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim datos As System.Data.DataSet

        Dim sql As String = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        Dim error_txt As String
        titulo_sql_in = ""
        acceso_bd.conexion = oConn_P
        datos = acceso_bd.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            Dim numreg As Integer = datos.Tables(0).Rows.Count
            If numreg > 0 Then

                Dim i As Integer
                Dim separador As String = " "
                For i = 0 To numreg - 1

                    ' With numreg rows, indices below numreg - 2 get a comma, index numreg - 2
                    ' gets the message separator, and the last index gets none.
                    If i < numreg - 2 Then
                        separador = ", "
                    ElseIf i < numreg - 1 Then
                        separador = " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " "
                    Else
                        separador = ""
                    End If
                    titulo_sql_in &= datos.Tables(0).Rows.Item(i).Item("nombre") & " " & datos.Tables(0).Rows.Item(i).Item("apellido") & separador

                Next

            End If

        End If
        Return titulo_sql_in
    End Function

    Private Sub WinImageButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves the free-text editor to its file, the static values to the form's "_controis" table
    ''' and each dynamic panel through panel_din, then regenerates the RTF, so the document always
    ''' matches what was just saved.
    ''' </summary>
    Private Sub grabar_datos()
        Dim aT(0) As controles.TextControl_01
        aT(0) = Me.TextControl_011
        funciones.funciones.Gardar_TextControis(aT, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        Dim i As Integer
        For i = 0 To paneles_control.Length - 1
            panel_din.salva_paneles(paneles_control(i).panel, paneles_control(i).tabla)
        Next
        generar_rtf()
        ' Cleared only after the RTF step returns, so modificado stays set if any earlier step
        ' throws.
        modificado = False

    End Sub

    ''' <summary>
    ''' Same save as WinButton1, but writes state 2 through grabar_estado_finalizar.
    ''' </summary>
    Private Sub WinButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton3.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub
    ''' <summary>
    ''' Walks a container recursively and attaches cambia_algo to text, radio and check changes;
    ''' types are matched on the lowercased full type name, so subclasses with another name are not
    ''' hooked.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Control)
        For Each control As Control In panel.Controls
            Select Case LCase(control.GetType.ToString)
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(control)
                Case "system.windows.forms.panel", "controles.groupb"
                    eventos_paneles(control)
                Case "system.windows.forms.textbox"
                    AddHandler control.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton", "controles.control_radio_flat"
                    Dim radio As RadioButton = control
                    AddHandler radio.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    Dim check As CheckBox = control
                    AddHandler check.CheckedChanged, AddressOf cambia_algo
                Case "controles.control_radio_flat"
                    Dim radio As controles.control_radio_flat = control
                    AddHandler radio.CheckedChanged, AddressOf cambia_algo
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Same walk for group boxes, limited to the standard Windows Forms types.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        For Each control As Control In groupbox.Controls
            Select Case LCase(control.GetType.ToString)
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(control)
                Case "system.windows.forms.panel"
                    eventos_paneles(control)
                Case "system.windows.forms.textbox"
                    AddHandler control.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton"
                    Dim radio As RadioButton = control
                    AddHandler radio.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    Dim check As CheckBox = control
                    AddHandler check.CheckedChanged, AddressOf cambia_algo
            End Select
        Next
    End Sub
    Private Sub cambia_algo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Writes state 1 for this form and language on the project connection, then notifies
    ''' listeners.
    ''' </summary>
    Private Sub grabar_estado()

        f.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub
    ''' <summary>
    ''' Writes state 2 instead of 1, otherwise the same as grabar_estado.
    ''' </summary>
    Private Sub grabar_estado_finalizar()

        f.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub


    ''' <summary>
    ''' Closing through this label goes through Me.Close, so the Closing handler still saves unsaved
    ''' edits.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        WinImageButton1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Switches to assisted mode: hides the free-text editor and inserts Panel1 to Panel10 as steps
    ''' after Panel0.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged

        If Radio_01_asistencia.Checked = True Then
            TPanel.ocultar_des()
            TPanel.Visible = False

            ' Each call needs the panel before it to be a step already, so the calls go from
            ' Panel1 upward; panels already present are skipped.
            Poner_Panel(Panel1, Panel0)
            Poner_Panel(Panel2, Panel1)
            Poner_Panel(Panel3, Panel2)
            Poner_Panel(Panel4, Panel3)
            Poner_Panel(Panel5, Panel4)
            Poner_Panel(Panel6, Panel5)
            Poner_Panel(Panel7, Panel6)
            Poner_Panel(Panel8, Panel7)
            Poner_Panel(Panel9, Panel8)
            Poner_Panel(Panel10, Panel9)
            modificado = True
        End If


    End Sub

    ''' <summary>
    ''' Free-text mode removes every assisted step, leaving only Panel0, and shows the text editor;
    ''' when this radio is unchecked only the bar is shown again, the panels being added by the
    ''' assisted-mode handler.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked = True Then
            ' Removal from the last panel down keeps each shift short; panels not present are
            ' skipped, so repeating this is harmless.
            Quitar_Panel(Panel10)
            Quitar_Panel(Panel9)
            Quitar_Panel(Panel8)
            Quitar_Panel(Panel7)
            Quitar_Panel(Panel6)
            Quitar_Panel(Panel5)
            Quitar_Panel(Panel4)
            Quitar_Panel(Panel3)
            Quitar_Panel(Panel2)
            Quitar_Panel(Panel1)
            progressCaracteristicas.Visible = False
            TPanel.mostrar_des()
            TPanel.Visible = True
        Else
            progressCaracteristicas.Visible = True
        End If
        modificado = True
    End Sub

    ''' <summary>
    ''' Edits inside the rich-text control mark the form as modified, since that control is not
    ''' reached by the generic change hooks.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    ''' <summary>
    ''' Saves data, regenerates the RTF and writes state 1 only when something changed since the
    ''' last load or save; the close is never cancelled here.
    ''' </summary>
    Private Sub frm_instal_saneamiento_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the RTF and opens it in a new viewer inside the same MDI parent, closing any
    ''' viewer this form opened before so only one stays open.
    ''' </summary>
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        generar_rtf()
        If Not form_visualizadorRTF Is Nothing Then
            form_visualizadorRTF.Close()
        End If
        form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        ' The viewer path is built from the catalog name and folder for the "documentos" kind plus
        ' "_gen.rtf".
        form_visualizadorRTF.fichero = ruta_proyecto & Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        form_visualizadorRTF.MdiParent = Me.ParentForm
        form_visualizadorRTF.Left = Me.Left
        form_visualizadorRTF.Top = Me.Top
        form_visualizadorRTF.Show()
    End Sub
End Class
