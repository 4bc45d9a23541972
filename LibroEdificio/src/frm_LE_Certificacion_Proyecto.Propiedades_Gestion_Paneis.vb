' Runs the certification form as a step-by-step wizard over the panels held in the paneles array.
' panel_actual is a zero-based index into that array, and the progress bar's PosicionActual is
' that index plus one. The link labels and clicks on the bar change panel_actual. Each handler
' then shows only that panel, raises the chapter event and refreshes the links. Poner_Panel and
' Quitar_Panel insert or remove panels and keep PasosTotales equal to the array length. At load
' the control arrays are filled, data is read, and change handlers are hooked so that closing
' saves only when something was edited.
Imports Proyecto_Basico.PB
Imports formulario_resx
Imports funciones
Imports Proyecto_Basico
Imports tipos_datos

Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits form_resx

#Region "PROPIEDADES"
    ''' <summary>
    ''' Each of the three table setters stores its value and then calls cargaValoresTablaLE with all
    ''' three current values. Setting all three in a row therefore reloads three times, and the
    ''' first two reloads use the older values of the properties not yet set.
    ''' </summary>
    Public Property Tipo_edif() As Integer
        Get
            Return _tipo_edif
        End Get
        Set(ByVal value As Integer)
            _tipo_edif = value
            ' The getters are passed, so the value just stored in _tipo_edif is the one used.
            cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
        End Set
    End Property


    Public Property Num_tabla() As Integer
        Get
            Return _num_tabla
        End Get
        Set(ByVal value As Integer)
            _num_tabla = value
            cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
        End Set
    End Property

    Public Property Compacidad() As Integer
        Get
            Return _compacidad
        End Get
        Set(ByVal value As Integer)
            _compacidad = value
            cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
        End Set
    End Property

    ''' <summary>
    ''' Stores the rating and colours the full label for the letters A to G, then redraws the label
    ''' and its image.
    ''' </summary>
    Public Property Calificacion() As String
        Get
            Return _calificacion
        End Get
        Set(ByVal value As String)
            _calificacion = value
            Select Case value
                Case "A"
                    lb_certificacion_etiqueta.BackColor = _colorA
                Case "B"
                    lb_certificacion_etiqueta.BackColor = _colorB
                Case "C"
                    lb_certificacion_etiqueta.BackColor = _colorC
                Case "D"
                    lb_certificacion_etiqueta.BackColor = _colorD
                Case "E"
                    lb_certificacion_etiqueta.BackColor = _colorE
                Case "F"
                    lb_certificacion_etiqueta.BackColor = _colorF
                Case "G"
                    lb_certificacion_etiqueta.BackColor = _colorG
                ' Any other value, including lower case or an empty string, leaves the label's
                ' previous BackColor in place.
                Case Else
            End Select
            pintaEtiqueta()
            PonherImaxeEtiqueta()
        End Set
    End Property

    ''' <summary>
    ''' Shares the backing field _calificacion with Calificacion, so setting either one changes what
    ''' both getters return. Unlike the full version, this setter also writes the value into the
    ''' label's text.
    ''' </summary>
    Public Property Calificacion_simplificada() As String
        Get
            Return _calificacion
        End Get
        Set(ByVal value As String)
            _calificacion = value
            Select Case value
                Case "A"
                    lb_certificacion_etiqueta_simplificada.BackColor = _colorA
                Case "B"
                    lb_certificacion_etiqueta_simplificada.BackColor = _colorB
                Case "C"
                    lb_certificacion_etiqueta_simplificada.BackColor = _colorC
                Case "D"
                    lb_certificacion_etiqueta_simplificada.BackColor = _colorD
                Case "E"
                    lb_certificacion_etiqueta_simplificada.BackColor = _colorE
                Case "F"
                    lb_certificacion_etiqueta_simplificada.BackColor = _colorF
                Case "G"
                    lb_certificacion_etiqueta_simplificada.BackColor = _colorG
                Case Else
            End Select
            ' The raw value is shown even when it is not one of A to G and no colour was chosen.
            lb_certificacion_etiqueta_simplificada.Text = _calificacion
            pintaetiquetaSimplificada()
            PonherImaxeEtiqueta()
        End Set
    End Property
