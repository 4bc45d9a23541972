' Draws the layers of a peche as coloured bands on a white panel and plots vapour pressure and
' saturation pressure through them, marking each layer face where the vapour pressure reaches
' saturation. Ten flat buttons stand for up to ten layers. When peche_a_dibuxar is given a peche
' with layers, it binds the first num_materiais buttons to the layer slots, sizes them in
' proportion to each grosor and calls pintar_borde. pintar_borde paints bands from the buttons'
' colours and positions and draws the axes, dimension lines and curves. The curve values come from
' valores_graficas, which fills shared per-layer arrays from the outdoor conditions in
' Temperatura_e_Presion, the interior values from Ponher_Temperaturas and Hr_int, and each layer's
' grosor, conductividade and resistividade. The mouse handlers read those arrays to react to
' marked points, and clicks or ir_a_material change the selected layer, redraw and raise
' seleccionar_peche.
Imports Tipos_de_datos

Public Class PanelGraficoPeches

    ''' <summary>
    ''' Raised by every selection change (the ten click handlers, activar_boton through them, and
    ''' ir_a_material) after valores has redrawn and before seleccionado reshapes the buttons, so a
    ''' handler sees the new materialSeleccionado but the old button sizes.
    ''' </summary>
    Public Event seleccionar_peche()
    ''' <summary>
    ''' Holds the CreateGraphics surface only while one pintar_borde call runs, which creates and
    ''' disposes it; what is drawn on it is not kept by the control, so a repaint clears it until
    ''' pintar_borde runs again.
    ''' </summary>
    Dim gg As Graphics
    ''' <summary>
    ''' One-based index of the selected layer; code reads slot materialSeleccionado - 1, so values
    ''' outside 1 to 10 make valores and seleccionado throw.
    ''' </summary>
    Public materialSeleccionado As Integer = 1
    ''' <summary>
    ''' Copied from materialSeleccionado just before every selection change.
    ''' </summary>
    Public materialSeleccionadoAnterior As Integer = 1
    ''' <summary>
    ''' Chooses what pintar_borde draws: temperatura gives degree labels, Presion gives pascal
    ''' labels plus the pressure curves and boundary stubs, and any other value gets neither labels
    ''' nor curves. The constructor and the Load handler both set Presion.
    ''' </summary>
    Dim _unidadeTermica As Enumerados.unidades_termicas
    ''' <summary>
    ''' Te, Ti, Te_sup and Ti_sup are filled by pintar_borde on each non-empty draw; calcula_temp
    ''' and valores_graficas read Te and Ti, so their results follow the last draw.
    ''' </summary>
    Public Te_sup As Double
    Public Te As Double
    Public Ti As Double
    Public Ti_sup As Double
    Public dHumedad_ext As Double = 0.95
    Public dHumedad_int As Double = 0.75

    ''' <summary>
    ''' Set False only by peche_a_dibuxar receiving a peche that is not vacio and has at least one
    ''' layer, or directly through PanelVacio; while True, pintar_borde, pintar_mat and
    ''' textur_inicio return without doing anything, and vaciar_panel sets it back.
    ''' </summary>
    Private _panel_vacio As Boolean = True
    Private tamaño As Integer
    ''' <summary>
    ''' Layer data for the drawing: materiais has ten slots, slot w - 1 bound to WinButton_w, and
    ''' each slot carries its button, whose Left, Width and BackColor also serve as the layer's
    ''' geometry and fill colour in pintar_borde.
    ''' </summary>
    Dim _peche_a_dibuxar As Estructuras.peche
    ''' <summary>
    ''' Outdoor conditions; valores_graficas overwrites P_localidad with P_Sat_localidad *
    ''' Hr_localidad / 100 each time it runs, so after a non-empty draw the getter returns that
    ''' computed vapour pressure rather than the value assigned.
    ''' </summary>
    Dim _Temp_e_Pres_e_Altura As Estructuras.temperatura_presion_localidad

    'Variables para condensacións --> presion_e_presionSat()
    Dim Temp_exterior As Double
    ''' <summary>
    ''' Temp_interior starts at 20, is replaced by Ponher_Temperaturas and is copied into Ti by
    ''' pintar_borde. P_sat_Interior stays 0 until Ponher_Temperaturas runs, so before that
    ''' P_Interior, the interior end of the pressure profile, is 0.
    ''' </summary>
    Dim Temp_interior As Double
    Dim Hr_interior As Double
    Dim Hr_exterior As Double
    Dim P_sat_Interior As Double
    Dim P_sat_exterior As Double
    Dim P_Interior As Double
    Dim P_exterior As Double
    ''' <summary>
    ''' Per-layer results of valores_graficas, each sized to num_materiais; entry i is the value at
    ''' the right-hand face of layer i. pintar_borde and both mouse handlers read them, so they hold
    ''' whatever the last draw computed.
    ''' </summary>
    Dim array_temperaturas() As Double
    Dim array_presions() As Double
    Dim array_presions_sat() As Double

    ''' <summary>
    ''' Setting this does not redraw; the new T_localidad, P_localidad, P_Sat_localidad and
    ''' Hr_localidad take effect on the next pintar_borde.
    ''' </summary>
    Public Property Temperatura_e_Presion() As Estructuras.temperatura_presion_localidad
        Get
            Return _Temp_e_Pres_e_Altura
        End Get
        Set(ByVal Value As Estructuras.temperatura_presion_localidad)
            _Temp_e_Pres_e_Altura = Value
        End Set
    End Property

    ''' <summary>
    ''' Sets the emptiness flag directly, without redrawing or touching the buttons; vaciar_panel
    ''' also hides the buttons and refreshes.
    ''' </summary>
    Public Property PanelVacio() As Boolean
        Get
            Return _panel_vacio
        End Get
        Set(ByVal Value As Boolean)
            _panel_vacio = Value
        End Set
    End Property

    ' Descripción: Retorna o manda a control qué tipo (kPa, ºC, ºF, compuesto)
    '   de gráfica
    ' Fecha: 15-01-2008
    Public Property UnidadeTermica() As Enumerados.unidades_termicas
        Get
            Return _unidadeTermica
        End Get
        Set(ByVal Value As Enumerados.unidades_termicas)
            _unidadeTermica = Value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a peche with layers binds the buttons, sizes them and redraws, in that order:
    ''' asociar_botones_a_peche resets each width to 50, pintar_mat then sets the proportional
    ''' widths and Lefts, and pintar_borde reads those positions. A vacio peche or one with
    ''' num_materiais of 0 only marks the panel empty; nothing on screen is cleared.
    ''' </summary>
    Public Property peche_a_dibuxar() As Estructuras.peche
        Get
            Return _peche_a_dibuxar
        End Get
        Set(ByVal Value As Estructuras.peche)
            _peche_a_dibuxar = Value
            If Not _peche_a_dibuxar.vacio Then
                If _peche_a_dibuxar.num_materiais > 0 Then
                    ' Hay datos en el peche
                    _panel_vacio = False
                    Me.asociar_botones_a_peche()
                    Me.pintar_mat()
                    Me.pintar_borde()
                Else
                    _panel_vacio = True
                End If
            Else
                _panel_vacio = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Interior relative humidity in percent; valores_graficas divides it by 100, so 60 gives
    ''' P_Interior = 0.6 * P_sat_Interior. Setting it does not redraw.
    ''' </summary>
    Public Property Hr_int() As Double
        Get
            Return Hr_interior
        End Get
        Set(ByVal Value As Double)
            Hr_interior = Value
        End Set
    End Property

    ''' <summary>
    ''' Builds the ten buttons, lays them out in a row of 50-pixel slots starting at x = 52 and
    ''' gives the peche ten hidden default layers. Because the panel starts empty, the pintar_borde,
    ''' pintar_mat and textur_inicio calls at the end return at once.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.Size = New System.Drawing.Size(620, 420)
        Me.BackColor = Color.White

        Dim BtnName As String
        ' Carga los botones del control + los mete en una colección
        inicializar_botones()

        ' Inicializa el peche... a nada
        With _peche_a_dibuxar
            .nome = ""
            ' Kc starts at 0, so every temperature step in valores_graficas is 0 and all layer
            ' temperatures equal the outdoor temperature until a Kc is supplied.
            .He = 0.11
            .Hi = 0.11
            .Kc = 0.0
            .num_materiais = 0
        End With
        ' Ten slots, indices 0 to 9, one per WinButton; every other method reaches button w
        ' through slot w - 1.
        ReDim _peche_a_dibuxar.materiais(9)
        Dim count_button As Integer = Me.Controls.Count
        Dim i As Integer
        Temp_exterior = 5
        Temp_interior = 20
        UnidadeTermica = Enumerados.unidades_termicas.Presion
        ' Matches buttons by exact name, so WinButton_1 never matches WinButton_10, and the order
        ' of Me.Controls does not matter.
        For i = 0 To count_button - 1
            BtnName = Me.Controls(i).Name
            For w As Integer = 1 To 10
                If BtnName = "WinButton_" & w Then
                    _peche_a_dibuxar.materiais(w - 1).boton = Me.Controls(i)
                    ' Inicializa un material (evitar probelmas con el peche de comprobación)
                    _peche_a_dibuxar.materiais(w - 1).grosor = 10
                    _peche_a_dibuxar.materiais(w - 1).conductividade = 1
                    ' An empty resistividade reads as 0 through obten_doble, so a peche still
                    ' holding these defaults makes valores_graficas return True at its first
                    ' layer, and pintar_borde then draws no pressure curves.
                    _peche_a_dibuxar.materiais(w - 1).resistividade = ""
                    _peche_a_dibuxar.materiais(w - 1).boton.Visible = False
                    _peche_a_dibuxar.materiais(w - 1).boton.Height = 57
                    _peche_a_dibuxar.materiais(w - 1).boton.Width = 50
                    _peche_a_dibuxar.materiais(w - 1).boton.Top = 292

                    _peche_a_dibuxar.materiais(w - 1).nom_control = BtnName
                    _peche_a_dibuxar.materiais(w - 1).modificado = True

                End If
            Next
        Next

        ' Los coloca uno tras otro, a peito non són boni o sistema, xogarémo non meu --> Esta parte o atoparemos
        _peche_a_dibuxar.materiais(0).boton.Left = 52 ' '+2, para que no borde tenga en el 0

        ' Chains each button to the right edge of the previous one: with widths of 50 the Lefts
        ' run 52, 102, ... 502, and the tenth ends at 552, the right edge of the frame drawn by
        ' pintar_borde.
        For w As Integer = 1 To 9
            _peche_a_dibuxar.materiais(w).boton.Left = _
                _peche_a_dibuxar.materiais(w - 1).boton.Left + _
                _peche_a_dibuxar.materiais(w - 1).boton.Width
        Next

        Me.materialSeleccionado = 1
        Me.WinButton_1.Left = 52

        Me.pintar_borde()
        Me.pintar_mat()
        Me.textur_inicio()

    End Sub

    ''' <summary>
    ''' Sets cursor, flat style, font, names and tab order for the ten buttons and adds them to
    ''' Me.Controls. The names must stay WinButton_1 to WinButton_10 because the constructor,
    ''' setNumeroDeMateriales and asociar_botones_a_peche find the buttons by name; the Location and
    ''' Size given here are overwritten by the constructor's layout.
    ''' </summary>
    Private Sub inicializar_botones()
        '
        'WinButton_1
        '
        Me.WinButton_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_1.Location = New System.Drawing.Point(80, 156)
        Me.WinButton_1.Name = "WinButton_1"
        Me.WinButton_1.Size = New System.Drawing.Size(32, 176)
        Me.WinButton_1.TabIndex = 10
        Me.WinButton_1.TabStop = False
        Me.WinButton_1.Enabled = True
        '
        'WinButton_2
        '
        Me.WinButton_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_2.Location = New System.Drawing.Point(120, 156)
        Me.WinButton_2.Name = "WinButton_2"
        Me.WinButton_2.Size = New System.Drawing.Size(32, 176)
        Me.WinButton_2.TabIndex = 11
        Me.WinButton_2.TabStop = False
        '
        'WinButton_3
        '
        Me.WinButton_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_3.Location = New System.Drawing.Point(160, 156)
        Me.WinButton_3.Name = "WinButton_3"
        Me.WinButton_3.Size = New System.Drawing.Size(40, 176)
        Me.WinButton_3.TabIndex = 12
        Me.WinButton_3.TabStop = False
        '
        'WinButton_4
        '
        Me.WinButton_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_4.Location = New System.Drawing.Point(208, 156)
        Me.WinButton_4.Name = "WinButton_4"
        Me.WinButton_4.Size = New System.Drawing.Size(32, 176)
        Me.WinButton_4.TabIndex = 13
        Me.WinButton_4.TabStop = False
        '
        'WinButton_5
        '
        Me.WinButton_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_5.Location = New System.Drawing.Point(256, 156)
        Me.WinButton_5.Name = "WinButton_5"
        Me.WinButton_5.Size = New System.Drawing.Size(32, 176)
        Me.WinButton_5.TabIndex = 14
        Me.WinButton_5.TabStop = False
        '
        'WinButton_6
        '
        Me.WinButton_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_6.Location = New System.Drawing.Point(304, 156)
        Me.WinButton_6.Name = "WinButton_6"
        Me.WinButton_6.Size = New System.Drawing.Size(32, 176)
        Me.WinButton_6.TabIndex = 15
        Me.WinButton_6.TabStop = False
        '
        'WinButton_7
        '
        Me.WinButton_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_7.Location = New System.Drawing.Point(344, 156)
        Me.WinButton_7.Name = "WinButton_7"
        Me.WinButton_7.Size = New System.Drawing.Size(40, 176)
        Me.WinButton_7.TabIndex = 16
        Me.WinButton_7.TabStop = False
        '
        'WinButton_8
        '
        Me.WinButton_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_8.Location = New System.Drawing.Point(392, 156)
        Me.WinButton_8.Name = "WinButton_8"
        Me.WinButton_8.Size = New System.Drawing.Size(32, 176)
        Me.WinButton_8.TabIndex = 17
        Me.WinButton_8.TabStop = False
        '
        'WinButton_9
        '
        Me.WinButton_9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_9.Location = New System.Drawing.Point(432, 156)
        Me.WinButton_9.Name = "WinButton_9"
        Me.WinButton_9.Size = New System.Drawing.Size(32, 176)
        Me.WinButton_9.TabIndex = 18
        Me.WinButton_9.TabStop = False
        '
        'WinButton_10
        '
        Me.WinButton_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinButton_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton_10.Location = New System.Drawing.Point(520, 156)
        Me.WinButton_10.Name = "WinButton_10"
        Me.WinButton_10.Size = New System.Drawing.Size(24, 176)
        Me.WinButton_10.TabIndex = 19
        Me.WinButton_10.TabStop = False
        ' Asócianse os botóns
        Me.Controls.Add(WinButton_1)
        Me.Controls.Add(WinButton_2)
        Me.Controls.Add(WinButton_3)
        Me.Controls.Add(WinButton_4)
        Me.Controls.Add(WinButton_5)
        Me.Controls.Add(WinButton_6)
        Me.Controls.Add(WinButton_7)
        Me.Controls.Add(WinButton_8)
        Me.Controls.Add(WinButton_9)
        Me.Controls.Add(WinButton_10)
    End Sub

    ''' <summary>
    ''' Redraws the whole diagram when the panel is not empty: frame, axis labels for the current
    ''' unit, total and selected thickness labels and layer bands in each button's colour. When
    ''' valores_graficas returns False, it also draws the pressure curves and condensation markers.
    ''' The bands span y 52 to 291, and y = 291 stands for 0.
    ''' </summary>
    Public Sub pintar_borde()
        ' paneis
        '    bord: 385 --> ta cara abixo
        Dim color_bord As System.Drawing.Pen
        Dim color_cota_material As System.Drawing.Pen
        Dim color_cota_peche As System.Drawing.Pen
        Dim color_grafica_volumen As System.Drawing.Pen
        Dim color_grafica_presion As System.Drawing.Pen
        Dim color_grafica_presion_Sat As System.Drawing.Pen

        Dim grosor_acumulado As Double

        If Not Me._panel_vacio Then
            color_bord = New System.Drawing.Pen(Color.Blue, 2)
            color_cota_material = New System.Drawing.Pen(Color.LightSteelBlue, 2)
            color_cota_peche = New System.Drawing.Pen(Color.Black, 2)
            color_grafica_volumen = New System.Drawing.Pen(Color.Orange, 2)
            color_grafica_presion = New System.Drawing.Pen(Color.Red, 2)
            color_grafica_presion_Sat = New System.Drawing.Pen(Color.Blue, 2)

            Dim temperaturas(10) As Double
            Dim presions(10) As Double

            ' Te and Ti are kept in fields for calcula_temp and valores_graficas. With Te 5, Ti
            ' 20, Kc 0.5 and He = Hi = 0.11, Te_sup = 5 + 0.825 = 5.825 and Ti_sup = 20 - 0.825 =
            ' 19.175.
            Te = Me.Temperatura_e_Presion.T_localidad
            Ti = Me.Temp_interior
            ' Tea = temp sup cartara + interiror
            Te_sup = Te - _peche_a_dibuxar.Kc * _peche_a_dibuxar.He * (Te - Ti)
            Ti_sup = Ti - _peche_a_dibuxar.Kc * _peche_a_dibuxar.Hi * (Ti - Te)

            Dim nummat As Integer
            Dim material_anterior As Integer
            Dim kk As Integer
            Dim temp_anterior As Integer
            Dim temp_Sat As Integer
            Dim valor_double As Double
            Dim p_sat As Double
            Dim pres As Double
            Dim pres_Sat As Double
            Dim i As Integer, pos_y As Integer

            ' Clearing to white also wipes the bands from any previous draw, so every call
            ' repaints everything below.
            gg = Me.CreateGraphics
            gg.Clear(Color.White)
            ' Bord
            gg.FillRectangle(New System.Drawing.SolidBrush(Color.White), New System.Drawing.Rectangle(52, 52, 498, 298))
            ' The 3-pixel blue frame is overdrawn by a 1-pixel white one on the same rectangle,
            ' which leaves two thin blue lines, one pixel either side of the white one.
            gg.DrawRectangle(New System.Drawing.Pen(Color.Blue, 3), New System.Drawing.Rectangle(50, 50, 502, 300))
            gg.DrawRectangle(New System.Drawing.Pen(Color.White, 1), New System.Drawing.Rectangle(50, 50, 502, 300))

            '-------------------------------------------
            ' Pinta as cotas do material
            '-------------------------------------------

            gg.DrawLine(color_bord, 50, 385, 552, 385)
            ' Vertical scale shared by both axis modes and by the mouse handlers: 4000 Pa *
            ' 0.05975 = 239 pixels, exactly the height from y 291 up to y 52, so the pressure axis
            ' runs from 0 to 4000 Pa.
            Dim pixels_Pa As Double = 0.05975 ' --> cada Pa ten estes pixels

            If Me._unidadeTermica = Enumerados.unidades_termicas.temperatura Then
                ' Cota --> Carpeteria
                gg.DrawLine(color_cota_material, 35, 52, 40, 52)
                gg.DrawLine(color_cota_material, 35, 291, 40, 291)
                gg.DrawLine(color_cota_material, 40, 52, 40, 291)
                pixels_Pa = 0.05975
                ' Seven ticks at i * 29.875 pixels, rounded to 30, 60, 90, 120, 149, 179 and 209
                ' below y 52, so each step is 500 Pa in pressure mode and 5 ºC in temperature
                ' mode.
                For i = 1 To 7
                    pos_y = System.Math.Round(i * pixels_Pa * 500)

                    gg.DrawLine(color_cota_material, 35, 52 + pos_y, 40, 52 + pos_y)
                Next
                ' In this branch pos_y is Round(29.875) = 30, so the labels step by 60 px, that is
                ' 10 ºC each, matching every second tick.
                pos_y = System.Math.Round(pixels_Pa * 500)
                gg.DrawString(" 30 ºC", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 47)
                gg.DrawString(" 20 ºC", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 47 + pos_y * 2)
                gg.DrawString(" 10 ºC", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 47 + pos_y * 4)
                gg.DrawString("  0 ºC", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 47 + pos_y * 6)
                gg.DrawString("-10 ºC", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 286)
            ElseIf Me._unidadeTermica = Enumerados.unidades_termicas.Presion Then
                ' Cota --> Carpeteria
                gg.DrawLine(color_cota_material, 35, 52, 40, 52)
                gg.DrawLine(color_cota_material, 35, 291, 40, 291)
                gg.DrawLine(color_cota_material, 40, 52, 40, 291)
                pixels_Pa = 0.05975
                For i = 1 To 7
                    pos_y = System.Math.Round(i * pixels_Pa * 500)

                    gg.DrawLine(color_cota_material, 35, 52 + pos_y, 40, 52 + pos_y)
                Next
                pos_y = System.Math.Round(pixels_Pa * 500)
                ' Labels sit 5 pixels above the tick they name (47 = 52 - 5), and the bottom label
                ' at 286 sits five above the zero line at 291.
                gg.DrawString(" 4000 Pa", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 47)
                gg.DrawString(" 3000 Pa", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 47 + pos_y * 2)
                gg.DrawString(" 2000 Pa", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 47 + pos_y * 4)
                gg.DrawString(" 1000 Pa", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 47 + pos_y * 6)
                gg.DrawString("  0 Pa", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 5, 286)
            End If
            ' Cota --> Ancho del peche
            For i = 1 To _peche_a_dibuxar.num_materiais
                ' Only the layers in use are summed; the total is printed in cm under the diagram.
                grosor_acumulado = grosor_acumulado + _peche_a_dibuxar.materiais(i - 1).grosor
            Next
            ' Cota --> Dimension alto del material
            gg.DrawString(grosor_acumulado.ToString & " cm", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), 300, 390)

            ' Las 4 lineitas
            gg.DrawLine(color_bord, 50, 375, 50, 390)
            ' Each end of the overall dimension line gets a vertical mark and a slash between y
            ' 375 and 390.
            gg.DrawLine(color_bord, 45, 390, 55, 375)

            gg.DrawLine(color_bord, 552, 375, 552, 390)
            gg.DrawLine(color_bord, 547, 390, 557, 375)

            gg.DrawLine(color_bord, 50, 365, 552, 365) ' linea horizontal

            gg.DrawLine(color_bord, 50, 355, 50, 375)
            gg.DrawLine(color_bord, 552, 355, 552, 375)

            ' Keeps the selection inside the layers in use before it is used as an index below;
            ' for example, 7 becomes 4 for a four-layer peche.
            If _peche_a_dibuxar.num_materiais < Me.materialSeleccionado Then
                Me.materialSeleccionado = _peche_a_dibuxar.num_materiais
            End If
            ' Separators go at the inner boundaries only, the right edges of layers 1 to
            ' num_materiais - 1; the outer edges at 50 and 552 were drawn above.
            For i = 1 To _peche_a_dibuxar.num_materiais - 1
                kk = _peche_a_dibuxar.materiais(i - 1).boton.Left + _peche_a_dibuxar.materiais(i - 1).boton.Width

                gg.DrawLine(color_bord, kk, 355, kk, 375)
            Next

            For i = 0 To _peche_a_dibuxar.num_materiais - 1
                ' Bands take their x range and colour from the bound button, so pintar_mat or
                ' asociar_botones_a_peche must have placed and coloured the buttons first.
                gg.FillRectangle(New System.Drawing.SolidBrush(_peche_a_dibuxar.materiais(i).boton.BackColor), New System.Drawing.Rectangle(_peche_a_dibuxar.materiais(i).boton.Left, 52, _peche_a_dibuxar.materiais(i).boton.Width, 239)) ' bord.width
            Next

            ' Dimension ancho del material
            Dim mitaMaterial As Integer
            Try
                ' The label starts a third of the way into the selected layer because \ binds
                ' tighter than +: Left 102 and Width 60 give 102 + 20 = 122. If the lookup throws,
                ' the label goes to x 0.
                mitaMaterial = _peche_a_dibuxar.materiais(Me.materialSeleccionado - 1).boton.Left + _peche_a_dibuxar.materiais(Me.materialSeleccionado - 1).boton.Width \ 3
            Catch ex As Exception
                mitaMaterial = 0
            End Try
            gg.DrawString(CStr(_peche_a_dibuxar.materiais(Me.materialSeleccionado - 1).grosor) & " cm", New System.Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.DarkBlue), mitaMaterial, 370)

            '============================================
            ' Calculamos valores para as gráficas
            '============================================
            If Not Me.valores_graficas() Then
                ' Segment i runs from the value at the layer's left face to the layer's own result
                ' at its right face. For the first layer the left value is the outdoor P_localidad
                ' and P_Sat_localidad; for the others it is the previous layer's result.
                For i = 0 To (_peche_a_dibuxar.num_materiais - 1)
                    ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ' Xeramos as presións accedendo á array xeral
                    ' e o lugar onde se x. Para facer electo tremendo do grep
                    If i = 0 Then
                        valor_double = Me.Temperatura_e_Presion.P_localidad
                        p_sat = Me.Temperatura_e_Presion.P_Sat_localidad
                    Else
                        valor_double = array_presions(i - 1)
                        p_sat = array_presions_sat(i - 1)
                    End If

                    pres = array_presions(i)
                    pres_Sat = array_presions_sat(i)

                    ' Pixel heights above the y = 291 baseline: 800 Pa gives Round(47.8) = 48,
                    ' drawn at y 243. temp_anterior and temp_Sat hold saturation-pressure heights,
                    ' not temperatures.
                    material_anterior = System.Math.Round(valor_double * pixels_Pa)
                    nummat = System.Math.Round(pres * pixels_Pa)
                    temp_anterior = System.Math.Round(p_sat * pixels_Pa)
                    temp_Sat = System.Math.Round(pres_Sat * pixels_Pa)


                    ' Nothing is drawn here in temperatura mode. In Presion mode the black pen
                    ' color_cota_peche draws vapour pressure and the orange pen
                    ' color_grafica_volumen draws saturation pressure.
                    If Me.UnidadeTermica = Enumerados.unidades_termicas.temperatura Then

                    ElseIf Me.UnidadeTermica = Enumerados.unidades_termicas.Presion Then
                        ' Pinta as gráficas de presión (e a de saturación)
                        gg.DrawLine(color_cota_peche, _
                            _peche_a_dibuxar.materiais(i).boton.Left, 291 - material_anterior, _
                            _peche_a_dibuxar.materiais(i).boton.Width + _peche_a_dibuxar.materiais(i).boton.Left, 291 - nummat)

                        gg.DrawLine(color_grafica_volumen, _
                            _peche_a_dibuxar.materiais(i).boton.Left, 291 - temp_anterior, _
                            _peche_a_dibuxar.materiais(i).boton.Width + _peche_a_dibuxar.materiais(i).boton.Left, 291 - temp_Sat)
                    End If
                Next
                ' Si condensa pinta un puntito
                For i = 0 To _peche_a_dibuxar.num_materiais - 1
                    ' Markers are drawn in both unit modes, at each layer's right face and at its
                    ' vapour-pressure height, wherever comproba_condensacions reports
                    ' condensation; pos_y holds an x coordinate here, and the mouse handlers test
                    ' the same points.
                    pos_y = _peche_a_dibuxar.materiais(i).boton.Width + _peche_a_dibuxar.materiais(i).boton.Left
                    pres = array_presions(i)
                    pres_Sat = array_presions_sat(i)
                    nummat = System.Math.Round(pres * pixels_Pa)
                    If comproba_condensacions(pres, pres_Sat) Then
                        gg.DrawEllipse(color_grafica_presion_Sat, pos_y - 5, 291 - nummat - 5, 10, 10)
                        gg.FillEllipse(New SolidBrush(Color.Red), pos_y - 4, 291 - nummat - 4, 8, 8)
                    End If
                Next

                ' Pinta a función da grafica de temperatura
                If UnidadeTermica = Enumerados.unidades_termicas.temperatura Then

                ElseIf UnidadeTermica = Enumerados.unidades_termicas.Presion Then
                    'Pintar as gráficas perfeitamente, que para iso fixantes,... (ya, ya vale, ya)
                    Dim p_vapor_ext As Double
                    Dim p_vapor_int As Double
                    Dim dHumedadExterior As Double
                    Dim dHumedadInterior As Double
                    dHumedadExterior = p_vapor_ext / dHumedad_ext
                    dHumedadInterior = p_vapor_int / dHumedad_int
                    Dim py As Integer
                    Dim py_exterior As Integer
                    ' Short level stubs outside the frame: the left one shows the outdoor vapour
                    ' pressure that valores_graficas has just written into P_localidad, and the
                    ' right one shows P_Interior.
                    py_exterior = System.Math.Round(_Temp_e_Pres_e_Altura.P_localidad * pixels_Pa)
                    py = System.Math.Round(P_Interior * pixels_Pa)

                    gg.DrawLine(color_cota_peche, 10, 291 - py_exterior, 50, 291 - py_exterior)
                    gg.DrawLine(color_cota_peche, 550, 291 - py, 590, 291 - py)
                End If
            End If
            ' Pens and the Graphics are released at the end of every non-empty draw, so gg is not
            ' usable outside this method.
            color_bord.Dispose()
            color_cota_material.Dispose()
            color_cota_peche.Dispose()
            color_grafica_volumen.Dispose()
            color_grafica_presion.Dispose()
            color_grafica_presion_Sat.Dispose()
            gg.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when both pressures are positive and the vapour pressure is at or above
    ''' saturation, for example 1200 against 1100 Pa. A zero or negative value in either one takes
    ''' the empty branch, and the function returns its default, False, so 0 entries never count as
    ''' condensation.
    ''' </summary>
    Private Function comproba_condensacions(ByVal valor_P As Double, ByVal valor_Psat As Double) As Boolean
        If valor_P > 0 And valor_Psat > 0 Then
            If valor_P >= valor_Psat Then
                Return True
            Else
                Return False
            End If
        Else
            ' NADA
        End If
    End Function

    ''' <summary>
    ''' Returns True only when some layer's resistividade reads as 0, and stops there. The remaining
    ''' vapour pressures stay 0, and pintar_borde then skips every curve and marker. A False result
    ''' means all layers in use were filled.
    ''' </summary>
    Private Function valores_graficas()
        Dim incurre_en_condensacion As Boolean

        Dim num_materiales As Integer
        ' Sizes come from num_materiais, so only the layers in use take part in the temperatures,
        ' the resistance sum and the pressures.
        num_materiales = peche_a_dibuxar.num_materiais

        ' Each call replaces the three shared arrays, so the mouse handlers always see the profile
        ' from the last draw.
        ReDim array_temperaturas(num_materiales - 1)
        ReDim array_presions(num_materiales - 1)
        ReDim array_presions_sat(num_materiales - 1)


        Dim T_apart_sup_ext, T_apart_sup_Int As Double
        ' Ti is the value pintar_borde stored just before calling, that is, Temp_interior.
        Dim Temperatura_superficial_interior As Double = Ti

        ' Sacar temperatura
        T_apart_sup_ext = Temperatura_e_Presion.T_localidad + (peche_a_dibuxar.He * peche_a_dibuxar.Kc) * (Temperatura_superficial_interior - Temperatura_e_Presion.T_localidad)
        ' Temperatures go from outside inwards. They start from the outdoor temperature plus the
        ' exterior share He * Kc of the total difference, and each layer then adds (grosor / 100 /
        ' conductividade) * Kc of it, with grosor in cm. With 5 and 20 degrees, Kc 0.5 and He
        ' 0.11, the face is at 5.825; a 10 cm layer of conductividade 1 adds 0.1 * 0.5 * 15 =
        ' 0.75, giving 6.575.
        For i As Integer = 0 To array_temperaturas.Length - 1
            If i = 0 Then
                array_temperaturas(i) = T_apart_sup_ext + (peche_a_dibuxar.materiais(i).grosor / 100 / peche_a_dibuxar.materiais(i).conductividade * peche_a_dibuxar.Kc) * (Temperatura_superficial_interior - Temperatura_e_Presion.T_localidad)
            Else
                array_temperaturas(i) = array_temperaturas(i - 1) + _
                    ((peche_a_dibuxar.materiais(i).grosor / 100) / peche_a_dibuxar.materiais(i).conductividade * peche_a_dibuxar.Kc) * (Temperatura_superficial_interior - Temperatura_e_Presion.T_localidad)
            End If
        Next
        ' When He, the layer terms grosor / 100 / conductividade and Hi add up to 1 / Kc, this
        ' lands exactly on Ti.
        T_apart_sup_Int = array_temperaturas(array_temperaturas.Length - 1) + (peche_a_dibuxar.Hi * peche_a_dibuxar.Kc) * (Temperatura_superficial_interior - Temperatura_e_Presion.T_localidad)


        ' Each face's saturation pressure comes from its own temperature, so a colder face has a
        ' lower limit; 20 degrees gives about 2337 Pa.
        For i As Integer = 0 To array_temperaturas.Length - 1
            ' Sacar Sat
            array_presions_sat(i) = pasar_Temp_a_presionSat(array_temperaturas(i))
        Next


        Dim sumatoria_resi_por_grosor As Double = 0
        Dim grosor As Double = 0
        Dim resistividad As Double = 0

        Dim i_aux As Integer

        ' Denominator for the pressure shares: the sum over the layers in use of resistividade *
        ' grosor / 100, both read through obten_doble, so an empty or unreadable value counts as
        ' 0.
        For i_aux = 0 To num_materiales - 1
            resistividad = obten_doble(peche_a_dibuxar.materiais(i_aux).resistividade)
            grosor = obten_doble(peche_a_dibuxar.materiais(i_aux).grosor)
            sumatoria_resi_por_grosor = sumatoria_resi_por_grosor + resistividad * grosor / 100
        Next

        ' Outdoor vapour pressure from the outdoor saturation pressure and the humidity in
        ' percent; 1000 Pa at 80 gives 800 Pa. It is written into the stored conditions, not a
        ' local.
        _Temp_e_Pres_e_Altura.P_localidad = Temperatura_e_Presion.P_Sat_localidad * Temperatura_e_Presion.Hr_localidad / 100
        ' Interior end of the profile; it stays 0 until Ponher_Temperaturas has set
        ' P_sat_Interior.
        P_Interior = P_sat_Interior * Hr_interior / 100

        incurre_en_condensacion = False
        For i As Integer = 0 To num_materiales - 1
            grosor = obten_doble(peche_a_dibuxar.materiais(i).grosor)

            resistividad = obten_doble(peche_a_dibuxar.materiais(i).resistividade)
            ' A layer whose resistividade reads 0 stops the loop, and the function returns True;
            ' entries from that layer onward stay 0.
            If resistividad = 0 Then
                incurre_en_condensacion = True
                Exit For
            Else
                If i = 0 Then
                    ' Each layer takes a share of the total pressure drop in proportion to its
                    ' grosor/100 * resistividade over the sum of all layers in use. With every layer
                    ' counted, the last entry reaches P_Interior. Two layers of equal product each
                    ' take half the drop.
                    array_presions(i) = _Temp_e_Pres_e_Altura.P_localidad + (((grosor / 100) * resistividad) / sumatoria_resi_por_grosor) * (P_Interior - _Temp_e_Pres_e_Altura.P_localidad)
                Else
                    ' Worked case: layers of 10 cm at 50 and 5 cm at 20 give products 5 and 1, sum
                    ' 6. Going from 700 to 1400 Pa, the first face reaches 700 + 5/6 * 700 =
                    ' 1283.3 and the second 1400.
                    array_presions(i) = array_presions(i - 1) + (((grosor / 100) * resistividad) / sumatoria_resi_por_grosor) * (P_Interior - _Temp_e_Pres_e_Altura.P_localidad)
                End If
            End If
        Next
        Return incurre_en_condensacion
    End Function

    ''' <summary>
    ''' Stores the temperatures and outdoor humidity and computes both saturation pressures, without
    ''' redrawing. pintar_borde takes the outdoor temperature from Temperatura_e_Presion, not from
    ''' T_ext; from this call, only T_int and the interior saturation pressure reach the diagram.
    ''' </summary>
    Public Sub Ponher_Temperaturas(ByVal T_ext As Double, ByVal T_int As Double, ByVal Hr_ext As Double)
        Temp_exterior = T_ext
        Temp_interior = T_int
        Hr_exterior = Hr_ext
        P_sat_exterior = pasar_Temp_a_presionSat(Temp_exterior)
        P_sat_Interior = pasar_Temp_a_presionSat(Temp_interior)
    End Sub

    ' Pone as texturas iniciais nos botóns
    Public Sub textur_inicio()
        ' -->Pon os colory non debuxo
        If Not Me._panel_vacio Then
            ' Fixed shades go from light to dark to light across buttons 1 to 9, with 10 mid-tone.
            ' asociar_botones_a_peche calls this first and then replaces the colour of each in-use
            ' layer that is not vacio with that layer's cor.
            WinButton_1.BackColor = Color.FromArgb(226, 236, 242)
            WinButton_2.BackColor = Color.FromArgb(181, 200, 212)
            WinButton_3.BackColor = Color.FromArgb(136, 164, 184)
            WinButton_4.BackColor = Color.FromArgb(91, 128, 152)
            WinButton_5.BackColor = Color.FromArgb(46, 92, 122)
            WinButton_6.BackColor = Color.FromArgb(91, 128, 152)
            WinButton_7.BackColor = Color.FromArgb(136, 164, 184)
            WinButton_8.BackColor = Color.FromArgb(181, 200, 212)
            WinButton_9.BackColor = Color.FromArgb(226, 236, 242)
            WinButton_10.BackColor = Color.FromArgb(181, 200, 212)
        End If
    End Sub

    ''' <summary>
    ''' Each click handler follows the same order: remember the old selection, set the new one,
    ''' redraw through valores, raise seleccionar_peche, then reshape the buttons with seleccionado.
    ''' Only the index differs between the ten.
    ''' </summary>
    Private Sub WinButton_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_1.Click
        'Fai cambios da nova
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        Me.materialSeleccionado = 1
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub
    Private Sub WinButton_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_2.Click
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        'Fai cambios da nova
        Me.materialSeleccionado = 2
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub

    Private Sub WinButton_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_3.Click
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        'Fai cambios da nova
        Me.materialSeleccionado = 3
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub

    Private Sub WinButton_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_4.Click
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        'Fai cambios da nova
        Me.materialSeleccionado = 4
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub

    Private Sub WinButton_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_5.Click
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        'Fai cambios da nova
        Me.materialSeleccionado = 5
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub

    Private Sub WinButton_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_6.Click
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        'Fai cambios da nova
        Me.materialSeleccionado = 6
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub

    Private Sub WinButton_7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_7.Click
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        'Fai cambios da nova
        Me.materialSeleccionado = 7
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub

    Private Sub WinButton_8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_8.Click
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        'Fai cambios da nova
        Me.materialSeleccionado = 8
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub

    Private Sub WinButton_9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_9.Click
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        'Fai cambios da nova
        Me.materialSeleccionado = 9
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub

    Private Sub WinButton_10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinButton_10.Click
        Me.materialSeleccionadoAnterior = Me.materialSeleccionado
        'Fai cambios da nova
        Me.materialSeleccionado = 10
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(Me.materialSeleccionadoAnterior)
    End Sub


    'Efectos nos botóns
    Private Sub seleccionado(ByVal iant As Integer)
        ' Puts every in-use button back to the resting shape, Top 297 and height 47, then gives
        ' the selected one Top 302 and height 38 so it sits lower and shorter than the rest. The
        ' selected slot is reshaped even when its index is above num_materiais.
        Dim i As Integer

        For i = 1 To _peche_a_dibuxar.num_materiais
            _peche_a_dibuxar.materiais(i - 1).boton.SetBounds(_peche_a_dibuxar.materiais(i - 1).boton.Left, 297, _peche_a_dibuxar.materiais(i - 1).boton.Width, 47)
        Next
        _peche_a_dibuxar.materiais(Me.materialSeleccionado - 1).boton.SetBounds(_peche_a_dibuxar.materiais(Me.materialSeleccionado - 1).boton.Left, 302, _peche_a_dibuxar.materiais(Me.materialSeleccionado - 1).boton.Width, 38)
    End Sub


    ' Descripción: Con el peche definido nas propiedades, calcula as temperaturas
    '   dos cartaras do peche
    ' Retorno: Array
    ' Fecha: 15-01-2008
    Public Function calcula_temp() As Array
        ' Returns Nothing for an empty panel; otherwise an 11-entry array whose first
        ' num_materiais entries are each layer's temperature drop, (Ti - Te) * (grosor / 100 /
        ' conductividade) * Kc, with the rest left at 0. With Ti 20, Te 5, 10 cm, conductividade 1
        ' and Kc 0.5 the drop is 15 * 0.1 * 0.5 = 0.75, the same step valores_graficas adds. Ti
        ' and Te come from the last pintar_borde.
        If Me._panel_vacio Then
            Return Nothing
        Else
            Dim array(10) As Double
            Dim i As Integer

            For i = 0 To Me._peche_a_dibuxar.num_materiais - 1
                array(i) = _
                    (Me.Ti - Me.Te) _
                    * ((Me._peche_a_dibuxar.materiais(i).grosor / 100 _
                     / Me._peche_a_dibuxar.materiais(i).conductividade) _
                     / (1 / Me._peche_a_dibuxar.Kc))
            Next
            Return array
        End If
    End Function

    ' Descripción:  Coloca os botóns para toda a superficie do panel
    '   dependendo da súa anchura e a súa latitude
    Public Sub pintar_mat()
        ' Scales the layers so their widths fill 500 pixels, using the factor 500 / total grosor.
        ' For example, 10, 15 and 25 cm give 10 px per cm, widths 100, 150 and 250 and Lefts 52,
        ' 152 and 302, ending at 552. Widths are rounded to whole pixels, so the last edge can be
        ' a pixel off. The first button's Left is not moved here, and a total of 0 leaves all
        ' buttons as they were.
        If Me._panel_vacio Then
        Else
            Dim i As Integer
            Dim superficie_peche As Double = 0

            For i = 1 To _peche_a_dibuxar.num_materiais
                superficie_peche += _peche_a_dibuxar.materiais(i - 1).grosor
            Next
            If superficie_peche > 0 Then
                ' 500 = dimension en px da superficie de debuxo
                superficie_peche = 500 / superficie_peche
                For i = 1 To _peche_a_dibuxar.num_materiais
                    _peche_a_dibuxar.materiais(i - 1).boton.Text = _peche_a_dibuxar.materiais(i - 1).nome
                    _peche_a_dibuxar.materiais(i - 1).boton.Width = _
                        _peche_a_dibuxar.materiais(i - 1).grosor * superficie_peche
                    If i < peche_a_dibuxar.num_materiais Then
                        _peche_a_dibuxar.materiais(i).boton.Left = _
                            _peche_a_dibuxar.materiais(i - 1).boton.Left + _
                            _peche_a_dibuxar.materiais(i - 1).boton.Width
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts 1 to 10 and ignores anything else. It sets num_materiais, shows buttons 1 to numero,
    ''' hides the rest, rebinds every slot to its button and copies each button's current BackColor
    ''' into the slot's cor. It does not resize, recolour, redraw or change the empty flag.
    ''' </summary>
    Public Sub setNumeroDeMateriales(ByVal numero As Integer)
        If numero > 0 And numero <= 10 Then
            Dim BtnCount As Integer
            Dim BtnName As String
            Dim i As Integer
            Dim w As Integer

            BtnCount = Me.Controls.Count
            _peche_a_dibuxar.num_materiais = numero

            For i = 0 To BtnCount - 1
                BtnName = Me.Controls.Item(i).Name
                For w = 1 To numero
                    If BtnName = "WinButton_" & w Then
                        Me.Controls(i).Visible = True
                        _peche_a_dibuxar.materiais(w - 1).boton = Me.Controls(i)
                        _peche_a_dibuxar.materiais(w - 1).cor = _peche_a_dibuxar.materiais(w - 1).boton.BackColor
                    End If
                Next
                For w = (numero + 1) To 10
                    If BtnName = "WinButton_" & w Then
                        Me.Controls(i).Visible = False
                        _peche_a_dibuxar.materiais(w - 1).boton = Me.Controls(i)
                        _peche_a_dibuxar.materiais(w - 1).cor = _peche_a_dibuxar.materiais(w - 1).boton.BackColor
                    End If
                Next
            Next
        End If
    End Sub

    ' Modificamos esta variable para Visual Basic.Net 2003
    ' O que facemos aquí é capturar todos os datos dende o formulario
    ' Para cada vez que cambiemos de capa para a modificación se salven
    '   o datos do formulario que se modificou en concreto.
    Private Sub valores()
        ' The selected slot's modificado is written back with the value just read, so the peche
        ' data stays as it was; the visible effect is the pintar_borde redraw with the new
        ' selection. materialSeleccionado must already be between 1 and 10, or the slot lookup
        ' throws.
        Dim viu_todos_modificados As Boolean
        Dim mat As Integer

        '-------------------------------------------------------------
        ' Capturamos dende o formulario os datos và
        '     Á func marca todos modificados??
        With Me._peche_a_dibuxar

            mat = Me.materialSeleccionado
            viu_todos_modificados = .materiais(mat - 1).modificado
            .materiais(mat - 1).modificado = viu_todos_modificados
        End With
        pintar_borde()
    End Sub


    ' Descripción: Só asocia botóns a peche. 
    ' En todo caso habería que crear un peche "en bruto"
    Private Sub asociar_botones_a_peche()
        ' Runs from the peche_a_dibuxar setter after the panel has been marked not empty, so
        ' textur_inicio's palette applies. Each in-use button is reset to 50 by 57 at Top 292 and
        ' shown, and pintar_mat sets the real widths right after. A layer that is not vacio pushes
        ' its cor onto the button, while a vacio one takes the palette colour as its cor.
        Dim BtnCount As Integer
        Dim BtnName As String
        Dim i As Integer
        Dim w As Integer
        Dim k As Integer

        ' Axustar dimensión do botón de cores
        BtnCount = Me.Controls.Count
        ' k counts the in-use buttons matched. The scan stops early only when k reaches 0, which
        ' needs all ten slots in use and found; otherwise every control is visited.
        k = 10 ' Esto é para controlar que só pinte os 10 x10 Winbuttons
        Me.textur_inicio()

        For i = 0 To BtnCount - 1
            BtnName = Me.Controls(i).Name
            For w = 1 To _peche_a_dibuxar.num_materiais
                If BtnName = "WinButton_" & w Then
                    _peche_a_dibuxar.materiais(w - 1).boton = Me.Controls(i)

                    _peche_a_dibuxar.materiais(w - 1).boton.Height = 57
                    _peche_a_dibuxar.materiais(w - 1).boton.Width = 50
                    _peche_a_dibuxar.materiais(w - 1).boton.Top = 292
                    _peche_a_dibuxar.materiais(w - 1).boton.Visible = True
                    If Not _peche_a_dibuxar.materiais(w - 1).vacio Then
                        _peche_a_dibuxar.materiais(w - 1).boton.BackColor = peche_a_dibuxar.materiais(w - 1).cor
                    Else
                        _peche_a_dibuxar.materiais(w - 1).cor = _peche_a_dibuxar.materiais(w - 1).boton.BackColor

                    End If

                    _peche_a_dibuxar.materiais(w - 1).nom_control = BtnName
                    k = k - 1
                    Exit For
                End If
            Next
            ' Buttons past num_materiais are hidden, but their slots keep their earlier binding.
            For w = _peche_a_dibuxar.num_materiais + 1 To 10
                If BtnName = "WinButton_" & w Then
                    Me.Controls(i).Visible = False
                    Exit For
                End If
            Next
            ' Por se non existe o número de materials que o botón
            If k = 0 Then Exit For
        Next

    End Sub

    ' Descripción: Activamos as eventos click dos botóns para 
    '   que se modifiquen no momento que inicializamos o formulario
    ' Fecha: 09-10-2006 
    Public Sub activar_boton(ByVal num_boton As Integer)
        ' Runs the matching click handler directly, with all its effects including the event;
        ' numbers outside 1 to 10 do nothing.
        Select Case num_boton
            Case 1
                WinButton_1_Click(Me, New System.EventArgs)
            Case 2
                WinButton_2_Click(Me, New System.EventArgs)
            Case 3
                WinButton_3_Click(Me, New System.EventArgs)
            Case 4
                WinButton_4_Click(Me, New System.EventArgs)
            Case 5
                WinButton_5_Click(Me, New System.EventArgs)
            Case 6
                WinButton_6_Click(Me, New System.EventArgs)
            Case 7
                WinButton_7_Click(Me, New System.EventArgs)
            Case 8
                WinButton_8_Click(Me, New System.EventArgs)
            Case 9
                WinButton_9_Click(Me, New System.EventArgs)
            Case 10
                WinButton_10_Click(Me, New System.EventArgs)
        End Select
    End Sub

    Public Sub vaciar_panel()
        ' Refresh repaints the control's white background, which removes the diagram drawn through
        ' CreateGraphics. num_materiais and the pressure arrays are left as they were.
        _panel_vacio = True
        WinButton_1.Visible = False
        WinButton_2.Visible = False
        WinButton_3.Visible = False
        WinButton_4.Visible = False
        WinButton_5.Visible = False
        WinButton_6.Visible = False
        WinButton_7.Visible = False
        WinButton_8.Visible = False
        WinButton_9.Visible = False
        WinButton_10.Visible = False
        Me.Refresh()
    End Sub

    Public Sub ir_a_material(ByVal material As Integer)
        ' Same steps as a button click, but for any index and with no range check. A value outside
        ' 1 to 10 makes valores throw, and one from num_materiais + 1 to 10 becomes num_materiais
        ' once pintar_borde has run.
        materialSeleccionadoAnterior = materialSeleccionado
        'Fai cambios da nova
        materialSeleccionado = material
        valores()
        '-----------
        RaiseEvent seleccionar_peche()
        seleccionado(materialSeleccionadoAnterior)
    End Sub

    ''' <summary>
    ''' Saturation vapour pressure in Pa from a temperature in degrees, with separate constants
    ''' below 0. Both branches give 610.5 Pa at 0, 20 gives about 2337 Pa and -10 gives about 259
    ''' Pa.
    ''' </summary>
    Friend Shared Function pasar_Temp_a_presionSat(ByVal temperatura As Double) As Double
        If temperatura < 0 Then
            Return 610.5 * Math.Exp(21.875 * temperatura / (265.5 + temperatura))
        Else
            Return 610.5 * Math.Exp(17.269 * temperatura / (237.3 + temperatura))
        End If
    End Function

    ''' <summary>
    ''' DBNull becomes an empty string, and anything else becomes its ToString. Nothing is not
    ''' DBNull, so it reaches ToString and throws a NullReferenceException.
    ''' </summary>
    Public Shared Function FixNull(ByVal dbvalue As Object) As String
        If dbvalue Is DBNull.Value Then
            Return ""
        Else
            Return dbvalue.ToString
        End If
    End Function

    ''' <summary>
    ''' Every '.' becomes ',' before Double.Parse in the current culture, so '0.5' is parsed as
    ''' '0,5'. Any failure, including Nothing, whose ToString throws, returns 0, which
    ''' valores_graficas reads as a zero resistividade.
    ''' </summary>
    Public Shared Function obten_doble(ByVal text As Object) As Double
        Dim text0 As String
        Dim retorno As Double
        Try
            text0 = text.ToString
            text0 = text0.Replace(".", ",")
            retorno = Double.Parse(text0)
        Catch ex As Exception
            retorno = 0.0
        End Try
        Return retorno
    End Function


    ''' <summary>
    ''' Nothing, DBNull and the empty string give 0. Any other text goes through CType to Integer,
    ''' so text that is not a number throws InvalidCastException instead of returning 0.
    ''' </summary>
    Public Shared Function obten_entero(ByVal text As Object) As Integer
        Dim text0 As String
        Dim retorno As Integer
        If text Is Nothing Or text Is System.DBNull.Value Then
            retorno = 0
        Else
            text0 = text.ToString
            If text0 = "" Then
                retorno = 0
            Else
                retorno = CType(text0, Integer)
            End If
        End If
        Return retorno
    End Function

    Private Sub PanelGraficoPeches_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Funcion que detecta con inclinación cando se sitúan enriba de algún punto
        ' (Pa saber que se x on condensacions)
        If Me._peche_a_dibuxar.num_materiais > 0 And Not array_presions Is Nothing Then
            Dim dx As Integer
            Dim dy As Integer
            Dim NumPres As Double
            Dim pixels_Pa As Double = 0.05975 ' --> cada Pa ten estes pixels
            Dim px As Integer
            Dim py As Integer

            px = e.X
            py = e.Y

            Dim i As Integer
            For i = 0 To array_presions.Length - 1
                NumPres = array_presions(i)
                dy = System.Math.Abs(291 - System.Math.Round(NumPres * pixels_Pa) - py)
                dx = System.Math.Abs(_peche_a_dibuxar.materiais(i).boton.Width + _peche_a_dibuxar.materiais(i).boton.Left - px)
                If dy < 5 And dx < 5 And comproba_condensacions(NumPres, array_presions_sat(i)) Then
                    Me.Cursor = Cursors.Hand
                    Exit For
                End If
                Me.Cursor = Cursors.Default
            Next

        End If
    End Sub

    ''' <summary>
    ''' Same hit test as the MouseMove handler. On a hit it shows a message built from the host
    ''' form's mostrar_mensaje text for aviso_condensacion, filled with the vapour and saturation
    ''' pressures to two decimals, then calls pintar_borde. The loop carries on after a hit, so
    ''' overlapping points each open a dialog.
    ''' </summary>
    Private Sub PanelGraficoPeches_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Funcion que Mustra un formulario co aviso diste feito
        If Me._peche_a_dibuxar.num_materiais > 0 Then
            Dim dx As Integer
            Dim dy As Integer
            Dim NumPres As Double
            Dim pixels_Pa As Double = 0.05975 ' --> cada Pa ten estes pixels
            Dim px As Integer
            Dim py As Integer

            px = e.X
            py = e.Y

            Dim i As Integer
            Dim mensaxis_msgbox As Idiomas.Form_mensaxe
            For i = 0 To array_presions.Length - 1
                NumPres = array_presions(i)
                dy = System.Math.Abs(291 - System.Math.Round(NumPres * pixels_Pa) - py)
                dx = System.Math.Abs(_peche_a_dibuxar.materiais(i).boton.Width + _peche_a_dibuxar.materiais(i).boton.Left - px)
                If dy < 5 And dx < 5 And comproba_condensacions(NumPres, array_presions_sat(i)) Then
                    ' The control has to sit on a form of type formulario_resx.form_resx; any
                    ' other form makes this CType throw.
                    mensaxis_msgbox = New Idiomas.Form_mensaxe( _
                                    String.Format(CType(Me.FindForm(), formulario_resx.form_resx).mostrar_mensaje("aviso_condensacion", False), Format(NumPres, "0.00"), Format(array_presions_sat(i), "0.00")), _
                                    "&Aceptar", "&Cancelar", "Mensaxe", _
                                     MsgBoxStyle.Information)
                    mensaxis_msgbox.ShowDialog()
                    Me.pintar_borde()
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Load runs before the control is first shown, so a UnidadeTermica set before then is replaced
    ''' by Presion.
    ''' </summary>
    Private Sub PanelGraficoPeches_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _unidadeTermica = Enumerados.unidades_termicas.Presion
    End Sub
End Class
