' Keeps the certification form's table values and rating label in step with its properties, and
' drives a wizard-style run of panels. The paneles array holds the panels in order, and
' panel_actual indexes the one shown. The previous and next links and clicks on
' progressCaracteristicas all move that index, show only that panel, report its chapter through
' eventoControlCapitulo and refresh the link and progress-bar visibility. On load, Poner_Panel
' builds the panel sequence, initLabelsTabla fills the control arrays, and saved control values
' and agent lists are read through _conexionP. Change handlers are attached last, so modificado
' tells grabar_estado, on the save button or on closing, whether the user edited anything.
Imports System.Data.SqlClient
Imports Agentes
Imports controles
Imports funciones.funciones
Imports funciones
Imports funciones.Clase_paneis_estaticos
Imports Idiomas.IdiomasUtilidades
Imports TipoCalefaccion
Imports TipoACS

Partial Public Class frm_LE_Certificacion_Edificio_Terminado
    Inherits formulario_resx.form_resx


#Region "Propiedades"
    ''' <summary>
    ''' Each of these three setters stores its value and then reloads the table with the current
    ''' trio. Setting all three in turn therefore reloads three times, and the earlier reloads use
    ''' whatever the other two still hold.
    ''' </summary>
    Public Property Tipo_edif() As Int32
        Get
            Return _tipo_edif
        End Get
        Set(ByVal Value As Int32)
            _tipo_edif = Value
            cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
        End Set
    End Property
    Public Property Num_tabla() As Int32
        Get
            Return _num_tabla
        End Get
        Set(ByVal Value As Int32)
            _num_tabla = Value
            cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
        End Set
    End Property
    Public Property Compacidad() As Int32
        Get
            Return _compacidad
        End Get
        Set(ByVal Value As Int32)
            _compacidad = Value
            cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
        End Set
    End Property
    ''' <summary>
    ''' Only the letters "A" to "G" recolour the label. Any other text, including lower case, keeps
    ''' the previous back colour but is still stored and still repaints the label and its image.
    ''' </summary>
    Public Property Calificacion() As String
        Get
            Return _calificacion
        End Get
        Set(ByVal Value As String)
            _calificacion = Value
            Select Case Value
                Case "A" : lb_certificacion_etiqueta.BackColor = _colorA
                Case "B" : lb_certificacion_etiqueta.BackColor = _colorB
                Case "C" : lb_certificacion_etiqueta.BackColor = _colorC
                Case "D" : lb_certificacion_etiqueta.BackColor = _colorD
                Case "E" : lb_certificacion_etiqueta.BackColor = _colorE
                Case "F" : lb_certificacion_etiqueta.BackColor = _colorF
                Case "G" : lb_certificacion_etiqueta.BackColor = _colorG
            End Select
            pintaEtiqueta()
            PonherImaxeEtiqueta()
        End Set
    End Property

    ''' <summary>
    ''' Shares _calificacion with Calificacion, so either getter returns whichever setter ran last.
    ''' Unlike Calificacion, it also writes the letter into the simplified label's text.
    ''' </summary>
    Public Property Calificacion_simplificada() As String
        Get
            Return _calificacion
        End Get
        Set(ByVal Value As String)
            _calificacion = Value
            Select Case Value
                Case "A" : lb_certificacion_etiqueta_simplificada.BackColor = _colorA
                Case "B" : lb_certificacion_etiqueta_simplificada.BackColor = _colorB
                Case "C" : lb_certificacion_etiqueta_simplificada.BackColor = _colorC
                Case "D" : lb_certificacion_etiqueta_simplificada.BackColor = _colorD
                Case "E" : lb_certificacion_etiqueta_simplificada.BackColor = _colorE
                Case "F" : lb_certificacion_etiqueta_simplificada.BackColor = _colorF
                Case "G" : lb_certificacion_etiqueta_simplificada.BackColor = _colorG
            End Select
            lb_certificacion_etiqueta_simplificada.Text = _calificacion
            pintaetiquetaSimplificada()
            PonherImaxeEtiqueta()
        End Set
    End Property
#End Region

#Region "Gestion Paneis"

    ''' <summary>
    ''' Steps back one panel unless already on the first. The chapter event, progress position and
    ''' link visibility are refreshed even when the index did not change. The progress position is
    ''' 1-based, hence panel_actual + 1.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            ' Hiding every panel before showing one leaves only the current panel visible. This
            ' undoes the Visible = True that Poner_Panel leaves on each inserted panel.
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        CompruebaCapituloActual()
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Mirrors the previous link, stopping at the last index, paneles.Length - 1.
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
        CompruebaCapituloActual()
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Maps the click to a step by splitting the control's width into PasosTotales equal segments.
    ''' Example: a width of 300 with 5 steps gives 60-pixel segments, so X = 130 gives 130 / 60 =
    ''' 2.17, floored to 2, which is the third panel.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim anchura As Int32 = sender.size.width
        Dim pasos_anchura As Int32 = progressCaracteristicas.PasosTotales
        Dim selected_step As Int32 = Math.Floor(e.X / (anchura / pasos_anchura))

        ' Out-of-range steps and clicks on the panel already shown leave panel_actual unchanged,
        ' but the refresh below still runs. The upper check relies on PasosTotales equalling
        ' paneles.Length, which Poner_Panel and Quitar_Panel both keep.
        If selected_step < progressCaracteristicas.PasosTotales And selected_step >= 0 And selected_step <> panel_actual Then
            panel_actual = selected_step
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        CompruebaCapituloActual()
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Reads only the progress control, so PosicionActual must be set before this is called. Next
    ''' is hidden on the last step and previous on step 1. With a single step, both links and the
    ''' bar itself are hidden.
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
    ''' Inserts p directly after p_anterior. Nothing happens when p is already in paneles or
    ''' p_anterior is not, so a panel never enters twice and its anchor must be inserted first.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim idx As Int32 = Array.IndexOf(paneles, p)
        Dim idx_ant As Int32 = Array.IndexOf(paneles, p_anterior)
        If idx = -1 And idx_ant > -1 Then ' Añadir
            Dim tam_paneles As Int32 = paneles.Length
            ' ReDim takes an upper bound, so passing the old length grows the array by exactly one
            ' slot.
            ReDim Preserve paneles(tam_paneles)

            ' Shifts entries right, from the end down to the slot after the anchor. Example:
            ' inserting X after A in [A,B,C] gives tam 3. i=3 copies C to give [A,B,C,C], i=2
            ' copies B to give [A,B,B,C], and slot 1 then takes X to give [A,X,B,C].
            For i As Int32 = tam_paneles To idx_ant + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            ' Sent to the back while visible, so the panel currently in front keeps covering it.
            p.SendToBack()
            p.Visible = True
            paneles(idx_ant + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Removes p by shifting later entries left over it and trimming the last slot. A panel not in
    ''' the array is ignored. The removed panel is hidden first because it leaves the sequence.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim idx As Int32 = Array.IndexOf(paneles, p)
        If idx > -1 Then
            paneles(idx).Visible = False
            Dim tam_paneles As Int32 = paneles.Length
            For i As Int32 = idx To tam_paneles - 2 Step 1
                paneles(i) = paneles(i + 1)
            Next
            ' An upper bound of tam_paneles - 2 leaves a length of tam_paneles - 1, one fewer than
            ' before.
            ReDim Preserve paneles(tam_paneles - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Panel names not listed raise no event, so the chapter tree keeps its previous mark.
    ''' </summary>
    Private Sub CompruebaCapituloActual()
        Select Case paneles(panel_actual).Name
            'EVENTO PARA PODER MARCAR EL CAPITILO ACTUAL EN EL ÁRBOL DE CAPÍTULOS
            Case "Panel_Titulo_seccion_01", "Panel0"
                RaiseEvent eventoControlCapitulo(1)
            Case "Panel_Titulo_seccion_02", "Panel1_bb", "Panel1_b", "Panel0_simplificada", "Panel1"
                RaiseEvent eventoControlCapitulo(2)
            Case "Panel_Titulo_seccion_03", "Panel2"
                RaiseEvent eventoControlCapitulo(3)
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Any failure while reading the embedded resource is swallowed and leaves the box as it was.
    ''' </summary>
    Private Sub carga_texto_general()
        Try
            Dim s As System.IO.Stream
            s = Get_Stream_Recurso_Incrustado("certificacion_opcion_general_esp.rtf")
            Me.Rtb_opcion_general.LoadFile(s, RichTextBoxStreamType.RichText)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frm_LE_Certificacion_Edificio_Terminado_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assumes paneles already has a first slot. Each Poner_Panel call anchors on the panel
        ' inserted before it, building the order Panel_Titulo_seccion_01, Panel0,
        ' Panel_Titulo_seccion_02, Panel_Titulo_seccion_03, Panel2. Reordering these calls would
        ' make later anchors missing, and those inserts would be skipped.
        paneles(0) = Panel_Titulo_seccion_01
        Poner_Panel(Panel0, Panel_Titulo_seccion_01)
        Poner_Panel(Panel_Titulo_seccion_02, Panel0)
        Poner_Panel(Panel_Titulo_seccion_03, Panel_Titulo_seccion_02)
        Poner_Panel(Panel2, Panel_Titulo_seccion_03)
        ' Every inserted panel is still visible, so bringing the first one to the front is what
        ' shows it alone.
        panel_actual = 0
        paneles(0).BringToFront()

        cargaInfos()
        carga_texto_general()

        ComprobaCarpetaDocumentosLE(ruta_proyecto)
        Panel1_opcion1.Visible = False
        Panel1_opcion2.Visible = False
        Panel1_opcion3.Visible = False

        ' Must run before the height loops below, which read the arrays it fills.
        initLabelsTabla()
        ' Loading the language gave each table caption the height of its own text's lines; the rows
        ' below them are stacked by those heights, so each caption takes back its value row's height.
        For i As Integer = 0 To lbNombreElementos_Viv.Length - 1
            ' Caption i pairs with row i + 1, so caption 0 takes lbPanel1(1)'s height and the 13
            ' captions use rows 1 to 13 of the 14. The building loop pairs 16 captions with rows 1
            ' to 16 of lbPanel4 in the same way.
            lbNombreElementos_Viv(i).Height = lbPanel1(i + 1).Height
        Next
        For i As Integer = 0 To lbNombreElementos_Edif.Length - 1
            lbNombreElementos_Edif(i).Height = lbPanel4(i + 1).Height
        Next
        InicializaValorChecks_vivienda()
        InicializaValorChecks_edificios()
        cargar_datos_proxecto()
        '' Cargamos el estado del formulario
        Dim c As Control
        c = Me

        Cargar_valores_da_taboa_dun_formulario(c, _conexionP, Me.Name & "_controis")
        Control_lista_axentes_arquitecto.ConexionPrincipal = _conexionP
        Control_lista_axentes_cliente.ConexionPrincipal = _conexionP

        ' Each agent list accepts at most one agent.
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1
        Control_lista_axentes_arquitecto.Numero_maximo_de_elementos = 1

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, _conexionP)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, _conexionP)

        ' Only 0 and 1 are handled. Any other Tipo_edif runs neither check.
        Select Case Tipo_edif
            Case 0 : compruebaCondicion_vivienda()
            Case 1 : compruebaCondicion_edificio()
        End Select

        ' This second load runs after the condition checks, so the saved values are applied again
        ' over whatever those checks set.
        Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")

        ' Handlers are attached only after all loading, so programmatic loading never sets
        ' modificado. Resetting it to False then clears anything the agent-list events set during
        ' load.
        asigna_eventos(Me.Controls)
        modificado = False
        PonherImaxeEtiqueta()
    End Sub

    ''' <summary>
    ''' The arrays filled here are parallel by position, so a check, its combo and its caption share
    ''' one index. The two height loops in Load depend on this.
    ''' </summary>
    Private Sub initLabelsTabla()
        'VIVIENDAS
        lbPanel1(0) = lb_Panel1_opcion1_01
        lbPanel1(1) = lb_Panel1_opcion1_2
        lbPanel1(2) = lb_Panel1_opcion1_3
        lbPanel1(3) = lb_Panel1_opcion1_4
        lbPanel1(4) = lb_Panel1_opcion1_5
        lbPanel1(5) = lb_Panel1_opcion1_6
        lbPanel1(6) = lb_Panel1_opcion1_7
        lbPanel1(7) = lb_Panel1_opcion1_8
        lbPanel1(8) = lb_Panel1_opcion1_9
        lbPanel1(9) = lb_Panel1_opcion1_10
        lbPanel1(10) = lb_Panel1_opcion1_11
        lbPanel1(11) = lb_Panel1_opcion1_12
        lbPanel1(12) = lb_Panel1_opcion1_13
        lbPanel1(13) = lb_Panel1_opcion1_14

        lbPanel2(0) = lb_Panel1_opcion2_01
        lbPanel2(1) = lb_Panel1_opcion2_02
        lbPanel2(2) = lb_Panel1_opcion2_03
        lbPanel2(3) = lb_Panel1_opcion2_04
        lbPanel2(4) = lb_Panel1_opcion2_05
        lbPanel2(5) = lb_Panel1_opcion2_06
        lbPanel2(6) = lb_Panel1_opcion2_07
        lbPanel2(7) = lb_Panel1_opcion2_08
        lbPanel2(8) = lb_Panel1_opcion2_09
        lbPanel2(9) = lb_Panel1_opcion2_10
        lbPanel2(10) = lb_Panel1_opcion2_11
        lbPanel2(11) = lb_Panel1_opcion2_12
        lbPanel2(12) = lb_Panel1_opcion2_13
        lbPanel2(13) = lb_Panel1_opcion2_14

        lbPanel3(0) = lb_Panel1_opcion3_01
        lbPanel3(1) = lb_Panel1_opcion3_02
        lbPanel3(2) = lb_Panel1_opcion3_03
        lbPanel3(3) = lb_Panel1_opcion3_04
        lbPanel3(4) = lb_Panel1_opcion3_05
        lbPanel3(5) = lb_Panel1_opcion3_06
        lbPanel3(6) = lb_Panel1_opcion3_07
        lbPanel3(7) = lb_Panel1_opcion3_08
        lbPanel3(8) = lb_Panel1_opcion3_09
        lbPanel3(9) = lb_Panel1_opcion3_10
        lbPanel3(10) = lb_Panel1_opcion3_11
        lbPanel3(11) = lb_Panel1_opcion3_12
        lbPanel3(12) = lb_Panel1_opcion3_13
        lbPanel3(13) = lb_Panel1_opcion3_14

        ' Positions 0–6 hold the cal checks, 7–9 the ref checks and 10–12 the acs checks.
        ' combos_vivienda and lbNombreElementos_Viv use the same 13 positions.
        checks_vivienda(0) = ck_viv_cal_1
        checks_vivienda(1) = ck_viv_cal_2
        checks_vivienda(2) = ck_viv_cal_3
        checks_vivienda(3) = ck_viv_cal_4
        checks_vivienda(4) = ck_viv_cal_5
        checks_vivienda(5) = ck_viv_cal_6
        checks_vivienda(6) = ck_viv_cal_7
        checks_vivienda(7) = ck_viv_ref_1
        checks_vivienda(8) = ck_viv_ref_2
        checks_vivienda(9) = ck_viv_ref_3
        checks_vivienda(10) = ck_viv_acs_1
        checks_vivienda(11) = ck_viv_acs_2
        checks_vivienda(12) = ck_viv_acs_3


        combos_vivienda(0) = ccf_viv_1
        combos_vivienda(1) = ccf_viv_2
        combos_vivienda(2) = ccf_viv_3
        combos_vivienda(3) = ccf_viv_4
        combos_vivienda(4) = ccf_viv_5
        combos_vivienda(5) = ccf_viv_6
        combos_vivienda(6) = ccf_viv_7
        combos_vivienda(7) = ccf_viv_8
        combos_vivienda(8) = ccf_viv_9
        combos_vivienda(9) = ccf_viv_10
        combos_vivienda(10) = ccf_viv_11
        combos_vivienda(11) = ccf_viv_12
        combos_vivienda(12) = ccf_viv_13

        lbNombreElementos_Viv(0) = lb_viv_calefaccion1
        lbNombreElementos_Viv(1) = lb_viv_calefaccion2
        lbNombreElementos_Viv(2) = lb_viv_calefaccion3
        lbNombreElementos_Viv(3) = lb_viv_calefaccion4
        lbNombreElementos_Viv(4) = lb_viv_calefaccion5
        lbNombreElementos_Viv(5) = lb_viv_calefaccion6
        lbNombreElementos_Viv(6) = lb_viv_calefaccion7
        lbNombreElementos_Viv(7) = lb_viv_refrigeracion1
        lbNombreElementos_Viv(8) = lb_viv_refrigeracion2
        lbNombreElementos_Viv(9) = lb_viv_refrigeracion3
        lbNombreElementos_Viv(10) = lb_viv_acs1
        lbNombreElementos_Viv(11) = lb_viv_acs2
        lbNombreElementos_Viv(12) = lb_viv_acs3

        '-----------------------------------------------------------'
        'EDIFICIOS
        lbPanel4(0) = lb_Panel1_opcion1_01_edif
        lbPanel4(1) = lb_Panel1_opcion1_02_edif
        lbPanel4(2) = lb_Panel1_opcion1_03_edif
        lbPanel4(3) = lb_Panel1_opcion1_04_edif
        lbPanel4(4) = lb_Panel1_opcion1_05_edif
        lbPanel4(5) = lb_Panel1_opcion1_06_edif
        lbPanel4(6) = lb_Panel1_opcion1_07_edif
        lbPanel4(7) = lb_Panel1_opcion1_08_edif
        lbPanel4(8) = lb_Panel1_opcion1_09_edif
        lbPanel4(9) = lb_Panel1_opcion1_10_edif
        lbPanel4(10) = lb_Panel1_opcion1_11_edif
        lbPanel4(11) = lb_Panel1_opcion1_12_edif
        lbPanel4(12) = lb_Panel1_opcion1_13_edif
        lbPanel4(13) = lb_Panel1_opcion1_14_edif
        lbPanel4(14) = lb_Panel1_opcion1_15_edif
        lbPanel4(15) = lb_Panel1_opcion1_16_edif
        lbPanel4(16) = lb_Panel1_opcion1_17_edif

        lbPanel5(0) = lb_Panel1_opcion2_01_edif
        lbPanel5(1) = lb_Panel1_opcion2_02_edif
        lbPanel5(2) = lb_Panel1_opcion2_03_edif
        lbPanel5(3) = lb_Panel1_opcion2_04_edif
        lbPanel5(4) = lb_Panel1_opcion2_05_edif
        lbPanel5(5) = lb_Panel1_opcion2_06_edif
        lbPanel5(6) = lb_Panel1_opcion2_07_edif
        lbPanel5(7) = lb_Panel1_opcion2_08_edif
        lbPanel5(8) = lb_Panel1_opcion2_09_edif
        lbPanel5(9) = lb_Panel1_opcion2_10_edif
        lbPanel5(10) = lb_Panel1_opcion2_11_edif
        lbPanel5(11) = lb_Panel1_opcion2_12_edif
        lbPanel5(12) = lb_Panel1_opcion2_13_edif
        lbPanel5(13) = lb_Panel1_opcion2_14_edif
        lbPanel5(14) = lb_Panel1_opcion2_15_edif
        lbPanel5(15) = lb_Panel1_opcion2_16_edif
        lbPanel5(16) = lb_Panel1_opcion2_17_edif

        lbPanel6(0) = lb_Panel1_opcion3_01_edif
        lbPanel6(1) = lb_Panel1_opcion3_02_edif
        lbPanel6(2) = lb_Panel1_opcion3_03_edif
        lbPanel6(3) = lb_Panel1_opcion3_04_edif
        lbPanel6(4) = lb_Panel1_opcion3_05_edif
        lbPanel6(5) = lb_Panel1_opcion3_06_edif
        lbPanel6(6) = lb_Panel1_opcion3_07_edif
        lbPanel6(7) = lb_Panel1_opcion3_08_edif
        lbPanel6(8) = lb_Panel1_opcion3_09_edif
        lbPanel6(9) = lb_Panel1_opcion3_10_edif
        lbPanel6(10) = lb_Panel1_opcion3_11_edif
        lbPanel6(11) = lb_Panel1_opcion3_12_edif
        lbPanel6(12) = lb_Panel1_opcion3_13_edif
        lbPanel6(13) = lb_Panel1_opcion3_14_edif
        lbPanel6(14) = lb_Panel1_opcion3_15_edif
        lbPanel6(15) = lb_Panel1_opcion3_16_edif
        lbPanel6(16) = lb_Panel1_opcion3_17_edif

        ' Positions 0–8 hold the cal checks, 9–11 the ref checks and 12–15 the acs checks.
        ' combos_edificio and lbNombreElementos_Edif use the same 16 positions.
        checks_edificio(0) = ck_edif_cal_1
        checks_edificio(1) = ck_edif_cal_2
        checks_edificio(2) = ck_edif_cal_3
        checks_edificio(3) = ck_edif_cal_4
        checks_edificio(4) = ck_edif_cal_5
        checks_edificio(5) = ck_edif_cal_6
        checks_edificio(6) = ck_edif_cal_7
        checks_edificio(7) = ck_edif_cal_8
        checks_edificio(8) = ck_edif_cal_9
        checks_edificio(9) = ck_edif_ref_1
        checks_edificio(10) = ck_edif_ref_2
        checks_edificio(11) = ck_edif_ref_3
        checks_edificio(12) = ck_edif_acs_1
        checks_edificio(13) = ck_edif_acs_2
        checks_edificio(14) = ck_edif_acs_3
        checks_edificio(15) = ck_edif_acs_4

        combos_edificio(0) = ccf_edif_1
        combos_edificio(1) = ccf_edif_2
        combos_edificio(2) = ccf_edif_3
        combos_edificio(3) = ccf_edif_4
        combos_edificio(4) = ccf_edif_5
        combos_edificio(5) = ccf_edif_6
        combos_edificio(6) = ccf_edif_7
        combos_edificio(7) = ccf_edif_8
        combos_edificio(8) = ccf_edif_9
        combos_edificio(9) = ccf_edif_10
        combos_edificio(10) = ccf_edif_11
        combos_edificio(11) = ccf_edif_12
        combos_edificio(12) = ccf_edif_13
        combos_edificio(13) = ccf_edif_14
        combos_edificio(14) = ccf_edif_15
        combos_edificio(15) = ccf_edif_16


        lbNombreElementos_Edif(0) = lb_edif_calefaccion1
        lbNombreElementos_Edif(1) = lb_edif_calefaccion2
        lbNombreElementos_Edif(2) = lb_edif_calefaccion3
        lbNombreElementos_Edif(3) = lb_edif_calefaccion4
        lbNombreElementos_Edif(4) = lb_edif_calefaccion5
        lbNombreElementos_Edif(5) = lb_edif_calefaccion6
        lbNombreElementos_Edif(6) = lb_edif_calefaccion7
        lbNombreElementos_Edif(7) = lb_edif_calefaccion8
        lbNombreElementos_Edif(8) = lb_edif_calefaccion9
        lbNombreElementos_Edif(9) = lb_edif_refrigeracion1
        lbNombreElementos_Edif(10) = lb_edif_refrigeracion2
        lbNombreElementos_Edif(11) = lb_edif_refrigeracion3
        lbNombreElementos_Edif(12) = lb_edif_acs1
        lbNombreElementos_Edif(13) = lb_edif_acs2
        lbNombreElementos_Edif(14) = lb_edif_acs3
        lbNombreElementos_Edif(15) = lb_edif_acs4
    End Sub