#End Region

#Region "funciones y manejadores de eventos"

    ''' <summary>
    ''' Steps back one panel when not already on the first. The chapter check, the progress bar and
    ''' the link visibility are refreshed even when the index did not change.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked

        If panel_actual > 0 Then
            panel_actual -= 1
            'Ocultamos todos los paneles y mostramos a panel
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If


        ' Runs outside the If, so the chapter event is raised again even when the click could not
        ' move.
        CompruebaCapituloActual()

        'Cambiamos la barra de progreso
        progressCaracteristicas.PosicionActual = panel_actual + 1

        ' Must run after PosicionActual is set, because it compares that one-based position with
        ' PasosTotales.
        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' Mirror of the previous-link handler. It advances only while panel_actual is below the last
    ''' index of paneles.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked

        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            'Ocultamos todos los paneles y mostramos a panel
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If


        CompruebaCapituloActual()

        'Cambiamos la barra de progreso
        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' Maps a click on the progress bar to a panel by dividing the bar's width into equal segments,
    ''' one per step. With a width of 300 and 4 steps, each segment is 75 pixels, so a click at X =
    ''' 160 gives Floor(160 / 75) = 2. That is the third panel, shown as position 3.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown

        ' The width is read late-bound from the control that raised the event, which is the
        ' progress bar itself.
        Dim Ancho As Integer = sender.size.width
        Dim pasos_barra_progreso As Integer = progressCaracteristicas.PasosTotales
        Dim numero As Integer = Math.Floor(e.X / (Ancho / pasos_barra_progreso))
        ' Rejects clicks that fall outside the step range and clicks on the panel already shown.
        ' The bound is PasosTotales, which Poner_Panel and Quitar_Panel set to paneles.Length.
        If numero < progressCaracteristicas.PasosTotales And numero >= 0 And numero <> panel_actual Then
            panel_actual = numero
            'Ocultamos todos los paneles y mostramos a panel
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        CompruebaCapituloActual()

        'Cambiamos la barra de progreso
        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' Example: with 5 steps at position 5, the next link is hidden and the previous link is shown.
    ''' With a single step, both links are hidden and so is the bar.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()

        'Miramos si se debe ocultar la etiqueta anterior ó siguiente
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
    ''' Inserts panel p into paneles directly after p_anterior. Example: [A, B, C] with X after A
    ''' gives numero_2 = 0. The array grows to four slots, the loop moves C to 3 and B to 2, and X
    ''' lands at 1, giving [A, X, B, C]. When p_anterior is last, the loop does not run and X is
    ''' appended.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As System.Windows.Forms.Panel, ByVal p_anterior As System.Windows.Forms.Panel)

        Dim numero As Integer = Array.IndexOf(paneles, p)
        Dim numero_2 As Integer = Array.IndexOf(paneles, p_anterior)
        ' Nothing happens if p is already in the array or if p_anterior is not in it. Duplicates
        ' are therefore ignored, and each call depends on its predecessor having been inserted
        ' first.
        If numero = -1 And numero_2 > -1 Then 'Existe p_anterior y p no existe

            Dim numero_paneles_actual As Integer = paneles.Length
            ' In VB the number in ReDim is the upper bound, so passing the old length adds exactly
            ' one slot.
            ReDim Preserve paneles(numero_paneles_actual)
            ' Walks downward so that each element is copied into the free slot before its own slot
            ' is overwritten.
            For k As Integer = numero_paneles_actual To numero_2 + 2 Step -1
                paneles(k) = paneles(k - 1)
            Next
            p.SendToBack()
            p.Visible = True
            paneles(numero_2 + 1) = p
            ' Keeps the step count equal to the array length, which the bar's click mapping and
            ' the link visibility rely on.
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If

    End Sub

    ''' <summary>
    ''' Removes p by shifting later entries one place left. Example: [A, X, B, C] with X removed
    ''' gives numero = 1. The loop copies B to 1 and C to 2, and the ReDim to upper bound 2 drops
    ''' the duplicate C at the end, giving [A, B, C].
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As System.Windows.Forms.Panel)

        Dim numero As Integer = Array.IndexOf(paneles, p)
        If numero > -1 Then
            'Ocultamos él panel y realizamos el corrimiento
            paneles(numero).Visible = False
            Dim numero_paneles_actual As Integer = paneles.Length
            For k As Integer = numero To numero_paneles_actual - 2
                paneles(k) = paneles(k + 1)
            Next
            ' Removing the only panel gives ReDim to -1, which leaves an empty array.
            ReDim Preserve paneles(numero_paneles_actual - 2)
            progressCaracteristicas.PasosTotales = paneles.Length

            comprobar_lb_siguiente_y_anterior()
        End If

    End Sub

    ''' <summary>
    ''' Maps the current panel's Name to a chapter number and raises eventoControlCapitulo. A panel
    ''' whose name is not listed raises no event.
    ''' </summary>
    Private Sub CompruebaCapituloActual()

        ' Matching is by control Name string, so renaming a panel in the designer stops it from
        ' reporting a chapter.
        Select Case paneles(panel_actual).Name
            Case "Panel_Titulo_seccion_01", "Panel0"
                RaiseEvent eventoControlCapitulo(1)
            Case "Panel_Titulo_seccion_02", "Panel1_bb", "Panel1_b", "Panel0_simplificada", "Panel1"
                RaiseEvent eventoControlCapitulo(2)
            Case "Panel_Titulo_seccion_03", "Panel2"
                RaiseEvent eventoControlCapitulo(3)
        End Select

    End Sub

    ''' <summary>
    ''' Loads the embedded RTF text into the rich text box. Any exception is swallowed, so if the
    ''' resource cannot be read the box simply keeps its previous content.
    ''' </summary>
    Private Sub carga_texto_general()

        Try

            Dim stream As System.IO.Stream =
            Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("certificacion_opcion_general_esp.rtf")
            Rtb_opcion_general.LoadFile(stream, RichTextBoxStreamType.RichText)
        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region " AL CARGAR EL FORMULARIO "
    ''' <summary>
    ''' Builds the panel order, fills the control arrays, loads saved data and agents, and only then
    ''' hooks the change handlers. It ends with modificado reset to False.
    ''' </summary>
    Private Sub frm_LE_Certificacion_Proyecto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'modificacion para forzar que el panel_titulo_seccion1 sea el panel1
        paneles(0) = Panel_Titulo_seccion_01
        'pasamos paneles de sitio
        Poner_Panel(Panel0, Panel_Titulo_seccion_01)
        ' The Poner_Panel calls are chained, and each one needs the panel inserted by the previous
        ' call. After them the order runs from Panel_Titulo_seccion_01 through Panel0, the two
        ' section titles and Panel2, with each inserted directly after its predecessor.
        Poner_Panel(Panel_Titulo_seccion_02, Panel0)
        Poner_Panel(Panel_Titulo_seccion_03, Panel_Titulo_seccion_02)
        Poner_Panel(Panel2, Panel_Titulo_seccion_03)
        'ponemos el panel_actual a 0
        panel_actual = 0
        ' The inserted panels were left visible and sent to the back, so the first panel is raised
        ' above them.
        paneles(0).BringToFront()
        cargaInfos()
        carga_texto_general()
        'comprobamos que exista la carpeta proyecto\documentos_proyecto
        funciones.funciones.ComprobaCarpetaDocumentosLE(ruta_proyecto)


        ' The three option panels start hidden.
        Panel1_opcion1.Visible = False
        Panel1_opcion2.Visible = False
        Panel1_opcion3.Visible = False

        ' Fills the label, check and combo arrays before the initialisation and data-loading calls
        ' below run.
        initLabelsTabla()

        InicializaValorChecks_vivienda()
        InicializaValorChecks_edificios()

        cargar_datos_proxecto()
        'Cargamos los controles estaticos
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        'La ponemos para el emisor y receptor
        Control_lista_axentes_arquitecto.ConexionPrincipal = _conexionP
        ' The two agent lists share the main connection, and each is limited to a single entry.
        Control_lista_axentes_cliente.ConexionPrincipal = _conexionP
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1
        Control_lista_axentes_arquitecto.Numero_maximo_de_elementos = 1
        ' Both lists are read from the same table, keyed by this form's name.
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, _conexionP)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, _conexionP)

        ' Only the values 0 and 1 trigger a condition check, and any other building type skips
        ' both.
        Select Case Tipo_edif
            Case 0
                compruebaCondicion_vivienda()
            Case 1
                compruebaCondicion_edificio()
        End Select

        'ponemos los controles
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        ' Hooking the handlers after all loading keeps the values set during load from marking the
        ' form as edited through these handlers.
        asigna_eventos(Controls)
        ' Also clears any flag set during load by the agent-list handler, which is wired through
        ' Handles rather than here.
        modificado = False
        PonherImaxeEtiqueta()

    End Sub

    ''' <summary>
    ''' Fills fixed-size arrays by index. lbPanel1 to lbPanel3 get 14 labels each, lbPanel4 to
    ''' lbPanel6 get 17 each, the housing arrays get 13 and the building arrays get 16. The arrays
    ''' must be declared with at least these bounds.
    ''' </summary>
    Private Sub initLabelsTabla()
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
        'init vivienda
        checks_vivienda(0) = ck_viv_cal_1
        ' Housing indexes are grouped 0 to 6 for heating, 7 to 9 for cooling and 10 to 12 for hot
        ' water. The check, combo and name-label arrays use the same index for the same row.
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

        ' Combo ccf_viv_n sits at index n - 1, matching the check at that index.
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

        'end init vivienda


        lbPanel4(0) = lb_Panel1_opcion1_01_edif
        ' The building-option label arrays hold 17 entries each, 0 to 16, against 14 for the
        ' housing ones above.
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

        'init edificio
        checks_edificio(0) = ck_edif_cal_1
        ' Building indexes are grouped 0 to 8 for heating, 9 to 11 for cooling and 12 to 15 for
        ' hot water, lined up across the checks, combos and name labels.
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
        'end init edificio


    End Sub

    ''' <summary>
    ''' Walks a control tree and attaches evento_modificado to each editable control it recognises.
    ''' It recurses into the listed container types.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)

        For Each ctrl As Windows.Forms.Control In coleccion_controles
            ' Matches the lower-cased full type name, for example system.windows.forms.checkbox. A
            ' subclass with a different name is neither hooked nor searched, and the same goes for
            ' any unlisted type such as ComboBox.
            Select Case LCase(ctrl.GetType.ToString)
                Case "system.windows.forms.checkbox"
                    Dim check As CheckBox = ctrl
                    AddHandler check.CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    Dim radio As controles.control_radio_flat = ctrl
                    AddHandler radio.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.textbox"
                    Dim txb As TextBox = ctrl
                    AddHandler txb.TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    Dim txb As controles.Textbox_num = ctrl
                    AddHandler txb.TextChanged, AddressOf evento_modificado
                ' Only these container types are searched for nested controls.
                Case "gui.forms.winpanel", "system.windows.forms.panel", "system.windows.forms.groupbox", "gui.forms.winroundpanel", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    asigna_eventos(ctrl.Controls)
                Case "system.windows.forms.radiobutton"
                    Dim radio As RadioButton = ctrl
                    AddHandler radio.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim clbox As CheckedListBox = ctrl
                    AddHandler clbox.SelectedValueChanged, AddressOf evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim dtp As DateTimePicker = ctrl
                    AddHandler dtp.ValueChanged, AddressOf evento_modificado

            End Select

        Next

    End Sub

    ''' <summary>
    ''' Shared handler for every hooked control. It only raises the flag that the Closing handler
    ''' checks.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Both agent lists report edits through their own event, so they set the flag independently of
    ''' asigna_eventos.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_arquitecto.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse
        modificado = True
    End Sub


    ''' <summary>
    ''' Saves whenever the button is pressed, whether or not anything was edited.
    ''' </summary>
    Private Sub btn_Grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Grabar.Click
        grabar_estado()
    End Sub

    ''' <summary>
    ''' Saves on close only when the flag is set. The close is not cancelled either way.
    ''' </summary>
    Private Sub frm_LE_Certificacion_Proyecto_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_estado()
        End If
    End Sub


#End Region

End Class
