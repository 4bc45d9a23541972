' Drives a step-by-step data-entry form whose pages are panels stored in the paneles array, shown
' one at a time through the previous and next links or by clicking the progress bar. Load builds
' eleven dynamic panels from table prefixes, fills them from the project database and hooks change
' handlers that set modificado. Two radio buttons switch between a text mode, which shows only
' Panel0 and a free-text panel, and an assisted mode, which inserts Panel1 to Panel5 after Panel0.
' Saving writes the header text file, the static controls and each dynamic panel, then rebuilds an
' XML report that clase_xml turns into RTF. The caller must set the connections, ruta_proyecto and
' the work-type fields before the form loads, because Load reads them.
Imports Tipos_de_datos
Imports funciones
Imports System.io
Imports System.Xml
Imports Acceso_datos
Imports OleDb
Imports System.Text
Imports Idiomas.DAtos_idiomas

Public Class frm_instal_cpi
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Set by cambia_algo, the mode radio handlers and the header text control; cleared at the end
    ''' of Load and of grabar_datos. Closing saves only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    Public Event evento_imagen(ByVal memoria As String, ByVal valor As Integer)
    ''' <summary>
    ''' Raised with "memoria" after each state write, so a listener can refresh its view of that
    ''' section.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' Holds the text returned by the last acceso_bd call, so each query or update overwrites the
    ''' previous result.
    ''' </summary>
    Public error_txt As String
    Public hay_panel As Boolean = False
    Public ruta_proyecto As String
    ''' <summary>
    ''' Read in Load: values 1, 2 and 3 keep the page wizard, and any other value, including the
    ''' default of Nothing, forces text mode.
    ''' </summary>
    Public Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Nothing
    ''' <summary>
    ''' Base file name for the XML and RTF in text mode, in place of the name read from the catalog.
    ''' </summary>
    Public Plantilla As String = ""
#Region "Variables del form_princ"

    ''' <summary>
    ''' Ordered wizard pages; index i is progress step i + 1. Load puts Panel0 in the single slot,
    ''' and Poner_Panel and Quitar_Panel grow or shrink the array.
    ''' </summary>
    Private paneles() As Panel = New Panel(0) {}
    ''' <summary>
    ''' Index into paneles of the page currently on top.
    ''' </summary>
    Private panel_actual As Integer
    Public id_proyecto As Integer

    Public Structure Text_box_no_gen
        Dim textbox As TextBox
        Dim nombre As String
        Dim tabla As String
    End Structure
    Private tex_box_no_generados() As Text_box_no_gen = New Text_box_no_gen(0) {}

    ''' <summary>
    ''' Eleven entries, indices 0 to 10, each pairing a dynamic panel with its table prefix.
    ''' cargar_controles_paneles fills all of them, and the loops skip any entry whose panel is
    ''' Nothing.
    ''' </summary>
    Private paneles_control(10) As clase_paneles_dinamicos.Controles_paneles

    Dim contador_panel As Integer = 0
#End Region
    ''' <summary>
    ''' tipo_obra is padded to two characters in Load and then used to filter catalog rows by work
    ''' type.
    ''' </summary>
    Public promotor, ubicacion, tipo_obra As String

    ''' <summary>
    ''' oConn_P is the project database for values, oConn_Cat the catalog used for language and
    ''' document lookups, and oConn_G is only passed on to the needs-programme form.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection

    Dim f As New funciones.funciones
    Dim prog_necesidades As Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades
    Dim form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    Dim acceso_bd As Acceso_datos.Acceso_datos
    Dim panel_din As funciones.clase_paneles_dinamicos

    ''' <summary>
    ''' acceso_bd is created before InitializeComponent. The Closing, preview and go-to handlers are
    ''' attached here with AddHandler instead of Handles clauses.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        acceso_bd = New Acceso_datos.Acceso_datos
        InitializeComponent()
        Me.id_proyecto = id

        AddHandler MyBase.Closing, AddressOf frm_instal_cpi_Closing
        AddHandler Buttonvisualizar.Click, AddressOf Buttonvisualizar_Click
        AddHandler Control_ir_a_01.Evento_click_co_rato, AddressOf Control_ir_a_01_Evento_click_co_rato
    End Sub

#Region "Control de paneles"

    ''' <summary>
    ''' Steps back one page. Every panel is hidden first and then the target is shown, so exactly
    ''' one page is visible; on the first page only the progress bar and links are refreshed.
    ''' </summary>
    Private Sub WinLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            Dim contador As Integer
            For contador = 0 To paneles.Length - 1
                paneles(contador).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' PosicionActual counts from 1, while panel_actual counts from 0.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Steps forward one page, stopping at the last index, paneles.Length - 1.
    ''' </summary>
    Private Sub WinLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Seguinte.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            Dim contador As Integer
            For contador = 0 To paneles.Length - 1
                paneles(contador).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Maps the click to a step. Step width is width / PasosTotales, rounded by CLng.
    ''' Example: width 809, 6 steps gives 809 / 6 = 134.8, so width 135. A click at e.X =
    ''' 300 gives Floor(300 / 135) = 2, which selects paneles(2).
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim x_inicio, x_fin As Integer
        Dim width_pasos As Long
        Dim posicion As Double
        Dim pasos_tot As Integer
        x_inicio = sender.location.x
        x_fin = sender.size.width

        pasos_tot = progressCaracteristicas.PasosTotales
        width_pasos = CLng(x_fin / pasos_tot)
        posicion = Math.Floor(e.X / width_pasos)
        ' Rounding can make the last step narrower than the others. Example: width 800, 6 steps
        ' gives CLng(133.3) = 133, and a click at e.X = 799 gives Floor(6.007) = 6. That fails
        ' this test, so the current page stays.
        If posicion < progressCaracteristicas.PasosTotales And posicion >= 0 Then
            panel_actual = CInt(posicion)

            Dim contador As Integer
            For contador = 0 To paneles.Length - 1
                paneles(contador).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        ' Runs even when the click was rejected, so the bar and links always match panel_actual.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Hides Next on the last step and Previous on step 1. With one step or fewer both links are
    ''' hidden and so is the bar itself.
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
    ''' Inserts p right after p_anterior, but only when p is absent and p_anterior is present, so a
    ''' repeated call does nothing. Example: {P0, P1, P2} with X after P0 gives contador 3 and
    ''' length 4. The loop sets paneles(3) = P2 and paneles(2) = P1, then paneles(1) = X.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim contador, indice, indice_anterior, indice_panel As Integer
        indice = Array.IndexOf(paneles, p)
        indice_anterior = Array.IndexOf(paneles, p_anterior)
        If indice = -1 And indice_anterior > -1 Then
            contador = paneles.Length
            ReDim Preserve paneles(contador)
            For indice_panel = contador To indice_anterior + 2 Step -1
                paneles(indice_panel) = paneles(indice_panel - 1)
            Next
            ' The new page is made visible but sent to the back, so the page already on top stays
            ' the one the user sees.
            p.SendToBack()
            p.Visible = True
            paneles(indice_anterior + 1) = p
            ' The step count always follows the array length.
            progressCaracteristicas.PasosTotales = paneles.Length
            Me.comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Removes p and shifts every later page down one slot; ReDim to contador - 2 shortens the
    ''' array by one. Example: removing P1 from {P0, P1, P2} copies P2 into slot 1 and leaves {P0,
    ''' P2}. An absent panel is ignored.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim contador, indice, indice_panel As Integer
        indice = Array.IndexOf(paneles, p)
        If indice > -1 Then
            paneles(indice).Visible = False
            contador = paneles.Length
            For indice_panel = indice To contador - 2
                paneles(indice_panel) = paneles(indice_panel + 1)
            Next
            ReDim Preserve paneles(contador - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            Me.comprobar_lb_siguiente_y_anterior()
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Rebuilds panel_din with no work type and reapplies the current language's texts to every
    ''' mapped panel without reloading values.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        Dim contador As Integer

        For contador = 0 To paneles_control.Length - 1
            If Not paneles_control(contador).panel Is Nothing Then
                panel_din.cargar_idioma_en_paneles(paneles_control(contador).panel, paneles_control(contador).tabla, True)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Order matters. Panel0 becomes the only page, the static controls are restored, the panel map
    ''' is filled and tipo_obra is padded. Then panel_din builds and fills each panel before the
    ''' change handlers are hooked, so loading those panels does not call cambia_algo.
    ''' </summary>
    Private Sub frm_instal_cpi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        paneles(0) = Panel0
        Dim indice, contador As Integer
        For indice = 0 To paneles.Length - 1
            paneles(indice).Visible = False
        Next
        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0
        ' The table of static control values is named after the form, so renaming the form changes
        ' which table is read and written.
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        Me.cargar_controles_paneles()
        ' Example: "5" becomes "05". In VB a Nothing string compares equal to "", so a missing
        ' tipo_obra stays Nothing and the lookups take their unfiltered branch.
        If tipo_obra <> "" Then
            If tipo_obra.Length = 1 Then
                tipo_obra = "0" & tipo_obra
            End If
        End If

        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, Me.idioma, tipo_obra)
        For contador = 0 To paneles_control.Length - 1
            If Not paneles_control(contador).panel Is Nothing Then
                panel_din.carga_panel_form(paneles_control(contador).panel, paneles_control(contador).tabla)
                Call panel_din.carga_valores(Me.paneles_control(contador).panel, Me.paneles_control(contador).tabla)
            End If
        Next

        'eventos para borrar
        eventos_paneles(Me.Panel1)
        eventos_paneles(Me.Panel2)
        eventos_paneles(Me.Panel3)
        eventos_paneles(Me.Panel4)
        eventos_paneles(Me.Panel5)

        Call carga_superficie()

        ' Tipo_de_obra 1 to 3 keeps the mode choice available. Any other value shows Lbl_P06_01,
        ' hides the bar, forces text mode and hides the mode group so assisted mode cannot be
        ' chosen.
        Select Case Tipo_de_obra
            Case 1, 2, 3
                Lbl_P06_01.Visible = False
            Case Else
                Lbl_P06_01.Visible = True
                progressCaracteristicas.Visible = False
                ' Raises Radio_01_texto_CheckedChanged, which removes Panel1 to Panel5 if present
                ' and shows TPanel. Those panels join paneles only when Radio_01_asistencia
                ' becomes checked and its handler runs.
                Radio_01_texto.Checked = True
                Gbx_tipo_justificacion.Visible = False

        End Select
        Me.comprobar_lb_siguiente_y_anterior()

        'cargamos los texbox de la cabecera
        Dim Txt_control(0) As controles.TextControl_01
        Txt_control(0) = TextControl_011

        ' Header text is read from ruta_proyecto\07 BD\Textos\ plus the form name, the same path
        ' that grabar_datos writes.
        funciones.funciones.Cargar_TextControis(Txt_control, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Name)

        ' Setting Radio_01_texto.Checked above and restoring control values both raise handlers that
        ' set modificado. It is reset here so that merely opening the form does not count as a
        ' change.
        modificado = False
    End Sub
    ''' <summary>
    ''' Reads only the first row of Pro_Nec_Niv_Tab and copies its util and total fields into the
    ''' labels. A field that comes back empty leaves the label's existing text. Also called when the
    ''' needs-programme form closes.
    ''' </summary>
    Private Sub carga_superficie()
        acceso_bd.conexion = oConn_P
        Dim dt_sup As DataSet
        Dim sup1, sup2 As String
        dt_sup = acceso_bd.ejecuta_consulta("Select * from Pro_Nec_Niv_Tab", error_txt)
        If dt_sup.Tables(0).Rows.Count > 0 Then
            sup1 = funciones.funciones.FixNull(dt_sup.Tables(0).Rows(0).Item("util"))
            sup2 = funciones.funciones.FixNull(dt_sup.Tables(0).Rows(0).Item("total"))
            If sup1 <> "" Then
                Me.lb_sup_util.Text = sup1
            End If
            If sup2 <> "" Then
                Me.lb_sup_construida.Text = sup2
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each prefix ends in an underscore; the helpers in this form append "idioma" or "Val" to such
    ''' a prefix to name the catalog or value table.
    ''' </summary>
    Private Sub cargar_controles_paneles()
        paneles_control(0).panel = Panel_vivienda
        paneles_control(0).tabla = "Ins_Cpi_Viv_"
        paneles_control(1).panel = Panel_inst_termicas
        paneles_control(1).tabla = "Ins_Cpi_Ins_Ter_"
        paneles_control(2).panel = Panel_estructura_portante
        paneles_control(2).tabla = "Ins_Cpi_Est_Por_"
        paneles_control(3).panel = Panel_origen_evacuacion
        paneles_control(3).tabla = "Ins_Cpi_Ori_Eva_"
        paneles_control(4).panel = Panel_altura_ascendente
        paneles_control(4).tabla = "Ins_Cpi_Alt_Asc_"
        paneles_control(5).panel = Panel_sector_incendio
        paneles_control(5).tabla = "Ins_Cpi_Sec_Inc_"
        paneles_control(6).panel = Panel_justif_est_fuego
        paneles_control(6).tabla = "Ins_Cpi_Jus_Est_"
        paneles_control(7).panel = Panel_recorridos_evacuacion
        paneles_control(7).tabla = "Ins_Cpi_Rec_Eva_"
        paneles_control(8).panel = Panel_instalaciones_proteccion
        paneles_control(8).tabla = "Ins_Cpi_Ins_Pro_"
        paneles_control(9).panel = Panel_descripcion_vivienda
        paneles_control(9).tabla = "Ins_Cpi_Des_Viv_"
        paneles_control(10).panel = Panel_altura_desc
        paneles_control(10).tabla = "Ins_Cpi_Alt_Des_"

    End Sub

    Private Sub cargar_controles_no_almacenados()

    End Sub

    ''' <summary>
    ''' Runs the given statement on the project database and keeps the returned text in error_txt.
    ''' </summary>
    Private Sub almacena_lista_bd(ByVal consulta As String)
        acceso_bd.conexion = oConn_P
        Dim consulta_final As String
        consulta_final = consulta
        error_txt = acceso_bd.ejecuta_actualizacion(consulta_final)
    End Sub

    ''' <summary>
    ''' Deletes every row of the table, with no filter.
    ''' </summary>
    Private Sub borra_lista_bd(ByVal tabla As String)
        acceso_bd.conexion = oConn_P
        Dim consulta As String
        consulta = "delete from " & tabla
        error_txt = acceso_bd.ejecuta_actualizacion(consulta)
    End Sub

    ''' <summary>
    ''' Saves in this order: header text file, static control table, each dynamic panel, then a
    ''' fresh RTF so the document matches the stored values. modificado is cleared even when
    ''' generar_rtf stops early.
    ''' </summary>
    Private Sub grabar_datos()

        Dim Txt_Control(0) As controles.TextControl_01
        Txt_Control(0) = Me.TextControl_011
        funciones.funciones.Gardar_TextControis(Txt_Control, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Name)

        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        Dim contador As Integer
        For contador = 0 To paneles_control.Length - 1
            Me.panel_din.salva_paneles(Me.paneles_control(contador).panel, paneles_control(contador).tabla)
        Next
        generar_rtf()
        modificado = False

    End Sub

    ''' <summary>
    ''' Save button: stores the data, then records state 1 for this form. The finish button records
    ''' state 2.
    ''' </summary>
    Private Sub Grabar_paneles(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        Call grabar_datos()
        Call grabar_estado()
    End Sub
    ''' <summary>
    ''' In text mode the XML holds only a title and the files use Plantilla as base name. In
    ''' assisted mode it holds one fragment per panel plus location, promoters and both surfaces.
    ''' With neither radio checked the report body is empty. texto_memoria starts as Nothing, which
    ''' VB concatenation treats as "".
    ''' </summary>
    Private Sub generar_rtf()
        Dim arch_rtf, nombre_rtf, dir_rtf, fichero_archivo_rtf As String
        Dim fich_rtf, fich_rtf_pen_eje As String
        Dim contador As Integer
        Dim texto_memoria As String
        Dim exc1, exc2 As Exception
        arch_rtf = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        dir_rtf = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        Dim clase_xml As New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proyecto, idioma, tipo_obra)
        If Radio_01_texto.Checked = True Then
            nombre_rtf = arch_rtf
            arch_rtf = Plantilla
            texto_memoria = texto_memoria & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_cpi", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ElseIf Radio_01_asistencia.Checked = True Then
            For contador = 0 To paneles_control.Length - 1
                texto_memoria = texto_memoria & clase_xml.xml_panel(paneles_control(contador).panel, paneles_control(contador).tabla)
            Next
            texto_memoria = texto_memoria & "<ubicacion_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ubicacion) & "</ubicacion_proyecto>"
            texto_memoria = texto_memoria & "<promotor_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.cargar_promotores) & "</promotor_proyecto>"
            texto_memoria = texto_memoria & "<sup_construida>" & lb_sup_construida.Text & " </sup_construida>" & _
            "<sup_util>" & lb_sup_util.Text & " </sup_util>"

        End If

        ' The file is overwritten, not appended, as UTF-8. ruta_proyecto and dir_rtf are joined
        ' without a separator, so one of them must supply it. The stylesheet line points to a
        ' .xslt of the same base name.
        Dim FicheroXML As New System.IO.StreamWriter(ruta_proyecto & dir_rtf & System.IO.Path.DirectorySeparatorChar & arch_rtf & ".xml", False, System.Text.Encoding.UTF8)
        FicheroXML.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        FicheroXML.WriteLine("      <?xml-stylesheet href=" & """" & arch_rtf & ".xslt" & """" & " type=""text/xsl""?>")
        FicheroXML.WriteLine(" <informe> ")
        ' Accent conversion runs once over the whole body after all fragments are joined.
        texto_memoria = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_memoria)
        FicheroXML.WriteLine(texto_memoria)
        FicheroXML.WriteLine(" </informe> ")
        FicheroXML.Close()
        clase_xml.gen_rtf(arch_rtf, dir_rtf, True, False, False, False, False, False, "", True)

        ' Example: catalog name A and Plantilla B. After gen_rtf builds B_gen.rtf, the header text
        ' is inserted into it, A_gen.rtf is deleted and B_gen.rtf is renamed to A_gen.rtf, the
        ' path the preview opens.
        If Radio_01_texto.Checked = True Then
            fich_rtf = ruta_proyecto & dir_rtf & System.IO.Path.DirectorySeparatorChar & nombre_rtf & "_gen.rtf"
            fich_rtf_pen_eje = ruta_proyecto & dir_rtf & System.IO.Path.DirectorySeparatorChar & arch_rtf & "_gen.rtf"
            fichero_archivo_rtf = ruta_proyecto & dir_rtf & System.IO.Path.DirectorySeparatorChar & arch_rtf
            Dim nombre_texto(0) As String
            Dim texto_form(0) As controles.TextControl_01
            nombre_texto(0) = "mem_texto_rtf_mem"
            texto_form(0) = TextControl_011
            ' The text of TextControl_011 is inserted under the name "mem_texto_rtf_mem" into the
            ' generated file, using the hidden text control.
            Call funciones.funciones.Insertar_textos_TXTextControl(nombre_texto, texto_form, fichero_archivo_rtf, TextControl_08_invisible.TextControl, "_gen.rtf")

            'BORRAMOS EL FICHERO PEN EJ
            If IO.File.Exists(fich_rtf) Then
                ' The old target is deleted first because File.Move throws when the destination
                ' exists. If the delete fails, a message is shown and the method stops, leaving
                ' the Plantilla file unrenamed.
                Try
                    IO.File.Delete(fich_rtf)
                Catch exc1
                    mostrar_mensaje(exc1.Message, MsgBoxStyle.Exclamation)
                    Exit Sub
                End Try

            End If
            ' A failed move is reported, but the method still finishes normally.
            Try
                IO.File.Move(fich_rtf_pen_eje, fich_rtf)

            Catch exc2
                mostrar_mensaje(exc2.Message, MsgBoxStyle.Exclamation)
            End Try

            arch_rtf = nombre_rtf
        End If



    End Sub

    ''' <summary>
    ''' Joins name and surname of every agent with id_tipo 4. Example with three rows: "N1 S1, N2 S2
    ''' X N3 S3", where X is the text of message 171. Two rows give "N1 S1 X N2 S2", and one row
    ''' gives "N1 S1". A query error or no rows returns "".
    ''' </summary>
    Private Function cargar_promotores() As String
        Dim acceso_BD_promotor As New Acceso_datos.Acceso_datos
        Dim ds_prom As DataSet
        Dim consuta_promotor, error_promotor As String

        Dim nombre As String
        consuta_promotor = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"

        nombre = ""
        acceso_BD_promotor.conexion = oConn_P
        ds_prom = acceso_BD_promotor.ejecuta_consulta(consuta_promotor, error_promotor)
        If error_promotor = "" Then
            Dim registros As Integer
            registros = ds_prom.Tables(0).Rows.Count
            If registros > 0 Then
                Dim contador As Integer
                Dim coma As String = " "
                For contador = 0 To registros - 1
                    If contador < registros - 2 Then
                        coma = ", "
                    ElseIf contador < registros - 1 Then
                        coma = " " & Me.mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " "
                    Else 'que es el ultimo
                        coma = ""
                    End If
                    nombre = nombre & ds_prom.Tables(0).Rows(contador).Item("nombre") & " " & _
                           ds_prom.Tables(0).Rows(contador).Item("apellido") & coma
                Next
            End If
        End If
        cargar_promotores = nombre
    End Function

    ''' <summary>
    ''' Returns the table as DataSet XML without the NewDataSet wrapper, so the rows can be embedded
    ''' inside another element. The self-closing form appears when the table is empty.
    ''' </summary>
    Private Function xml_tabla(ByVal tabla As String, ByVal nombre As String) As String
        acceso_bd.conexion = oConn_P
        Dim consulta As String
        consulta = " Select * from " & tabla
        Dim prog_nec_niv As DataSet
        prog_nec_niv = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim xml As String
        xml = prog_nec_niv.GetXml
        xml = xml.Replace("<NewDataSet>", "")
        xml = xml.Replace("</NewDataSet>", "")
        xml = xml.Replace("<NewDataSet/>", "")
        xml_tabla = xml
    End Function

    ''' <summary>
    ''' Two-step lookup: the id is read from the catalog table prefix + "idioma" by Texto_xml and
    ''' language, then the value from the project table prefix + "Val" by that id. With no catalog
    ''' row the id stays 0. With no value row the element comes out empty.
    ''' </summary>
    Private Function xml_valores(ByVal nombre As String, ByVal valor As String, ByVal tabla As String) As String
        'obtenemos el id del nombre
        acceso_bd.conexion = oConn_Cat
        Dim consulta As String
        Dim id_procesos As Integer
        Dim prog_nec_niv As DataSet
        If tipo_obra Is Nothing Then
            consulta = " Select id from " & tabla & "idioma where Texto_xml=""" & Replace(nombre, """", """""") & """ and idioma = " + idioma
        Else
            ' Rows with an empty or null tipo_obra apply to every work type, and rows whose list
            ' contains the current type are excluded. Example: for "05", a row with "03,05" is
            ' dropped and a row with "03" kept. Double quotes in the inputs are doubled for the
            ' SQL literal.
            consulta = " Select id from " & tabla & "idioma where Texto_xml=""" & Replace(nombre, """", """""") & """ and ((tipo_obra  not like ""%" + Replace(tipo_obra, """", """""") + "%"")or (tipo_obra is null) or (tipo_obra='')) and idioma = " + idioma
        End If
        prog_nec_niv = acceso_bd.ejecuta_consulta(consulta, error_txt)
        If prog_nec_niv.Tables(0).Rows.Count > 0 Then
            id_procesos = prog_nec_niv.Tables(0).Rows(0).Item("id")
        End If
        'vamos al la tabla de valores y obtenemos el valor
        acceso_bd.conexion = oConn_P
        Dim valor_obtenido As String
        consulta = " Select * from " & tabla & "Val where Id_Relacionado=" + id_procesos.ToString
        prog_nec_niv = acceso_bd.ejecuta_consulta(consulta, error_txt)
        If prog_nec_niv.Tables(0).Rows.Count > 0 Then
            valor_obtenido = prog_nec_niv.Tables(0).Rows(0).Item("valor")

        End If
        Dim xml As String
        xml = "<" & nombre & ">" & valor_obtenido & "</" & nombre & ">"
        xml_valores = xml
    End Function

    ''' <summary>
    ''' Same lookup as xml_valores but returns the bare value: Nothing when no value row exists, and
    ''' "" when the field cannot be converted to String, such as a DBNull.
    ''' </summary>
    Private Function obtener_valor(ByVal nombre As String, ByVal tabla As String) As String
        'obtenemos el id del nombre
        acceso_bd.conexion = oConn_Cat
        Dim consulta As String
        Dim id_procesos As Integer
        Dim prog_nec_niv As DataSet
        If tipo_obra Is Nothing Then
            consulta = " Select id from " & tabla & "idioma where Texto_xml=""" & Replace(nombre, """", """""") & """ and idioma = " + idioma
        Else
            consulta = " Select id from " & tabla & "idioma where Texto_xml=""" & Replace(nombre, """", """""") & """ and ((tipo_obra  not like ""%" + Replace(tipo_obra, """", """""") + "%"")or (tipo_obra is null) or (tipo_obra='')) and idioma = " + idioma
        End If
        prog_nec_niv = acceso_bd.ejecuta_consulta(consulta, error_txt)
        If prog_nec_niv.Tables(0).Rows.Count > 0 Then
            id_procesos = prog_nec_niv.Tables(0).Rows(0).Item("id")
        End If
        'vamos al la tabla de valores y obtenemos el valor
        acceso_bd.conexion = oConn_P
        Dim valor_obtenido As String
        consulta = " Select * from " & tabla & "Val where Id_Relacionado=" + id_procesos.ToString
        prog_nec_niv = acceso_bd.ejecuta_consulta(consulta, error_txt)
        If prog_nec_niv.Tables(0).Rows.Count > 0 Then
            Try
                valor_obtenido = prog_nec_niv.Tables(0).Rows(0).Item("valor")
            Catch exc As Exception
                valor_obtenido = ""
            End Try
        End If
        Return valor_obtenido
    End Function

    ''' <summary>
    ''' Resolves the id as xml_valores does, then updates the value row if one exists for it, else
    ''' inserts one, so each id keeps a single row. A missing catalog row makes it write under id 0.
    ''' </summary>
    Private Sub grabar_valor(ByVal nombre As String, ByVal valor As String, ByVal tabla As String)
        'obtenemos el id del nombre
        acceso_bd.conexion = oConn_Cat
        Dim consulta As String
        Dim id_proyectos As Integer
        Dim prog_nec_niv As DataSet
        If tipo_obra Is Nothing Then
            consulta = " Select id from " & tabla & "idioma where Texto_xml=""" & Replace(nombre, """", """""") & """ and idioma = " + idioma
        Else
            consulta = " Select id from " & tabla & "idioma where Texto_xml=""" & Replace(nombre, """", """""") & """ and ((tipo_obra  not like ""%" + Replace(tipo_obra, """", """""") + "%"")or (tipo_obra is null) or (tipo_obra='')) and idioma = " + idioma
        End If

        prog_nec_niv = acceso_bd.ejecuta_consulta(consulta, error_txt)

        If prog_nec_niv.Tables(0).Rows.Count > 0 Then
            id_proyectos = prog_nec_niv.Tables(0).Rows(0).Item("id")
        End If
        'vamos al la tabla de valores y grabamos el valor
        acceso_bd.conexion = oConn_P
        consulta = " Select * from " & tabla & "Val where Id_Relacionado=" + id_proyectos.ToString

        prog_nec_niv = acceso_bd.ejecuta_consulta(consulta, error_txt)
        If prog_nec_niv.Tables(0).Rows.Count > 0 Then
            consulta = "update  " & tabla & "Val  SET  Valor=""" & Replace(valor, """", """""") & """ where Id_Relacionado=" & id_proyectos.ToString

            error_txt = acceso_bd.ejecuta_actualizacion(consulta)
        Else
            consulta = "insert into " & tabla & "Val (Id_Relacionado,Valor) values (" & id_proyectos.ToString & ",""" + Replace(valor, """", """""") + """)"
            error_txt = acceso_bd.ejecuta_actualizacion(consulta)
        End If

    End Sub

    ''' <summary>
    ''' Closing goes through frm_instal_cpi_Closing, which saves pending changes.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
        Me.grabar_datos()
        Call grabar_estado_finalizar()
    End Sub
    ''' <summary>
    ''' Recurses through nested containers, matching the lowercased full type name exactly, so
    ''' subclasses of the listed types get no handler. controles.control_radio_flat is cast to
    ''' RadioButton, so it must derive from it.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Windows.Forms.Control)
        Dim control As Windows.Forms.Control
        Dim clase As String
        Dim radio As Windows.Forms.RadioButton
        Dim check As CheckBox
        For Each control In panel.Controls
            clase = LCase(control.GetType.ToString)
            Select Case clase
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(control)
                Case "system.windows.forms.panel", "controles.groupb"
                    eventos_paneles(control)
                Case "system.windows.forms.textbox"
                    AddHandler control.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton", "controles.control_radio_flat"
                    radio = control
                    AddHandler radio.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    check = control
                    AddHandler check.CheckedChanged, AddressOf cambia_algo
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Same walk as eventos_paneles, but without the controles types: a controles.groupb or
    ''' controles.control_radio_flat directly inside a GroupBox is not hooked.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        Dim control As Windows.Forms.Control
        Dim clase As String
        Dim radio As Windows.Forms.RadioButton
        Dim check As CheckBox
        For Each control In groupbox.Controls
            clase = LCase(control.GetType.ToString)
            Select Case clase
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(control)
                Case "system.windows.forms.panel"
                    eventos_paneles(control)
                Case "system.windows.forms.textbox"
                    AddHandler control.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton"
                    radio = control
                    AddHandler radio.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    check = control
                    AddHandler check.CheckedChanged, AddressOf cambia_algo
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Shared handler for every hooked control; it only marks the form as changed.
    ''' </summary>
    Private Sub cambia_algo(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Runs when the needs-programme form closes, so the surface labels pick up edits made there.
    ''' </summary>
    Private Sub valores_prog_nec(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call carga_superficie()
    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        ' The tooltip text is set again on every mouse entry.
        ToolTip1.SetToolTip(PictureBox1, "Estas superficies se obtienen del programa de necesidades,pulse en la admiración para modificar datos")

    End Sub

    ''' <summary>
    ''' Inserts the pages as a chain after Panel0, so each call needs the previous panel already in
    ''' paneles. Since Poner_Panel skips panels already present, checking again adds no duplicates.
    ''' Unchecking does nothing here; the text handler handles the switch back.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Radio_01_asistencia.Checked = True Then
            TPanel.ocultar_des()
            TPanel.Visible = False
            Poner_Panel(Panel1, Panel0)
            Poner_Panel(Panel2, Panel1)
            Poner_Panel(Panel3, Panel2)
            Poner_Panel(Panel4, Panel3)
            Poner_Panel(Panel5, Panel4)
            Me.modificado = True
        End If

    End Sub


    ''' <summary>
    ''' Runs on both check and uncheck. On a switch to assisted mode the Else branch shows the bar
    ''' again. Pages are removed from Panel5 down, though Quitar_Panel accepts any order.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked = True Then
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
        Me.modificado = True
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        Me.modificado = True

    End Sub

    ''' <summary>
    ''' Saves without asking and never cancels the close; an unchanged form closes without writing.
    ''' </summary>
    Private Sub frm_instal_cpi_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the RTF first so the preview shows current, even unsaved, values. Any previous
    ''' viewer is closed and a new MDI child opens at this form's position. Its path is built the
    ''' same way as generar_rtf's target, so in text mode it finds the renamed file.
    ''' </summary>
    Private Sub Buttonvisualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        generar_rtf()
        If Not form_visualizadorRTF Is Nothing Then
            form_visualizadorRTF.Close()
        End If
        form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        form_visualizadorRTF.fichero = ruta_proyecto & Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        form_visualizadorRTF.MdiParent = Me.ParentForm
        form_visualizadorRTF.Left = Me.Left
        form_visualizadorRTF.Top = Me.Top
        form_visualizadorRTF.Show()
    End Sub

    ''' <summary>
    ''' Each click opens a new needs-programme form with the same project, path and language;
    ''' prog_necesidades keeps only the latest one. Its Closed event reloads the surfaces here.
    ''' </summary>
    Private Sub Control_ir_a_01_Evento_click_co_rato()
        prog_necesidades = New Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades(oConn_G, oConn_P, oConn_Cat)
        prog_necesidades.id_proyecto = id_proyecto
        prog_necesidades.ruta_proyecto = ruta_proyecto
        prog_necesidades.add_dir_idiomas(dir_idiomas)
        prog_necesidades.cargar_idioma(idioma())
        prog_necesidades.MdiParent = Me.MdiParent
        AddHandler prog_necesidades.Closed, AddressOf valores_prog_nec
        prog_necesidades.Show()
    End Sub
End Class
