' Edits one commission-communication document for a project and turns it into an RTF. Load reads
' saved control values, the four agent lists and the project and document rows through oConn_P,
' then shows the first of the two panels. The user moves between panels with the link labels or
' the progress bar. Saving, finishing and closing with pending changes write the values back and
' rewrite the document's table row. The same actions build an XML file from agents, project data
' and options and run it through an XSLT to produce fichero_gen.rtf. The modificado flag is set by
' change handlers and cleared after every load or save, and file paths need fichero and directorio
' resolved before montar_xml and genera_rtf run.
Imports Tipos_datos_public.Tipos_datos_public_estructuras
Imports Tipos_datos_public.Tipos_datos_public_constantes

Public Class frm_comunicacion_encargo
    ''' <summary>
    ''' Raised with "otros documentos" after each state write, in grabar_estado and
    ''' grabar_estado_finalizar, so the hosting code can react to the saved state.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' Every read and write of this document's data goes through this connection, so it must be
    ''' assigned before the form loads.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Consulted only to resolve fichero and directorio for the XML and RTF paths.
    ''' </summary>
    Public oConn_Cat As OleDb.OleDbConnection
    ''' <summary>
    ''' Paths are built as ruta_proyecto &amp; directorio &amp; separator &amp; fichero, with
    ''' nothing inserted between the first two parts, so the values themselves must join correctly.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Receives the error text from the data-access calls; the form itself does not act on it.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Set by every change handler and cleared after Load, after each database save and after each
    ''' state write; when still True at closing, the data is saved.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' fichero and directorio are resolved from oConn_Cat in grabar_datos and generar_rtf, before
    ''' montar_xml and genera_rtf combine them into paths.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String
    Public id_proyecto As Integer

    Private array_texbox() As controles.Control_fact_honor
    ''' <summary>
    ''' Two slots, filled with Panel1 and Panel2 in Load; the array order is the wizard order, and
    ''' Poner_Panel and Quitar_Panel resize it.
    ''' </summary>
    Private paneles(1) As Panel
    ''' <summary>
    ''' Zero-based index into paneles, while the progress control's PosicionActual is one-based,
    ''' hence the + 1 wherever it is synchronised.
    ''' </summary>
    Private panel_actual As Integer
    Private inicio As Boolean = True
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private oData_set_general As System.Data.DataSet
    Private oData_set_particular As System.Data.DataSet

    ''' <summary>
    ''' Indexed by Month - 1 in montar_xml; because it is a field, once montar_xml swaps in the
    ''' Galician list it stays swapped for the life of the form.
    ''' </summary>
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}


    ''' <summary>
    ''' Kept so that opening a new preview closes the previous one first.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    Public plantilla As String = "Plantilla"

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler MyBase.Closing, AddressOf frm_comunicacion_encargo_Closing
        ' WinButton2_Click has no Handles clause, so this line is the only thing that connects it
        ' to the preview button.
        AddHandler Btn_visualizar.Click, AddressOf WinButton2_Click
    End Sub


    ''' <summary>
    ''' Steps back one panel unless already on the first; the progress position and link visibility
    ''' are refreshed even when nothing moved.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1

            ' Hiding every panel before showing the chosen one leaves only that panel visible.
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' For example, returning to panel_actual 0 sets position 1, which makes
        ' comprobar_lb_siguiente_y_anterior hide the previous link.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' Steps forward one panel, stopping at the last index paneles.Length - 1.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1

            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' Maps the click's x coordinate to a step: y = Floor(e.X / (width / PasosTotales)). With a
    ''' 300-pixel bar and 2 steps, a click at x = 160 gives 160 / 150 = 1.07, so y = 1 and the
    ''' second panel is shown. Width is read late-bound from sender.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        'Establece la posición del mouse con base al control
        Dim y As Integer
        Dim longitud_progress As Integer
        Dim posicion As Integer

        longitud_progress = CInt(sender.size.width)
        posicion = progressCaracteristicas.PasosTotales
        y = CInt(Math.Floor(e.X / (longitud_progress / posicion)))

        ' A click at the current step, or one that maps outside 0 to PasosTotales - 1, changes no
        ' panel.
        If y < progressCaracteristicas.PasosTotales And y >= 0 And y <> panel_actual Then
            panel_actual = y
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' Hides the next link on the last step and the previous link on the first, and hides the
    ''' progress bar when there is at most one step; with a single step both links are hidden.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_seguinte.Visible = False
        Else
            Lkl_seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_anterior.Visible = False
        Else
            Lkl_anterior.Visible = True
        End If
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Inserts p right after p_anterior, only when p is not yet listed and p_anterior is. Example:
    ''' paneles {A, B} and Poner_Panel(C, A) give indice_p_anterior 0; the array grows to {A, B,
    ''' Nothing}, the loop copies B into slot 2, and C goes into slot 1, giving {A, C, B}.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim indice_p_anterior As Integer
        Dim indice_p As Integer

        indice_p = Array.IndexOf(paneles, p)
        indice_p_anterior = Array.IndexOf(paneles, p_anterior)

        If indice_p = -1 And indice_p_anterior > -1 Then
            Dim num_paneles As Integer

            num_paneles = paneles.Length

            ' VB's ReDim takes the upper bound, so passing the old length adds exactly one slot.
            ReDim Preserve paneles(num_paneles)
            For i As Integer = num_paneles To indice_p_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next i
            ' Sending p to the back keeps it from covering the panel now on top even though it is
            ' made visible.
            p.SendToBack()
            p.Visible = True
            paneles(indice_p_anterior + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If

    End Sub

    ''' <summary>
    ''' Hides p and removes it, shifting the later panels left. Example: {A, C, B} without C gives
    ''' indice 1; slot 1 takes B and the array shrinks to {A, B}. Removing the only panel leaves a
    ''' zero-length array, since the upper bound becomes -1.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim indice As Integer

        indice = Array.IndexOf(paneles, p)


        If indice > -1 Then
            paneles(indice).Visible = False
            Dim num_paneles As Integer

            num_paneles = paneles.Length

            For i As Integer = indice To num_paneles - 2
                paneles(i) = paneles(i + 1)
            Next i

            ReDim Preserve paneles(num_paneles - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()

        End If

    End Sub

    ''' <summary>
    ''' The representative list is shown only while this box is ticked; montar_xml likewise writes
    ''' representative fields only when it is ticked.
    ''' </summary>
    Private Sub ck_representante_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_representante.CheckedChanged
        If ck_representante.Checked = True Then
            Panel_representantes.Visible = True
        Else
            Panel_representantes.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only digits and Backspace reach tb_num_viviendas. Enter is swallowed and moves focus to the
    ''' next control. Pasted text bypasses KeyPress, so grabar_datos checks the text again.
    ''' </summary>
    Private Sub control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_num_viviendas.KeyPress
        If Char.IsDigit(e.KeyChar) = False Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            ElseIf e.KeyChar = Convert.ToChar(Keys.Enter) Then
                e.Handled = True
                Me.SelectNextControl(sender, True, False, True, True)

            End If
        End If
    End Sub

    ''' <summary>
    ''' The subsidised-housing radios are shown only for official works; montar_xml reads them only
    ''' in that case too.
    ''' </summary>
    Private Sub rb_obra_ofic_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_obra_ofic_si.CheckedChanged
        If rb_obra_ofic_si.Checked = True Then
            Panel_vivienda_PO.Visible = True
        Else
            Panel_vivienda_PO.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The order matters here. The panels are set up first, then the stored control values and
    ''' agent lists are loaded, then the saved document row. Change handlers are attached only after
    ''' all loading, so loaded values do not count as edits. The agent lists raise their events
    ''' through Handles, so modificado is reset last.
    ''' </summary>
    Private Sub frm_comunicacion_encargo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj_funciones As New funciones.funciones

        paneles(0) = Panel1
        paneles(1) = Panel2

        paneles(0).Visible = True
        paneles(1).Visible = False

        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0

        ' Stored control values live in a table named after the form plus "_controis";
        ' grabar_datos writes to the same table.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")

        Control_lista_axentes_arquitecto.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P
        Control_lista_axentes_representante.ConexionPrincipal = oConn_P
        Control_lista_axentes_sociedad.ConexionPrincipal = oConn_P

        ' The client and representative lists are capped at one element each.
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1
        Control_lista_axentes_representante.Numero_maximo_de_elementos = 1

        ' All four lists share one table and form name; grabar_datos tells them apart by each
        ' control's Name.
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_representante, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_sociedad, Me.Name, oConn_P)

        ' This must run before any montar_xml call, because it fills oData_set_general, which
        ' montar_xml reads for the project block.
        cargar_otros()

        asigna_eventos(Me.Controls)
        comprobar_lb_siguiente_y_anterior()
        modificado = False
    End Sub

    ''' <summary>
    ''' Loads the project row into oData_set_general for later XML building, then copies the first
    ''' saved document row, if any, into the controls.
    ''' </summary>
    Private Sub cargar_otros()
        acceso_bd.conexion = oConn_P
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        If oData_set_general.Tables(0).Rows.Count > 0 Then
            Dim lugar As String
            Dim numero_lugar As String
            Dim poblacion As String
            Dim provincia As String

            lugar = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0).Item("direccion"))
            numero_lugar = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0).Item("numero_direccion"))
            poblacion = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0).Item("municipio"))
            provincia = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0).Item("provincia"))

        End If

        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT * FROM tortafen_comunicacion_encargo", error_txt)
        ' Only row 0 is read; grabar_datos deletes all rows before inserting, so a single row is
        ' the expected case.
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            DateTimePicker1.Value = funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha"))
            ' Assigning Checked raises CheckedChanged when the value differs, so this also updates
            ' Panel_representantes through its handler.
            ck_representante.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("representante")
            ck_estudio_previo.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("fase_estudio_previo")
            ck_Anteproyecto.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("fase_anteproyecto")
            ck_proyecto_basico.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("fase_proy_basico")
            ck_proyecto_ejecucion.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("fase_proy_ejecucion")
            ck_direccion_obra.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("fase_dir_obra")
            ck_documentacion.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("fase_documentacion")
            tb_num_viviendas.Text = oData_set_particular.Tables("tabla").Rows(0).Item("num_viviendas").ToString
            ' Likewise, this line also sets Panel_vivienda_PO's visibility through
            ' rb_obra_ofic_si_CheckedChanged.
            rb_obra_ofic_si.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("obra_oficial")
            rb_vivienda_PO_si.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("vivienda_po")
            rb_fase_proyecto_1_si.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("seguridad_salud1")
            rb_fase_proyecto_2_si.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("seguridad_salud2")
            rb_fase_proyecto_3_si.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("seguridad_salud3")
            rb_fase_direccion_obra_1_si.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("seguridad_salud4")
            rb_gestion_cobro_si.Checked = oData_set_particular.Tables("tabla").Rows(0).Item("gestion_cobro")
        End If


        ' Any failure while closing the connection is ignored.
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The agent-list check only warns and never stops the save. The order is: save data, rebuild
    ''' the RTF, then write state 1 and raise evento_estado.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_grabar.Click
        comprobar_as_listas_de_axentes()

        grabar_datos()
        generar_rtf()
        grabar_estado()

    End Sub

    ''' <summary>
    ''' Persists the stored control values and the four agent lists, then replaces the document row,
    ''' and finally rebuilds the XML and RTF from the controls.
    ''' </summary>
    Private Sub grabar_datos()
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto.Name, Me.Name, Control_lista_axentes_arquitecto.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_representante.Name, Me.Name, Control_lista_axentes_representante.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_sociedad.Name, Me.Name, Control_lista_axentes_sociedad.Elementos, oConn_P)

        acceso_bd.conexion = oConn_P

        ' Every row is deleted before one is inserted, so the table holds only the current values.
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  tortafen_comunicacion_encargo")
        Dim num_viviendas As String
        Dim sql As String

        num_viviendas = tb_num_viviendas.Text
        ' An empty or non-numeric count falls back to 1. For example, "" or "12a" become "1",
        ' while "007" passes the pattern and is inserted as the literal 007.
        If num_viviendas = "" Then
            num_viviendas = "1"
        End If
        If Not System.Text.RegularExpressions.Regex.IsMatch(num_viviendas, "^[0-9]+$") Then
            num_viviendas = "1"
        End If
        ' The date is written in the current culture's short format inside double quotes, and each
        ' Boolean as its ToString text, True or False.
        sql = "INSERT INTO tortafen_comunicacion_encargo (fecha,representante,fase_estudio_previo,fase_anteproyecto," & _
              "fase_proy_basico,fase_proy_ejecucion,fase_dir_obra,fase_documentacion,num_viviendas,obra_oficial,vivienda_po," & _
              "seguridad_salud1,seguridad_salud2,seguridad_salud3,seguridad_salud4,gestion_cobro) values (""" & _
               DateTimePicker1.Value.ToShortDateString & """," & _
              ck_representante.Checked.ToString & "," & _
              ck_estudio_previo.Checked.ToString & "," & _
              ck_Anteproyecto.Checked.ToString & "," & _
              ck_proyecto_basico.Checked.ToString & "," & _
              ck_proyecto_ejecucion.Checked.ToString & "," & _
              ck_direccion_obra.Checked.ToString & "," & _
              ck_documentacion.Checked.ToString & "," & _
              num_viviendas & "," & _
              rb_obra_ofic_si.Checked.ToString & "," & _
              rb_vivienda_PO_si.Checked.ToString & "," & _
              rb_fase_proyecto_1_si.Checked.ToString & "," & _
              rb_fase_proyecto_2_si.Checked.ToString & "," & _
              rb_fase_proyecto_3_si.Checked.ToString & "," & _
              rb_fase_direccion_obra_1_si.Checked.ToString & "," & _
              rb_gestion_cobro_si.Checked.ToString & ")"

        error_txt = acceso_bd.ejecuta_actualizacion(sql)

        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try
        modificado = False

        ' Resolved here, using the form's Id_Form and language, so that montar_xml and genera_rtf
        ' can build their paths.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()
    End Sub

    ''' <summary>
    ''' Walks the controls recursively and attaches change handlers. Types are matched by exact
    ''' lower-cased runtime type name, so a control derived from one of these types is not matched.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim tipo_control As String
        For i As Integer = 0 To coleccion_controles.Count - 1
            tipo_control = LCase(coleccion_controles.Item(i).GetType.ToString)

            If tipo_control = "system.windows.forms.checkbox" Then
                Dim ck As System.Windows.Forms.CheckBox

                ck = coleccion_controles.Item(i)
                AddHandler ck.CheckedChanged, AddressOf evento_ckmodificado
            ElseIf tipo_control = "system.windows.forms.radiobutton" Then
                Dim c As System.Windows.Forms.RadioButton

                c = coleccion_controles.Item(i)
                AddHandler c.CheckedChanged, AddressOf evento_ckmodificado
            ElseIf tipo_control = "system.windows.forms.textbox" Then
                Dim c As System.Windows.Forms.TextBox

                c = coleccion_controles.Item(i)
                AddHandler c.TextChanged, AddressOf evento_tbmodificado
            ElseIf tipo_control = "system.windows.forms.panel" OrElse tipo_control = "system.windows.forms.groupbox" Then
                ' Panel and GroupBox containers are descended into, so GroupBox1's radios and the
                ' Panel_vivienda_PO it holds mark the window changed. Other containers are not.
                asigna_eventos(coleccion_controles.Item(i).Controls)
            ElseIf tipo_control = "system.windows.forms.datetimepicker" Then
                ' A DateTimePicker shares the checkbox handler; its ValueChanged marks the form as
                ' modified.
                AddHandler CType(coleccion_controles.Item(i), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
            ElseIf tipo_control = "system.windows.forms.checkedlistbox" Then
                Dim c As System.Windows.Forms.CheckedListBox

                c = coleccion_controles.Item(i)
                ' For a CheckedListBox, a change of selected value counts as a modification.
                AddHandler c.SelectedValueChanged, AddressOf ck_ListBox_modificado
            End If
        Next

    End Sub

    ''' <summary>
    ''' All three handlers only raise modificado; the Closing handler later acts on it.
    ''' </summary>
    Private Sub evento_ckmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub evento_tbmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub ck_ListBox_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Clears modificado, writes state value 1 for this form and language, then notifies the host.
    ''' </summary>
    Private Sub grabar_estado()
        Dim obj_funciones As New funciones.funciones
        modificado = False
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("otros documentos")

    End Sub

    ''' <summary>
    ''' Same as grabar_estado but writes state value 2; only the finish button uses it.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        Dim obj_funciones As New funciones.funciones

        modificado = False
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("otros documentos")

    End Sub

    ''' <summary>
    ''' Resolves the file name and folder first, because montar_xml writes to, and genera_rtf reads
    ''' from, paths built from them.
    ''' </summary>
    Private Sub generar_rtf()
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()

    End Sub


    ''' <summary>
    ''' Builds the whole report as one string and overwrites fichero.xml in UTF-8. Text fields go
    ''' through pasar_texto_a_texto_xml one by one, and the finished string also goes through the
    ''' accent conversion before it is written.
    ''' </summary>
    Private Sub montar_xml()
        Dim cif_sociedad, domicilio_sociedad, numero_colegio_sociedad, nombre_sociedad, cp_sociedad, telefono_sociedad As String
        Dim nom_cli, domicilio_cli, cp_cli, municipio_cli, provincia_cli, dni_cli, tlf_cli As String
        Dim nom_arq, dni_arq, num_col_arq, domicilio_arq, cp_arq, tlf_arq As String
        Dim ck_fases() As System.Windows.Forms.CheckBox
        Dim nom_rep, dni_rep, domicilio_rep, cp_rep, tlf_rep As String

        Dim flag_primero As Boolean


        Dim fichero_xml As System.IO.StreamWriter


        fichero_xml = New System.IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim obj_funciones As New funciones.funciones
        Dim cadena_xml As String

        cadena_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The processing instruction names a fixed stylesheet; genera_rtf ignores it and loads
        ' fichero.xslt directly.
        cadena_xml = cadena_xml & "<?xml-stylesheet href=""" & "24-NBE_CT-79KG" & ".xslt" & """ type=""text/xsl""?><informe>"

        Dim aux As String

        'sacamos los datos del encargante
        flag_primero = False
        ' Each client element gets its own <cliente> block with name and NIF. The address fields
        ' come from the first element only and are written once after the loop. They stay Nothing
        ' when the list is empty.
        aux = Nothing
        nom_cli = Nothing
        domicilio_cli = Nothing
        tlf_cli = Nothing
        cp_cli = Nothing
        municipio_cli = Nothing
        dni_cli = Nothing
        provincia_cli = Nothing
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            For i As Integer = 0 To Control_lista_axentes_cliente.Elementos.Length - 1
                dni_cli = Control_lista_axentes_cliente.Elementos(i).axente.dni_nif
                If flag_primero = False Then
                    domicilio_cli = Control_lista_axentes_cliente.Elementos(i).axente.direccion
                    tlf_cli = Control_lista_axentes_cliente.Elementos(i).axente.tlf
                    cp_cli = Control_lista_axentes_cliente.Elementos(i).axente.cp
                    municipio_cli = Control_lista_axentes_cliente.Elementos(i).axente.municipio
                    provincia_cli = Control_lista_axentes_cliente.Elementos(i).axente.provincia
                    flag_primero = True
                End If

                cadena_xml = cadena_xml & "<cliente>"

                aux = Control_lista_axentes_cliente.Elementos(i).axente.nombre + " " + Control_lista_axentes_cliente.Elementos(i).axente.apellidos

                nom_cli = aux

                cadena_xml = cadena_xml & "<nombre_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(nom_cli) & "</nombre_cliente>"
                cadena_xml = cadena_xml & "<nif_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(dni_cli) & "</nif_cliente>"
                cadena_xml = cadena_xml & "</cliente>"

            Next
        End If

        cadena_xml = cadena_xml & "<domicilio_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(domicilio_cli) & "</domicilio_cliente>"
        cadena_xml = cadena_xml & "<telefono_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tlf_cli) & "</telefono_cliente>"
        cadena_xml = cadena_xml & "<cp_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cp_cli) & "</cp_cliente>"
        cadena_xml = cadena_xml & "<municipio_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(municipio_cli) & "</municipio_cliente>"
        cadena_xml = cadena_xml & "<provincia_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(provincia_cli) & "</provincia_cliente>"

        Dim var As String

        ' Unlike the client, each architect gets a full <arquitecto> block with all of its fields.
        If Not Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            For i As Integer = 0 To Control_lista_axentes_arquitecto.Elementos.Length - 1
                var = Control_lista_axentes_arquitecto.Elementos(i).axente.nombre + " " + Control_lista_axentes_arquitecto.Elementos(i).axente.apellidos
                dni_arq = funciones.funciones.FixNull(Control_lista_axentes_arquitecto.Elementos(i).axente.dni_nif)
                num_col_arq = funciones.funciones.FixNull(Control_lista_axentes_arquitecto.Elementos(i).axente.cod_colegiado)
                domicilio_arq = funciones.funciones.FixNull(Control_lista_axentes_arquitecto.Elementos(i).axente.direccion)
                cp_arq = funciones.funciones.FixNull(Control_lista_axentes_arquitecto.Elementos(i).axente.cp)
                tlf_arq = funciones.funciones.FixNull(Control_lista_axentes_arquitecto.Elementos(i).axente.tlf)

                cadena_xml = cadena_xml & "<arquitecto>"

                aux = var

                nom_arq = aux

                cadena_xml = cadena_xml & "<nombre_arq>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(nom_arq) & "</nombre_arq>"
                cadena_xml = cadena_xml & "<dni_arq>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(dni_arq) & "</dni_arq>"
                cadena_xml = cadena_xml & "<num_coleg>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(num_col_arq) & "</num_coleg>"
                cadena_xml = cadena_xml & "<domicilio_arq>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(domicilio_arq) & "</domicilio_arq>"
                cadena_xml = cadena_xml & "<cp_arq>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cp_arq) & "</cp_arq>"
                cadena_xml = cadena_xml & "<telefono_arq>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tlf_arq) & "</telefono_arq>"
                cadena_xml = cadena_xml & "</arquitecto>"
            Next
        End If

        ' The representative block appears only when the box is ticked. The loop overwrites its
        ' variables, so with several elements the last one's values are written, once.
        If ck_representante.Checked = True Then
            If Not Control_lista_axentes_representante.Elementos Is Nothing Then
                For i As Integer = 0 To Control_lista_axentes_representante.Elementos.Length - 1
                    dni_rep = Control_lista_axentes_representante.Elementos(i).axente.dni_nif
                    domicilio_rep = funciones.funciones.FixNull(Control_lista_axentes_representante.Elementos(i).axente.direccion)
                    cp_rep = funciones.funciones.FixNull(Control_lista_axentes_representante.Elementos(i).axente.cp)
                    tlf_rep = funciones.funciones.FixNull(Control_lista_axentes_representante.Elementos(i).axente.tlf)
                    nom_rep = Control_lista_axentes_representante.Elementos(i).axente.nombre + " " + Control_lista_axentes_representante.Elementos(i).axente.apellidos
                Next
            End If
            cadena_xml = cadena_xml & "<nombre_representante>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(nom_rep) & "</nombre_representante>"
            cadena_xml = cadena_xml & "<dni_representante>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(dni_rep) & "</dni_representante>"
            cadena_xml = cadena_xml & "<domicilio_representante>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(domicilio_rep) & "</domicilio_representante>"
            cadena_xml = cadena_xml & "<cp_representante>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cp_rep) & "</cp_representante>"
            cadena_xml = cadena_xml & "<telefono_representante>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tlf_rep) & "</telefono_representante>"
        End If

        ' The loop also keeps only the last company's values, and the company tags are written
        ' even when the list is empty.
        If Not Control_lista_axentes_sociedad.Elementos Is Nothing Then
            For i As Integer = 0 To Control_lista_axentes_sociedad.Elementos.Length - 1
                nombre_sociedad = Control_lista_axentes_sociedad.Elementos(i).axente.nombre + " " + Control_lista_axentes_sociedad.Elementos(i).axente.apellidos
                cif_sociedad = funciones.funciones.FixNull(Control_lista_axentes_sociedad.Elementos(i).axente.dni_nif)
                numero_colegio_sociedad = funciones.funciones.FixNull(Control_lista_axentes_sociedad.Elementos(i).axente.cod_colegiado)
                domicilio_sociedad = funciones.funciones.FixNull(Control_lista_axentes_sociedad.Elementos(i).axente.direccion)
                cp_sociedad = funciones.funciones.FixNull(Control_lista_axentes_sociedad.Elementos(i).axente.cp)
                telefono_sociedad = funciones.funciones.FixNull(Control_lista_axentes_sociedad.Elementos(i).axente.tlf)

            Next

        End If

        cadena_xml = cadena_xml & "<nombre_sociedad>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(nombre_sociedad) & "</nombre_sociedad>"
        cadena_xml = cadena_xml & "<cif_sociedad>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cif_sociedad) & "</cif_sociedad>"
        cadena_xml = cadena_xml & "<numero_registro_sociedad>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(numero_colegio_sociedad) & "</numero_registro_sociedad>"
        cadena_xml = cadena_xml & "<domicilio_sociedad>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(domicilio_sociedad) & "</domicilio_sociedad>"
        cadena_xml = cadena_xml & "<cp_sociedad>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cp_sociedad) & "</cp_sociedad>"
        cadena_xml = cadena_xml & "<telefono_sociedad>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(telefono_sociedad) & "</telefono_sociedad>"


        ' The works block is written only when Datos_Proyecto has a row; the address is joined as
        ' street, space, then number.
        If oData_set_general.Tables(0).Rows.Count > 0 Then
            Dim lugar_emplazamiento_obra As String
            Dim num_lugar_obra As String

            lugar_emplazamiento_obra = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0).Item("direccion"))
            num_lugar_obra = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0).Item("numero_direccion"))

            cadena_xml = cadena_xml & "<clase_trabajo>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0).Item("descripcion"))) & "</clase_trabajo>"
            cadena_xml = cadena_xml & "<emplazamiento_obra>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(lugar_emplazamiento_obra & " " & num_lugar_obra) & "</emplazamiento_obra>"
            cadena_xml = cadena_xml & "<municipio_obra>" & funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0).Item("municipio")) & "</municipio_obra>"
            cadena_xml = cadena_xml & "<provincia_obra>" & funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0).Item("provincia")) & "</provincia_obra>"

            ' Day 5 of month 3 gives "<municipio>, a 5 de Marzo de <year>", since the month picks
            ' meses(2).
            If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
            cadena_xml = cadena_xml & "<lugar_fecha>" & oData_set_general.Tables(0).Rows(0).Item("municipio") & ", a " & Me.DateTimePicker1.Value.Day.ToString + " de " & meses(Me.DateTimePicker1.Value.Month - 1) & " de " & Me.DateTimePicker1.Value.Year.ToString & "</lugar_fecha>"

        End If

        ' The count is written as typed, not with the "1" fallback applied in grabar_datos.
        cadena_xml = cadena_xml & "<num_viviendas>" & tb_num_viviendas.Text & "</num_viviendas>"
        ' Both the yes and no tags are emitted, each with its own check state, so the template can
        ' mark either one.
        cadena_xml = cadena_xml + obj_funciones.xml_radio(rb_obra_ofic_si.Checked, "obra_oficial")
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Not rb_obra_ofic_si.Checked, "obra_oficial_no")
        ' When the works are not official, only vivienda_no is emitted, forced True whatever the
        ' hidden radios hold.
        If rb_obra_ofic_si.Checked Then
            cadena_xml = cadena_xml + obj_funciones.xml_radio(rb_vivienda_PO_si.Checked, "vivienda_si")
            cadena_xml = cadena_xml + obj_funciones.xml_radio(rb_vivienda_PO_no.Checked, "vivienda_no")
        Else
            cadena_xml = cadena_xml + obj_funciones.xml_radio(True, "vivienda_no")
        End If

        ' mision_completa only when all six phases are ticked; for example, five of six yields
        ' mision_parcial.
        If ck_estudio_previo.Checked And ck_Anteproyecto.Checked And ck_proyecto_basico.Checked And ck_proyecto_ejecucion.Checked And ck_direccion_obra.Checked And ck_documentacion.Checked Then
            cadena_xml = cadena_xml + obj_funciones.xml_radio(True, "mision_completa")
        Else
            cadena_xml = cadena_xml + obj_funciones.xml_radio(True, "mision_parcial")
        End If

        'seleccionamos las fases
        ReDim ck_fases(5)
        ck_fases(0) = ck_estudio_previo
        ck_fases(1) = ck_Anteproyecto
        ck_fases(2) = ck_proyecto_basico
        ck_fases(3) = ck_proyecto_ejecucion
        ck_fases(4) = ck_direccion_obra
        ck_fases(5) = ck_documentacion
        aux = ""
        flag_primero = True
        For i As Integer = 0 To ck_fases.Length - 1
            If ck_fases(i).Checked Then
                If flag_primero = True Then
                    aux = aux & ck_fases(i).Text
                    flag_primero = False
                Else
                    aux = aux & ", " & ck_fases(i).Text
                End If
            End If
        Next
        cadena_xml = cadena_xml & "<fases>" & aux & "</fases>"
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_fase_proyecto_1_si.Checked, "ss1_si")
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_fase_proyecto_1_no.Checked, "ss1_no")
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_fase_proyecto_2_si.Checked, "ss2_si")
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_fase_proyecto_2_no.Checked, "ss2_no")
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_fase_proyecto_3_si.Checked, "ss3_si")
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_fase_proyecto_3_no.Checked, "ss3_no")
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_fase_direccion_obra_1_si.Checked, "ss4_si")
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_fase_direccion_obra_1_no.Checked, "ss4_no")


        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_gestion_cobro_si.Checked, "gestion_cobro_si")
        cadena_xml = cadena_xml + obj_funciones.xml_radio(Me.rb_gestion_cobro_no.Checked, "gestion_cobro_no")

        ' The conversion covers everything built so far, tags included; the closing </informe> is
        ' written afterwards, unconverted.
        cadena_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cadena_xml)

        fichero_xml.WriteLine(cadena_xml)

        fichero_xml.WriteLine("</informe>")
        ' Closing flushes the file, which genera_rtf loads right after.
        fichero_xml.Close()

    End Sub

    ''' <summary>
    ''' Returns the element with "X" as content when valor is True, and empty content otherwise.
    ''' </summary>
    Private Function poner_x(ByVal tag As String, ByVal valor As Boolean) As String
        If valor = True Then
            Return "<" & tag & ">X</" & tag & ">"
        Else
            Return "<" & tag & "></" & tag & ">"
        End If
    End Function


    ''' <summary>
    ''' Calls gen_xslt with fichero.rtf, the folder and the working directory before loading
    ''' fichero.xslt from the same folder. It then transforms fichero.xml into fichero_gen.rtf,
    ''' which Quitar_marcas_en_RTF post-processes. Errors appear as message boxes instead of
    ''' propagating.
    ''' </summary>
    Private Sub genera_rtf()
        Dim fichero_xslt As String = System.IO.Directory.GetCurrentDirectory.ToString()
        Dim obj_funciones As New funciones.funciones

        obj_funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, fichero_xslt)

        'Create a new XmlDocument.
        Dim doc As System.Xml.XmlDocument
        Dim stylesheet As System.Xml.Xsl.XslTransform
        Dim writer2 As System.Xml.XmlTextWriter

        doc = New System.Xml.XmlDocument()
        ' With no resolver set, loading does not fetch external resources referenced by the XML.
        doc.XmlResolver = Nothing
        fichero_xslt = System.IO.Directory.GetCurrentDirectory.ToString()
        Try
            ' A load failure shows the message and returns before any output file is created.
            doc.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Critical)
            Exit Sub
        End Try

        stylesheet = New System.Xml.Xsl.XslTransform()

        ' Create XmlTextWriter to write output.
        '<filename>_gen.rtf
        writer2 = New System.Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        ' Load the stylesheet.

        Try
            stylesheet.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            ' Transform the XML file.
            stylesheet.Transform(doc, Nothing, writer2, Nothing)
            ' Clean up.
            writer2.Close()
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        Catch ex2 As Exception
            MsgBox(ex2.Message(), MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the save button, except that it writes the finishing state value 2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()
        generar_rtf()
        grabar_estado_finalizar()


    End Sub

    ''' <summary>
    ''' Builds a comma-separated list from the returned texts of each empty agent list and shows it
    ''' once with an exclamation style. The representative is checked only when the client list has
    ''' elements, whatever the checkbox says. Example: no architect and no company gives text 100,
    ''' ", ", then text 102.
    ''' </summary>
    Private Sub comprobar_as_listas_de_axentes()

        Dim mensaje As String
        mensaje = ""

        If Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            mensaje = mensaje & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        ElseIf Control_lista_axentes_arquitecto.Elementos.Length <= 0 Then
            mensaje = mensaje & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        End If

        If Control_lista_axentes_cliente.Elementos Is Nothing Then
            If mensaje = "" Then
                mensaje = mensaje & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                mensaje = mensaje & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        ElseIf Control_lista_axentes_cliente.Elementos.Length <= 0 Then
            If mensaje = "" Then
                mensaje = mensaje & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                mensaje = mensaje & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If

        Else
            If Control_lista_axentes_representante.Elementos Is Nothing Then
                If mensaje = "" Then
                    mensaje = mensaje & mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
                Else
                    mensaje = mensaje & ", " & mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
                End If
            ElseIf Control_lista_axentes_representante.Elementos.Length <= 0 Then
                If mensaje = "" Then
                    mensaje = mensaje & mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
                Else
                    mensaje = mensaje & ", " & mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
                End If
            End If
        End If

        If Control_lista_axentes_sociedad.Elementos Is Nothing Then
            If mensaje = "" Then
                mensaje = mensaje & mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            Else
                mensaje = mensaje & ", " & mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            End If
        ElseIf Control_lista_axentes_sociedad.Elementos.Length <= 0 Then
            If mensaje = "" Then
                mensaje = mensaje & mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            Else
                mensaje = mensaje & ", " & mostrar_mensaje(102, False, MsgBoxStyle.Information, "")
            End If
        End If

        If mensaje <> "" Then
            mostrar_mensaje(mostrar_mensaje(137, False, MsgBoxStyle.Information, "") & mensaje & ". " & Chr(10) & mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)
        End If


    End Sub

    ''' <summary>
    ''' Any change in one of the four agent lists marks the form as modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_representante.Evento_modificouse, Control_lista_axentes_sociedad.Evento_modificouse, Control_lista_axentes_arquitecto.Evento_modificouse
        modificado = True
    End Sub


    ''' <summary>
    ''' Pending changes are saved on close, with state value 1, and the close is never cancelled.
    ''' </summary>
    Private Sub frm_comunicacion_encargo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the XML and RTF from the current controls without writing to the database, so
    ''' modificado is unchanged. It then replaces any open viewer with a new MDI child at this
    ''' form's position.
    ''' </summary>
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        comprobar_as_listas_de_axentes()
        generar_rtf()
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
End Class