#Region "Gestion Modificacion"

    ''' <summary>
    ''' Walks the control tree, matching each control by its exact lower-cased full type name. A
    ''' type not listed, including a subclass of a listed one, gets no handler, and its children are
    ''' only visited when its type is one of the listed containers.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        For Each c As Control In coleccion_controles
            Select Case LCase(c.GetType.ToString)
                Case "system.windows.forms.checkbox"
                    Dim z As CheckBox = CType(c, CheckBox)
                    AddHandler z.CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    Dim zz As control_radio_flat = CType(c, control_radio_flat)
                    AddHandler zz.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.textbox"
                    Dim z As TextBox = CType(c, TextBox)
                    AddHandler z.TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    Dim z As Textbox_num = CType(c, Textbox_num)
                    AddHandler z.TextChanged, AddressOf evento_modificado
                Case "gui.forms.winpanel", "system.windows.forms.panel", "system.windows.forms.groupbox", "gui.forms.winroundpanel", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    asigna_eventos(c.Controls)
                Case "system.windows.forms.radiobutton"
                    Dim z As RadioButton = CType(c, RadioButton)
                    AddHandler z.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim z As CheckedListBox = CType(c, CheckedListBox)
                    AddHandler z.SelectedValueChanged, AddressOf evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim z As DateTimePicker = CType(c, DateTimePicker)
                    AddHandler z.ValueChanged, AddressOf evento_modificado
            End Select
        Next
    End Sub

    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Agent-list edits also mark the form as modified, since those controls are not reached by
    ''' asigna_eventos' type matching.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_arquitecto.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse
        modificado = True
    End Sub

    ''' <summary>
    ''' Saves whether or not modificado is set.
    ''' </summary>
    Private Sub btn_Grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Grabar.Click
        Me.grabar_estado()
    End Sub

    ''' <summary>
    ''' When modified, saves without asking, and the close is never cancelled.
    ''' </summary>
    Private Sub frm_LE_Certificacion_Edificio_Terminado_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_estado()
        End If
    End Sub


#End Region

End Class
