''' <summary>
''' Builds a column of floor rows, one per level, each a bordered panel holding a caption label and
''' a floor-type combo, and keeps each row's chosen type and dimensions in array_controles, indexed
''' by the row panel's Tag. Callers set textos_idioma and paneles_caract, then call creatb, which
''' lays out the rows and wires every characteristics panel's boxes to the cambio handlers. Clicking
''' or entering a row (resaltar) or picking a type (CambiaForxado) records that row in
''' panel_resaltado and calls MostraPanelCar. MostraPanelCar swaps in the characteristics panel that
''' matches the type and fills it from the row's stored values. Edits in the shown panel flow back
''' through the cambio handlers into the highlighted row's entry, and the copy labels replicate the
''' first upper or lower row across its group.
''' </summary>
Public Class control_panel_estructuras_forjado
    Public boolCargando As Boolean = True
#Region "DIM"

    Private desplazamiento As Integer = 0
    Private desplazamiento_izda As Integer = 8
    Private separacion As Integer = 24
    Private ancho As Integer = 364
    Private num_plantas As Integer
    Private num_sotanos As Integer
    ''' <summary>
    ''' One entry per row, indexed by row position; it starts empty and creatb resizes it to plantas
    ''' + sotanos + 1 entries. Because tb_datos is a structure, assigning array_controles(i).field
    ''' changes the stored element in place.
    ''' </summary>
    Public array_controles(-1) As tb_datos
    ''' <summary>
    ''' Maps a combo SelectedIndex to the index in paneles_car of the characteristics panel to show.
    ''' For example, item 4 gives panel 2, and item 5 gives -1, which MostraPanelCar treats as no
    ''' panel.
    ''' </summary>
    Private arrayDatosSegunForjado() As Integer = {0, 0, 1, 0, 2, -1, 3, 5, 4}
    ''' <summary>
    ''' Row panel currently highlighted; its Tag is the array_controles index that every cambio
    ''' handler writes into.
    ''' </summary>
    Private panel_resaltado As control_panel_color
    Private paneles_car() As TransPanel
    ''' <summary>
    ''' Characteristics panel currently shown, or Nothing before the first one is displayed.
    ''' </summary>
    Private panel_car_actual As TransPanel
    Private opcion As Integer
    Private _idioma As Integer
    Private sNombre_forjados_gal() As String = {"unidirec. de semiviguetas de FA", "unidirec. de semiviguetas de F pretensado", "unidirec. de lousas alveoladas pretensadas", "unidirec. de nervios in situ de HA", "bidirec. de FA (F. reticulares)", "Lousas macizas de FA ", "Mixtos de FA sobre chapa de aceiro", "De madeira", "Mixtos de madeira e formigón"}
    Private sNombre_forjados_esp() As String = {"unidirec. de semiviguetas de HA", "unidirec. de semiviguetas de H pretensado", "unidirec. de losas alveoladas pretensadas", "unidirec. de nervios en situ de HA", "bidirec. de HA (F. reticulares)", "Losas macizas de HA ", "Mixtos de HA sobre chapa de acero", "De madera", "Mixtos de madera y hormigón"}
    ''' <summary>
    ''' Set from idIdioma each time añadir_items_combo runs.
    ''' </summary>
    Private sNombre_forjados_idioma() As String
    ''' <summary>
    ''' Caption texts that creatb and poner_textbox read at indices 0 to 5; they must be assigned
    ''' before creatb runs.
    ''' </summary>
    Public textos_idioma() As String
#End Region
    Sub New()

        ' Llamada necesaria a Windows Forms Designer.
        InitializeComponent()
    End Sub
    Sub New(ByVal idioma As Integer)

        ' Llamada necesaria a Windows Forms Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.idIdioma = idioma

    End Sub

    Public Property idIdioma() As Integer
        Get
            Return _idioma
        End Get
        Set(ByVal Value As Integer)
            _idioma = Value
        End Set
    End Property
    Public ReadOnly Property plantas() As String
        Get
            Return num_plantas
        End Get
    End Property
    Public ReadOnly Property sotanos() As String
        Get
            Return num_sotanos
        End Get
    End Property
    Public Property paneles_caract() As TransPanel()
        Get
            Return paneles_car
        End Get
        Set(ByVal Value As TransPanel())
            paneles_car = Value
        End Set
    End Property
    ''' <summary>
    ''' Builds total + 1 rows, numbered 0 to plantas + sotanos, and then attaches the panel
    ''' handlers, so paneles_caract must already be set. Example: plantas 3 and sotanos 2 give six
    ''' rows, and row 5 is the last one, which holds the ground-slab combo.
    ''' </summary>
    Public Sub creatb(ByVal plantas As Integer, ByVal sotanos As Integer)
        Me.Controls.Add(Me.lb_copiar_plantas)
        Me.Controls.Add(Me.lb_copiar_sotanos)
        Me.Controls.Add(Me.lb_suelo)
        Dim total As Integer = plantas + sotanos
        ReDim Preserve array_controles(total)
        num_plantas = plantas
        num_sotanos = sotanos
        ' Every branch sets desplazamiento to 0, so the rows always start at Top 16 whatever the
        ' control height.
        If (total * 48) < Me.Height Then
            desplazamiento = 0
        Else
            If (total * 28) < Me.Height Then
                desplazamiento = 0
            Else
                desplazamiento = 0
            End If
        End If

        Dim j As Integer = 0
        For j = 0 To total

            poner_textbox(j)
        Next
        ' Row spacing is separacion + 4 = 28 pixels, so this lines lb_suelo up with the top of row
        ' num_plantas + 1. With num_plantas 3 that is 16 + 4 × 28 = 128, at Left 376, the right
        ' edge of the row panels.
        Me.lb_suelo.Top = 16 + (num_plantas + 1) * (separacion + 4) + desplazamiento
        Me.lb_suelo.Left = desplazamiento_izda + ancho + 4
        ' The copy-floors label shows only when num_plantas is above 1. It sits at Top 44, 4
        ' pixels below the top of row 1, the row it copies from.
        If num_plantas > 1 Then
            With Me.lb_copiar_plantas
                .Top = 20 + (separacion) + desplazamiento
                .Left = desplazamiento_izda + ancho + 4
                .Visible = True
                .Text = textos_idioma(4)

            End With
        Else
            Me.lb_copiar_plantas.Visible = False
        End If
        ' The copy-basements label needs num_sotanos above 2 and sits beside row num_plantas + 1,
        ' the source row for lb_copiar_sotanos_Click.
        If num_sotanos > 2 Then
            With Me.lb_copiar_sotanos
                .Top = 20 + (num_plantas + 1) * (separacion + 4) + desplazamiento
                .Left = desplazamiento_izda + ancho + 4
                .Visible = True
                .Text = textos_idioma(5)
            End With
        Else
            Me.lb_copiar_sotanos.Visible = False
        End If
        manejadores()

    End Sub
    ''' <summary>
    ''' Every characteristics panel routes its boxes to the same handlers, and each handler writes
    ''' to whichever row is highlighted rather than to a row tied to the panel. A box a panel lacks
    ''' is skipped.
    ''' </summary>
    Private Sub manejadores()
        Dim i As Integer
        For i = 0 To paneles_car.Length - 1
            If Not paneles_car(i).DATO3 Is Nothing Then AddHandler paneles_car(i).DATO3.TextChanged, AddressOf cambio3
            If Not paneles_car(i).DATO8 Is Nothing Then AddHandler paneles_car(i).DATO8.TextChanged, AddressOf cambio8
            If Not paneles_car(i).DATO9 Is Nothing Then AddHandler paneles_car(i).DATO9.TextChanged, AddressOf cambio9
            If Not paneles_car(i).DATO10 Is Nothing Then AddHandler paneles_car(i).DATO10.TextChanged, AddressOf cambio10
            If Not paneles_car(i).DATO11 Is Nothing Then AddHandler paneles_car(i).DATO11.TextChanged, AddressOf cambio11
            If Not paneles_car(i).DATO11a Is Nothing Then AddHandler paneles_car(i).DATO11a.TextChanged, AddressOf cambio11a
            If Not paneles_car(i).DATO12 Is Nothing Then AddHandler paneles_car(i).DATO12.TextChanged, AddressOf cambio12
        Next

    End Sub
    ''' <summary>
    ''' Runs for a click on a row panel or its label, and when the row's combo gets focus. The
    ''' sender is either the row panel itself or a control placed directly on it, so its parent is
    ''' checked as a fallback.
    ''' </summary>
    Private Sub resaltar(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim panel As New control_panel_color
        If sender.GetType Is panel.GetType Then
            panel = CType(sender, control_panel_color)
        ElseIf sender.parent.GetType Is panel.GetType Then
            panel = CType(sender.parent, control_panel_color)
        End If


        If panel_resaltado Is Nothing Then
            panel_resaltado = panel


            ' A row with no type chosen yet has iId_forjado Nothing and is shown with panel 0.
            ' Otherwise the stored string is the panel index set by CambiaForxado.
            If array_controles(panel.Tag).iId_forjado Is Nothing Then
                opcion = 0
            Else

                opcion = CInt(array_controles(panel.Tag).iId_forjado)
            End If


        Else
            ' Re-entering the highlighted row returns early, so the shown panel is not reloaded.
            If panel_resaltado Is panel Then

                Exit Sub

            Else
                ' The previous row returns to white before the new one turns SteelBlue.
                panel_resaltado.color_fondo = Color.White
                panel_resaltado = panel

                If array_controles(panel.Tag).iId_forjado Is Nothing Then
                    opcion = 0
                Else

                    opcion = CInt(array_controles(panel.Tag).iId_forjado)
                End If

            End If
        End If

        panel_resaltado.color_fondo = Color.SteelBlue
        MostraPanelCar(opcion, panel.Tag)

    End Sub
    'sender va coa etiquieta de text= forjado , tag=n_formado_array_controles
    Private Sub CambiaForxado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The row is highlighted before anything is stored, because MostraPanelCar loads the
        ' panel's boxes and their TextChanged handlers write into
        ' array_controles(panel_resaltado.Tag). With the old row still highlighted, those writes
        ' would land on it.
        Dim indice As Integer

        Dim panel As New control_panel_color

        indice = sender.SelectedIndex
        panel = sender.parent

        If panel_resaltado Is Nothing Then
            panel_resaltado = panel
        Else
            panel_resaltado.color_fondo = Color.White
            panel_resaltado = panel

        End If

        panel_resaltado.color_fondo = Color.SteelBlue
        ' Stores the mapped panel index, the item text and the raw combo position; MostraPanelCar
        ' checks the raw position for the last row, and the copy handlers replicate it. Example:
        ' choosing item 6 stores iId_forjado "3" and shows paneles_car(3).
        array_controles(panel.Tag).iId_forjado = arrayDatosSegunForjado(indice)
        array_controles(panel.Tag).sNom_forjado = sender.text
        array_controles(panel.Tag).iIndex_forxado = indice
        opcion = arrayDatosSegunForjado(indice)
        MostraPanelCar(opcion, panel.Tag)

    End Sub
    Private Sub poner_text_vacio(ByVal ctrl As Control)

        If Not ctrl Is Nothing Then ctrl.Text = ""
    End Sub
    ''' <summary>
    ''' Lets CargaValoresPanel skip boxes that the current characteristics panel does not have.
    ''' </summary>
    Private Function isNothing(ByVal ctr As Control) As Boolean
        If ctr Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Loading text into the boxes raises their TextChanged handlers, which write back into
    ''' array_controles(panel_resaltado.Tag). For this reason panel_resaltado must already be the
    ''' row being loaded. Boxes are cleared when the row has no value.
    ''' </summary>
    Private Sub CargaValoresPanel(ByVal planta As Integer)
        ' When a box's text actually changes, its handler writes the text back, so a field that
        ' was Nothing can come back as an empty string.
        Dim i As Integer = planta
        If Not array_controles(i).sCanto_total Is Nothing Then
            If Not isNothing(panel_car_actual.DATO3) Then panel_car_actual.DATO3.Text = array_controles(planta).sCanto_total
        Else
            If Not isNothing(panel_car_actual.DATO3) Then panel_car_actual.DATO3.Text = ""
        End If

        If Not array_controles(i).sBloque_alig Is Nothing Then
            If Not isNothing(panel_car_actual.DATO8) Then panel_car_actual.DATO8.Text = array_controles(planta).sBloque_alig
        Else
            If Not isNothing(panel_car_actual.DATO8) Then panel_car_actual.DATO8.Text = ""
        End If


        If Not array_controles(i).sAncho_vigueta Is Nothing Then
            If Not isNothing(panel_car_actual.DATO9) Then panel_car_actual.DATO9.Text = array_controles(planta).sAncho_vigueta
        Else
            If Not isNothing(panel_car_actual.DATO9) Then panel_car_actual.DATO9.Text = ""
        End If

        If Not array_controles(i).sIntereje_vigueta Is Nothing Then
            If Not isNothing(panel_car_actual.DATO10) Then panel_car_actual.DATO10.Text = array_controles(planta).sIntereje_vigueta
        Else
            If Not isNothing(panel_car_actual.DATO10) Then panel_car_actual.DATO10.Text = ""
        End If


        If Not array_controles(i).sEspesor_CC Is Nothing Then
            If Not isNothing(panel_car_actual.DATO11) Then panel_car_actual.DATO11.Text = array_controles(planta).sEspesor_CC
        Else
            If Not isNothing(panel_car_actual.DATO11) Then panel_car_actual.DATO11.Text = ""
        End If

        If Not array_controles(i).sEspesor_tablero Is Nothing Then
            If Not isNothing(panel_car_actual.DATO11a) Then panel_car_actual.DATO11a.Text = array_controles(planta).sEspesor_tablero
        Else
            If Not isNothing(panel_car_actual.DATO11a) Then panel_car_actual.DATO11a.Text = ""
        End If

        If Not array_controles(i).sBloque_alig_ret Is Nothing Then
            If Not isNothing(panel_car_actual.DATO12) Then panel_car_actual.DATO12.Text = array_controles(planta).sBloque_alig_ret
        Else
            If Not isNothing(panel_car_actual.DATO12) Then panel_car_actual.DATO12.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Stores the overall depth text of the highlighted row. cambio8 to cambio12 do the same for
    ''' the other fields, one field per box of the characteristics panel.
    ''' </summary>
    Private Sub cambio3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        array_controles(panel_resaltado.Tag).sCanto_total = sender.Text
    End Sub
    Private Sub cambio8(ByVal sender As System.Object, ByVal e As System.EventArgs)

        array_controles(panel_resaltado.Tag).sBloque_alig = sender.Text

    End Sub
    Private Sub cambio9(ByVal sender As System.Object, ByVal e As System.EventArgs)
        array_controles(panel_resaltado.Tag).sAncho_vigueta = sender.Text

    End Sub
    Private Sub cambio10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        array_controles(panel_resaltado.Tag).sIntereje_vigueta = sender.Text

    End Sub
    Private Sub cambio11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        array_controles(panel_resaltado.Tag).sEspesor_CC = sender.Text

    End Sub
    Private Sub cambio11a(ByVal sender As System.Object, ByVal e As System.EventArgs)
        array_controles(panel_resaltado.Tag).sEspesor_tablero = sender.Text

    End Sub
    Private Sub cambio12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        array_controles(panel_resaltado.Tag).sBloque_alig_ret = sender.Text

    End Sub

    ''' <summary>
    ''' indice is a paneles_car index and planta a row index. For the last row the passed indice is
    ''' ignored: its second combo item (iIndex_forxado 1) shows panel 0, and anything else,
    ''' including no choice, gives -1.
    ''' </summary>
    Public Sub MostraPanelCar(ByVal indice As Integer, ByVal planta As Integer)

        If array_controles.Length - 1 = planta Then
            If array_controles(planta).iIndex_forxado = 1 Then
                indice = 0
            Else
                indice = -1

            End If
        End If


        ' An index outside paneles_car, such as -1 from arrayDatosSegunForjado, hides the current
        ' panel but leaves panel_car_actual pointing at it.
        If indice > (paneles_car.Length - 1) Or indice < 0 Then

            If Not panel_car_actual Is Nothing Then panel_car_actual.ocultar_des()

        Else

            ' A missing panel at a valid index leaves the current panel as it is.
            If paneles_car(indice) Is Nothing Then
                Exit Sub
            Else
                If panel_car_actual Is Nothing Then
                    panel_car_actual = paneles_car(indice)
                    CargaValoresPanel(planta)

                    panel_car_actual.mostrar_des()
                Else
                    ' The old panel is hidden before panel_car_actual changes, and values are
                    ' loaded before the new panel is shown, so it appears already filled in.
                    panel_car_actual.ocultar_des()


                    panel_car_actual = paneles_car(indice)

                    CargaValoresPanel(planta)

                    panel_car_actual.mostrar_des()
                End If
            End If

        End If
        ' Only -1 collapses every characteristics panel to zero size; other out-of-range values
        ' just hide the current one.
        If indice = -1 Then
            Dim i As Integer
            For i = 0 To paneles_car.Length - 1

                paneles_car(i).Height = 0
                paneles_car(i).Width = 0
                paneles_car(i).Invalidate()
            Next
        End If

    End Sub
    ''' <summary>
    ''' Builds the row at posicion: a 376-pixel panel whose Tag is posicion, a caption label, and
    ''' the floor-type combo, which is also stored in array_controles(posicion).tipo_forjado. The
    ''' row's Top is 16 + posicion × 28, so row 3 sits at 100.
    ''' </summary>
    Private Sub poner_textbox(ByVal posicion As Integer)

        Dim vali As Integer = 4
        Dim panel As New control_panel_color

        Dim lb_forxado As New Label


        Dim texto_label As String

        ' Row 0 uses text 0. Rows below num_plantas count down, and rows past it count up from 1.
        ' With num_plantas 3, rows 1 and 2 get text 1 followed by 2 and 1, row 3 gets text 3, and
        ' row 4 gets text 2 followed by 1.
        If posicion = 0 Then
            texto_label = textos_idioma(0)
        ElseIf posicion < num_plantas Then
            texto_label = textos_idioma(1) & (num_plantas - posicion).ToString
        ElseIf posicion = num_plantas Then
            texto_label = textos_idioma(3)
        Else
            texto_label = textos_idioma(2) & (posicion - num_plantas).ToString
        End If

        With lb_forxado
            .Top = vali + 4
            .Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, 0)
            .Left = 4
            .Height = 16
            .Width = 64
            .Text = texto_label
            .ForeColor = Color.FromArgb(46, 94, 124)
            panel.Controls.Add(lb_forxado)
        End With

        AddHandler lb_forxado.Click, AddressOf resaltar
        With panel
            .color_borde = Color.FromArgb(46, 94, 124)
            .grosor_borde = 3
            .Height = separacion + 6
            .Width = 376
            .Top = 16 + (posicion) * (separacion + 4) + desplazamiento
            .Left = 0


            .Name = "forxado" & posicion.ToString
            .Tag = posicion

        End With
        AddHandler panel.Click, AddressOf resaltar


        ' Row 0 draws its border in white.
        If posicion = 0 Then
            panel.color_borde = Color.White
        End If

        Dim tipos_forxado As New control_combo_flat

        With tipos_forxado
            añadir_items_combo(tipos_forxado, posicion)
            .Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
            .Location = New System.Drawing.Point(8, 72)
            .Name = "combo_forjado" & posicion.ToString
            .Size = New System.Drawing.Size(256, 24)
            .SelectedIndex = -1
            .Top = vali
            .Left = desplazamiento_izda + 60
            .BorderColor = Color.FromArgb(226, 236, 242)

            .BackColor = Color.Empty
            .ForeColor = Color.Empty
            .ButtonColor = Color.FromArgb(46, 94, 124)


            array_controles(posicion).tipo_forjado = tipos_forxado

            panel.Controls.Add(tipos_forxado)

        End With
        ' The handlers are attached after SelectedIndex is set to -1, so building the row does not
        ' run CambiaForxado.
        AddHandler tipos_forxado.Enter, AddressOf resaltar
        AddHandler tipos_forxado.SelectedIndexChanged, AddressOf CambiaForxado
        Me.Controls.Add(panel)
        panel.Refresh()

        ' After the last row, three 8-pixel bars at Left 1, 180 and 364 are added just below it.
        If posicion = num_plantas + num_sotanos Then
            Dim cantoestructura As Label
            Dim altura_bovedilla As Label
            Dim losa_superior As Label

            cantoestructura = crea_lb_cim(cantoestructura, 1)
            altura_bovedilla = crea_lb_cim(altura_bovedilla, 180)
            losa_superior = crea_lb_cim(losa_superior, 364)
            Me.Controls.Add(cantoestructura)
            Me.Controls.Add(altura_bovedilla)
            Me.Controls.Add(losa_superior)
        End If

    End Sub
    ''' <summary>
    ''' The lb argument is replaced by a new label, so the caller's variable gets it only through
    ''' the return value. Top is one row spacing past the last row: with plantas + sotanos = 5, the
    ''' last row sits at 156 and the bars sit at 16 + 6 × 28 = 184.
    ''' </summary>
    Private Function crea_lb_cim(ByVal lb As Label, ByVal pos As Integer) As Label
        lb = New Label

        With lb
            .Height = 24
            .Width = 8
            .BackColor = Color.FromArgb(46, 94, 124)

            .Top = 16 + (num_plantas + num_sotanos + 1) * (separacion + 4) + desplazamiento
            .Left = pos


        End With

        Return lb
    End Function
    ''' <summary>
    ''' Copies row 1 into rows 1 to num_plantas, setting both the combo text and the stored fields;
    ''' row 0 is not changed. The shown characteristics panel is not reloaded here.
    ''' </summary>
    Private Sub lb_copiar_plantas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_copiar_plantas.Click

        Dim i As Integer
        For i = 1 To num_plantas
            array_controles(i).tipo_forjado.Text = array_controles(1).tipo_forjado.Text
            array_controles(i).iId_forjado = array_controles(1).iId_forjado
            array_controles(i).sAncho_vigueta = array_controles(1).sAncho_vigueta
            array_controles(i).sBloque_alig = array_controles(1).sBloque_alig
            array_controles(i).sBloque_alig_ret = array_controles(1).sBloque_alig_ret
            array_controles(i).sEspesor_CC = array_controles(1).sEspesor_CC
            array_controles(i).sEspesor_tablero = array_controles(1).sEspesor_tablero
            array_controles(i).sIntereje_vigueta = array_controles(1).sIntereje_vigueta
            array_controles(i).sNom_forjado = array_controles(1).sNom_forjado
            array_controles(i).iIndex_forxado = array_controles(1).iIndex_forxado
            array_controles(i).sCanto_total = array_controles(1).sCanto_total
        Next

    End Sub
    ''' <summary>
    ''' Copies row num_plantas + 1 into rows up to Length - 2, which leaves out the last row and its
    ''' two-item combo. Example: plantas 3 and sotanos 4 give eight entries, so row 4 is copied into
    ''' rows 5 and 6.
    ''' </summary>
    Private Sub lb_copiar_sotanos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_copiar_sotanos.Click

        Dim i As Integer
        For i = num_plantas + 1 To array_controles.Length - 2
            array_controles(i).tipo_forjado.Text = array_controles(num_plantas + 1).tipo_forjado.Text
            array_controles(i).iId_forjado = array_controles(num_plantas + 1).iId_forjado
            array_controles(i).sAncho_vigueta = array_controles(num_plantas + 1).sAncho_vigueta
            array_controles(i).sBloque_alig = array_controles(num_plantas + 1).sBloque_alig
            array_controles(i).sBloque_alig_ret = array_controles(num_plantas + 1).sBloque_alig_ret
            array_controles(i).sEspesor_CC = array_controles(num_plantas + 1).sEspesor_CC
            array_controles(i).sEspesor_tablero = array_controles(num_plantas + 1).sEspesor_tablero
            array_controles(i).sIntereje_vigueta = array_controles(num_plantas + 1).sIntereje_vigueta
            array_controles(i).sNom_forjado = array_controles(num_plantas + 1).sNom_forjado
            array_controles(i).iIndex_forxado = array_controles(num_plantas + 1).iIndex_forxado
            array_controles(i).sCanto_total = array_controles(num_plantas + 1).sCanto_total
        Next

    End Sub
    ''' <summary>
    ''' idIdioma 0 picks the Spanish names and 1 the Galician ones; any other value keeps the list
    ''' chosen by an earlier call. The order of the nine names lines up with the positions in
    ''' arrayDatosSegunForjado.
    ''' </summary>
    Private Sub añadir_items_combo(ByVal combo As control_combo_flat, ByVal posicion As Integer)
        combo.Items.Clear()
        Select Case idIdioma
            Case 0
                sNombre_forjados_idioma = sNombre_forjados_esp
            Case 1
                sNombre_forjados_idioma = sNombre_forjados_gal
        End Select
        Dim i As Integer
        ' The ground-slab row always gets these two items, in the control's language. Their
        ' positions are what MostraPanelCar tests.
        If posicion = num_sotanos + num_plantas Then
            combo.Items.Add(Idiomas.IdiomasUtilidades.cargar_mensaxe("NombreSolera_Est", idIdioma))
            combo.Items.Add(Idiomas.IdiomasUtilidades.cargar_mensaxe("NombreForjadoAutoportante_Est", idIdioma))
        Else
            For i = 0 To sNombre_forjados_idioma.Length - 1
                combo.Items.Add(sNombre_forjados_idioma(i))
            Next
        End If

    End Sub
    ''' <summary>
    ''' Fills a combo with four fixed items that do not depend on idIdioma.
    ''' </summary>
    Private Sub añadir_items_combo2(ByVal combo As control_combo_flat)
        combo.Items.Clear()
        combo.Items.Add("Casetones perdidos")
        combo.Items.Add("De mortero")
        combo.Items.Add("Cerámicos")
        combo.Items.Add("De poliéster")

    End Sub
    ''' <summary>
    ''' Turns Nothing into an empty string and any other value into its ToString text.
    ''' </summary>
    Public Function FixNull(ByVal dbvalue As Object) As String
        If dbvalue Is Nothing Then
            Return ""
        Else
            Return dbvalue.ToString()
        End If
    End Function
    ''' <summary>
    ''' Hides the shown characteristics panel without clearing panel_car_actual, so a later
    ''' MostraPanelCar hides it again before swapping.
    ''' </summary>
    Public Sub oculta_panel_car()
        If Not panel_car_actual Is Nothing Then
            panel_car_actual.ocultar_des()
            panel_car_actual.Invalidate()
        End If

    End Sub
    ''' <summary>
    ''' Passes cierra_todo on to each characteristics panel, so paneles_caract must already be set.
    ''' </summary>
    Public Sub cierra_todo()
        Dim i As Integer
        For i = 0 To paneles_car.Length - 1
            paneles_car(i).cierra_todo()
        Next

    End Sub
    ''' <summary>
    ''' Record for one row. tipo_forjado holds the row's combo, the string fields hold the texts
    ''' from the characteristics boxes, and iId_forjado holds the characteristics panel index as
    ''' text.
    ''' </summary>
    Public Structure tb_datos


        Dim tipo_forjado As controles.control_combo_flat
        Dim altura_bovedilla As controles.Textbox_num
        Dim losa_superior As controles.Textbox_num
        Dim ancho_vigueta As controles.Textbox_num
        Dim intereje_vigueta As controles.Textbox_num
        Dim bloque_aligerante As System.Windows.Forms.ComboBox
        Dim canto_total As controles.Textbox_num


        Public sNom_forjado As String
        Dim iId_forjado As String
        Dim sCanto_total As String
        Dim sBloque_alig As String
        Dim sAncho_vigueta As String
        Dim sIntereje_vigueta As String
        Dim sEspesor_CC As String
        Dim sEspesor_tablero As String
        Dim sBloque_alig_ret As String
        ''' <summary>
        ''' Raw combo position. It stays 0 until a choice is made, which for the last row reads as
        ''' the first item.
        ''' </summary>
        Dim iIndex_forxado As Integer

    End Structure


End Class
