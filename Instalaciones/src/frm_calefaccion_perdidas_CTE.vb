''' <summary>
''' Lets the user edit the list of enclosure elements used for heating losses, with one on-screen
''' row per element of array_cerramientos, and also edit the renewals value. The caller sets
''' array_cerramientos, dRenovaciones and dVolumen before showing the form. On load, the element
''' types are read from the Cerramiento_CTE table and a control_perdidas row is built for each array
''' element; each row's id_array ties it back to its array slot. Event handlers copy edits into that
''' slot as they happen, the add and remove links grow or shrink the array at its end, and the
''' accept button re-reads every row before closing. Entering a row redraws Panel1 to highlight that
''' element's location as floor, ceiling or wall.
''' </summary>
Public Class frm_calefaccion_perdidas_CTE
    Inherits formulario_resx.form_resx
    Public oconn_p, oconn_G, oconn_Cat As OleDb.OleDbConnection
    ''' <summary>
    ''' Starts empty and is changed in place: handlers and Button1_Click overwrite its elements, and
    ''' the add and remove links resize it, so once the form closes this field holds the edited
    ''' list.
    ''' </summary>
    Public array_cerramientos(-1) As caract_cerramientos
    ''' <summary>
    ''' dVolumen is only read here, in Button1_Click, to warn when it is zero. dRenovaciones is
    ''' shown in tb_renovaciones on load and kept in step with that box.
    ''' </summary>
    Public dRenovaciones, dVolumen As Double
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Dim error_txt As String
    ''' <summary>
    ''' Filled by obtener_cerramientos_bd. Its first table supplies the names and Kc values for
    ''' every row's combo, and cambia_cerramiento indexes its rows with the combo's SelectedIndex.
    ''' </summary>
    Dim ds_cerramiento As DataSet
    Dim funciones As New funciones.funciones
    ''' <summary>
    ''' Created once and reused: the lb_axudaGradosDia mouse handlers only move it and toggle its
    ''' visibility.
    ''' </summary>
    Dim form_axuda_Renovacions As New controles.form_aviso_renovacions_perdas

    ''' <summary>
    ''' iUbicacion indexes the list built by cargar_elementos_ubicacion (0 solo, 1 teito, 2 peche),
    ''' and iExterior indexes the list built by elementos_exterior. control is the row showing this
    ''' element, set once that row exists.
    ''' </summary>
    Public Structure caract_cerramientos
        Dim id As Integer
        Dim sNombre_cerr, sUbicacion As String
        Dim dSuperficie As Double
        Dim sOrientacion As String
        Dim dKc As Double
        Dim sDescripcion As String
        Dim control As controles.control_perdidas
        Dim iExterior As Integer
        Dim iUbicacion As Integer
    End Structure

    Sub New(ByVal conexionG_in As OleDb.OleDbConnection, ByVal conexionP_in As OleDb.OleDbConnection, ByVal conexionCat_in As OleDb.OleDbConnection)
        Call InitializeComponent()
        oconn_G = conexionG_in
        oconn_p = conexionP_in
        oconn_Cat = conexionCat_in
        ' MouseEnter is wired by hand here, while the matching MouseLeave handler uses a Handles
        ' clause.
        AddHandler lb_axudaGradosDia.MouseEnter, AddressOf lb_axudaGradosDia_MouseEnter
    End Sub




    Private Sub frm_calefaccion_perdidas_CTE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AcceptButton = Me.Button1
        ' The localized location texts must be fetched before cargar_datos_perdidas, because the
        ' location combos are filled with them and the Select Case blocks in cambia_ubicacion and
        ' pinta_local compare against them.
        sSolo = mostrar_mensaje(s_const_Solo, False, MsgBoxStyle.Information, "")
        sPeche = mostrar_mensaje(s_const_Peche, False, MsgBoxStyle.Information, "")
        sTeito = mostrar_mensaje(s_const_Teito, False, MsgBoxStyle.Information, "")
        cargar_datos_perdidas()
    End Sub

#Region "Cargar datos obtenidos de la base de datos"
    Dim sSolo, sTeito, sPeche As String
    Dim s_const_Solo As String = "solo"
    Dim s_const_Teito As String = "teito"
    Dim s_const_Peche As String = "peche"
    Private Sub cargar_datos_perdidas()
        ' The query must run first, because cargar_cerramientos binds every combo to
        ' ds_cerramiento.Tables(0).
        Call obtener_cerramientos_bd()
        Call cargar_cerramientos()
    End Sub
    Private Sub cargar_cerramientos()
        If array_cerramientos.Length > 0 Then
            Dim control_cerramiento As controles.control_perdidas
            For i As Integer = 0 To array_cerramientos.Length - 1 Step 1
                control_cerramiento = New controles.control_perdidas
                Panel_controles.Controls.Add(control_cerramiento)
                ' Rows are stacked 28 pixels apart, so element 3 sits at y = 84.
                control_cerramiento.Location = New Point(0, i * 28)
                ' Handlers find their array slot through sender.parent.id_array, so this index
                ' must match the element's position in array_cerramientos.
                control_cerramiento.id_array = i
                With control_cerramiento
                    cargar_elementos_ubicacion(.cb_ubicacion)
                    .cb_ubicacion.SelectedIndex = array_cerramientos(i).iUbicacion
                    .lk_orientacion.Text = array_cerramientos(i).sOrientacion
                    .tb_descripcion.Text = array_cerramientos(i).sDescripcion
                    .tb_superficie.Text = array_cerramientos(i).dSuperficie.ToString
                    ' Each combo gets its own copy of the table, so the combos do not share one
                    ' binding position and choosing a type in one row leaves the others alone.
                    .cbox_cerramiento.DataSource = ds_cerramiento.Tables(0).Copy
                    .cbox_cerramiento.DisplayMember = "nombre"
                    .cbox_cerramiento.ValueMember = "Kc"
                    ' SelectedValue picks a row by its Kc, and the stored name is then put into
                    ' the combo text.
                    .cbox_cerramiento.SelectedValue = array_cerramientos(i).dKc
                    .cbox_cerramiento.Text = array_cerramientos(i).sNombre_cerr

                    elementos_exterior(.cb_temp_ext)
                    .cb_temp_ext.SelectedIndex = array_cerramientos(i).iExterior

                    ' With an empty table, the combo shows the localized no-elements text instead
                    ' of a type.
                    If .cbox_cerramiento.Items.Count = 0 Then .cbox_cerramiento.Text = mostrar_mensaje("Non_existen_peches", False, MsgBoxStyle.Information, "")

                    ' Handlers are attached only after the values are set, so the initial
                    ' assignments do not run through the cambia_ handlers. cambia_cerramiento also
                    ' reads array_cerramientos(idx).control, which is only assigned at the end of
                    ' this iteration.
                    AddHandler .lk_orientacion.LinkClicked, AddressOf LinkClicked
                    AddHandler .cbox_cerramiento.SelectedIndexChanged, AddressOf cambia_cerramiento
                    AddHandler .cb_ubicacion.TextChanged, AddressOf cambia_ubicacion
                    AddHandler .tb_descripcion.Enter, AddressOf pinta_local
                    AddHandler .tb_superficie.Enter, AddressOf pinta_local
                    AddHandler .cbox_cerramiento.Enter, AddressOf pinta_local
                    AddHandler .cb_temp_ext.Enter, AddressOf pinta_local
                    AddHandler .cb_ubicacion.Enter, AddressOf pinta_local
                    AddHandler .lk_orientacion.Enter, AddressOf pinta_local
                    AddHandler .tb_descripcion.TextChanged, AddressOf cambia_descripcion
                    AddHandler .tb_superficie.TextChanged, AddressOf cambia_superficie
                End With
                array_cerramientos(i).control = control_cerramiento
            Next i
        Else

        End If
        ' Setting this text raises tb_renovaciones_TextChanged, which parses it back into
        ' dRenovaciones.
        tb_renovaciones.Text = dRenovaciones.ToString
    End Sub

    ''' <summary>
    ''' The item order is what iUbicacion stores (0 solo, 1 teito, 2 peche). A Nothing combo is
    ''' skipped.
    ''' </summary>
    Private Sub cargar_elementos_ubicacion(ByVal cb As controles.control_combo_flat)
        If cb IsNot Nothing Then
            cb.Items.Clear()
            cb.Items.Add(sSolo)
            cb.Items.Add(sTeito)
            cb.Items.Add(sPeche)
            cb.SelectedIndex = 0
        End If
    End Sub

#End Region

#Region "Parte grafica"

    Private Sub LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' sender is Object, so the parent chain and id_array are reached by late binding. The
        ' link's parent is its row control.
        Dim idx As Integer = CInt(sender.parent.id_array.ToString)
        Dim form_brujula As New controles.Form_brujula
        ' Places the compass dialog over the link by adding the link's and its three container
        ' levels' offsets to the form position. Top gets 30 more pixels so the dialog opens just
        ' below the link.
        form_brujula.Left = Me.Left + sender.parent.parent.parent.left + sender.parent.parent.left + sender.parent.left + sender.left
        form_brujula.Top = Me.Top + sender.parent.parent.parent.top + sender.parent.parent.top + sender.parent.top + sender.top + 30
        form_brujula.ShowDialog()
        If form_brujula.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim txt1 As String = UCase(form_brujula.opcion)
            If txt1.Length > 1 Then
                ' Keeps two characters, first upper and second lower. For example, "ne" becomes
                ' "Ne", "n" becomes "N", and "nne" becomes "Nn".
                txt1 = UCase(txt1.Chars(0)) & LCase(txt1.Chars(1))
            End If
            sender.text = txt1
            array_cerramientos(idx).sOrientacion = txt1
        End If
        form_brujula.Dispose()
    End Sub

    ''' <summary>
    ''' Fires on any text change of the location combo, including SelectedIndex changes made by code
    ''' once the handler is attached. Text matching none of the three localized names is stored but
    ''' draws nothing.
    ''' </summary>
    Private Sub cambia_ubicacion(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim idx As Integer = CInt(sender.parent.id_array.ToString)
        array_cerramientos(idx).sUbicacion = sender.text
        Select Case sender.text
            Case sSolo
                Call pinta(1)
            Case sTeito
                Call pinta(2)
            Case sPeche
                Call pinta(3)

        End Select
    End Sub

    Private Sub cambia_descripcion(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim idx As Integer = CInt(sender.parent.id_array.ToString)
        array_cerramientos(idx).sDescripcion = sender.text
    End Sub

    Private Sub cambia_superficie(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim idx As Integer = CInt(sender.parent.id_array.ToString)
        ' Empty text keeps the previous value. A period becomes a comma before CDbl, so "12.5" is
        ' parsed as "12,5". Text that fails to parse shows message 126 and stores 0.
        If sender.text <> "" Then
            Try
                array_cerramientos(idx).dSuperficie = CDbl(Replace(sender.text, ".", ","))
            Catch ex As Exception
                Call mostrar_mensaje(126, True, MsgBoxStyle.Exclamation, "")
                array_cerramientos(idx).dSuperficie = 0
            End Try
        End If
    End Sub

    Private Sub cambia_cerramiento(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim idx As Integer = CInt(sender.parent.id_array.ToString)
        Dim dresultado As Double
        'Comprobar si el dato de la Kc es distinto de Null
        If LCase(ds_cerramiento.Tables(0).Rows(array_cerramientos(idx).control.cbox_cerramiento.SelectedIndex).Item("Kc").GetType.ToString) = "system.dbnull" Then
            dresultado = 0
        Else
            dresultado = ds_cerramiento.Tables(0).Rows(array_cerramientos(idx).control.cbox_cerramiento.SelectedIndex).Item("Kc")
        End If
        array_cerramientos(idx).dKc = dresultado
        array_cerramientos(idx).sNombre_cerr = sender.text
    End Sub

    Private Sub pinta_local(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Redraws the diagram for whichever location the focused row's sibling cb_ubicacion
        ' currently shows.
        Select Case sender.parent.cb_ubicacion.text
            Case sSolo
                Call pinta(1)
            Case sTeito
                Call pinta(2)
            Case sPeche
                Call pinta(3)

        End Select
    End Sub

    ''' <summary>
    ''' tb_renovaciones accepts only digits, backspace, comma, period and Return. Return is
    ''' swallowed and moves focus to the next control in tab order.
    ''' </summary>
    Private Sub control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_renovaciones.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Return) Then
                e.Handled = True
            Else
                'Añadido el control del retorno de carro para poder saltar de una casilla a otra con el tabulador 
                If e.KeyChar = Convert.ToChar(Keys.Return) Then
                    e.Handled = True
                    Me.SelectNextControl(sender, True, False, True, True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws two rhombuses 138 wide and 70 tall, offset 35 pixels vertically: puntos1 is the lower
    ''' one (floor) and puntos2 the upper one (ceiling). opcion 1 fills the floor, 2 fills the
    ''' ceiling and 3 fills the four side faces; any other value, such as the 0 from Panel1_Paint,
    ''' leaves only outlines. Drawing goes straight to the screen, so nothing is kept for later
    ''' repaints.
    ''' </summary>
    Private Sub pinta(ByVal opcion As Integer)
        Dim lapiz As New Pen(Color.FromArgb(46, 94, 124), 2)
        Dim brocha_fondo As New SolidBrush(Color.FromArgb(226, 236, 242))
        Dim brocha_naranja As New SolidBrush(Color.Orange)
        Dim grafico As Graphics = Panel1.CreateGraphics
        grafico.Clear(Color.White)

        Dim puntos1(3) As Point
        Dim puntos2(3) As Point

        puntos1(0) = New Point(2, 85)
        puntos1(1) = New Point(72, 50)
        puntos1(2) = New Point(140, 85)
        puntos1(3) = New Point(72, 120)

        puntos2(0) = New Point(2, 50)
        puntos2(1) = New Point(72, 15)
        puntos2(2) = New Point(140, 50)
        puntos2(3) = New Point(72, 85)

        grafico.FillPolygon(brocha_fondo, puntos1)
        grafico.FillPolygon(brocha_fondo, puntos2)

        If opcion = 1 Then grafico.FillPolygon(brocha_naranja, puntos1) 'solo
        If opcion = 2 Then grafico.FillPolygon(brocha_naranja, puntos2) 'teito
        ' The four quadrilaterals join matching edges of the two rhombuses to form the front-left,
        ' front-right, back-right and back-left walls.
        If opcion = 3 Then
            Dim puntos3(3) As Point

            'peche
            puntos3(0) = New Point(2, 50)
            puntos3(1) = New Point(2, 85)
            puntos3(2) = New Point(72, 120)
            puntos3(3) = New Point(72, 85)

            grafico.FillPolygon(brocha_naranja, puntos3)

            puntos3(0) = New Point(72, 85)
            puntos3(1) = New Point(72, 120)
            puntos3(2) = New Point(140, 85)
            puntos3(3) = New Point(140, 50)

            grafico.FillPolygon(brocha_naranja, puntos3)

            puntos3(0) = New Point(72, 15)
            puntos3(1) = New Point(72, 50)
            puntos3(2) = New Point(140, 85)
            puntos3(3) = New Point(140, 50)

            grafico.FillPolygon(brocha_naranja, puntos3)

            puntos3(0) = New Point(72, 15)
            puntos3(1) = New Point(72, 50)
            puntos3(2) = New Point(2, 85)
            puntos3(3) = New Point(2, 50)

            grafico.FillPolygon(brocha_naranja, puntos3)
        End If


        ' Outlines and the four vertical edges are drawn after the fills, so the orange highlight
        ' never hides them.
        grafico.DrawPolygon(lapiz, puntos2)
        grafico.DrawPolygon(lapiz, puntos1)

        grafico.DrawLine(lapiz, 2, 50, 2, 85)
        grafico.DrawLine(lapiz, 72, 120, 72, 85)
        grafico.DrawLine(lapiz, 140, 85, 140, 50)
        grafico.DrawLine(lapiz, 72, 50, 72, 15)

        brocha_fondo.Dispose()
        brocha_naranja.Dispose()
        lapiz.Dispose()
        grafico.Dispose()
    End Sub

#End Region

#Region "Funcions"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Re-reads every field from its row control, so values reach the array even for rows that
        ' have no change handlers attached.
        For i As Integer = 0 To array_cerramientos.Length - 1 Step 1
            With array_cerramientos(i)
                .sUbicacion = .control.cb_ubicacion.Text
                .sOrientacion = .control.lk_orientacion.Text
                .sDescripcion = .control.tb_descripcion.Text
                If .control.tb_superficie.Text <> "" Then
                    Try
                        .dSuperficie = CDbl(Replace(.control.tb_superficie.Text, ".", ","))
                    Catch ex As Exception
                        Call mostrar_mensaje(126, True, MsgBoxStyle.Exclamation, "")
                        .dSuperficie = 0
                    End Try
                End If
                .sNombre_cerr = .control.cbox_cerramiento.Text
                ' A null Kc in the selected row gives 0.
                If IsDBNull(.control.cbox_cerramiento.SelectedValue) Then
                    .dKc = 0
                Else
                    .dKc = CDbl(.control.cbox_cerramiento.SelectedValue)
                End If
                .iExterior = .control.cb_temp_ext.SelectedIndex
                .iUbicacion = .control.cb_ubicacion.SelectedIndex
            End With
        Next i

        ' Renovaciones/dia
        If tb_renovaciones.Text <> "" Then
            Try
                dRenovaciones = CDbl(Replace(tb_renovaciones.Text, ".", ","))
            Catch ex As Exception
                Call mostrar_mensaje(126, True, MsgBoxStyle.Exclamation, "")
                dRenovaciones = 0

            End Try
        Else
            dRenovaciones = 0
        End If

        ' Cando o volume da instalación sexa 0 hai que avisar da esta situación
        ' e non asignar nada, evitando así un error de división por cero máis adiante
        If dVolumen = 0 Then
            Dim form_msg As New Idiomas.Form_mensaxe(mostrar_mensaje("Mensaje_perdidas_calefaccion", False, MsgBoxStyle.Information, ""), mostrar_mensaje("Aceptar", False, MsgBoxStyle.Information, ""), mostrar_mensaje("Cancelar", False, MsgBoxStyle.Information, ""), "", MsgBoxStyle.DefaultButton2)
            If form_msg.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
                Exit Sub
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' The item order is what iExterior stores (0 terreo, 1 local_no_calefactado, 2 exterior). A
    ''' Nothing combo is skipped.
    ''' </summary>
    Private Sub elementos_exterior(ByVal cb As controles.control_combo_flat)
        If cb IsNot Nothing Then
            cb.Items.Clear()
            cb.Items.Add(mostrar_mensaje("terreo", False, MsgBoxStyle.Information, ""))
            cb.Items.Add(mostrar_mensaje("local_no_calefactado", False, MsgBoxStyle.Information, ""))
            cb.Items.Add(mostrar_mensaje("exterior", False, MsgBoxStyle.Information, ""))
            cb.SelectedIndex = 0
        End If

    End Sub

    Private Sub link_anhadir_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_anhadir.LinkClicked
        ' The new element goes at the end: with 4 elements, idx is 4 and the array grows to 5.
        Dim idx As Integer = array_cerramientos.Length
        ReDim Preserve array_cerramientos(idx)
        Dim control_cerramiento As New controles.control_perdidas
        Panel_controles.Controls.Add(control_cerramiento)
        ' AutoScrollPosition.Y is negative once the panel is scrolled. For example, with idx 5 and
        ' a scroll of 56 pixels, the row lands at 140 - 56 = 84, right under the last row.
        control_cerramiento.Location = New Point(0, idx * 28 + Panel_controles.AutoScrollPosition.Y)
        'Value asign to control of the array that includes the data of each controls
        array_cerramientos(idx).control = control_cerramiento
        With control_cerramiento
            cargar_elementos_ubicacion(.cb_ubicacion)
            .cb_ubicacion.SelectedIndex = 0
            .cbox_cerramiento.Text = ""
            .lk_orientacion.Text = "N"
            .tb_descripcion.Text = ""
            .tb_superficie.Text = "0"
            .cbox_cerramiento.DataSource = ds_cerramiento.Tables(0).Copy
            .cbox_cerramiento.DisplayMember = "nombre"
            .cbox_cerramiento.ValueMember = "Kc"
            elementos_exterior(.cb_temp_ext)
            If .cbox_cerramiento.Items.Count = 0 Then
                .cbox_cerramiento.Text = mostrar_mensaje("Non_existen_peches", False, MsgBoxStyle.Information, "")
            End If
        End With
        With array_cerramientos(idx)
            ' Read after DataSource is set, so the first row's Kc is stored. With an empty table,
            ' SelectedValue is Nothing and converts to 0; a null Kc leaves 0.
            If Not IsDBNull(.control.cbox_cerramiento.SelectedValue) Then .dKc = .control.cbox_cerramiento.SelectedValue
            .sNombre_cerr = .control.cbox_cerramiento.Text
        End With
        'Post instruction related with the control after load each value in the array
        control_cerramiento.id_array = idx
        'Click Handle
        AddHandler control_cerramiento.lk_orientacion.LinkClicked, AddressOf LinkClicked
        'Change Handle
        AddHandler control_cerramiento.cb_ubicacion.TextChanged, AddressOf cambia_ubicacion

        'Enter Handle
        AddHandler control_cerramiento.tb_descripcion.Enter, AddressOf pinta_local
        AddHandler control_cerramiento.tb_superficie.Enter, AddressOf pinta_local
        AddHandler control_cerramiento.cbox_cerramiento.Enter, AddressOf pinta_local
        AddHandler control_cerramiento.cb_ubicacion.Enter, AddressOf pinta_local
        AddHandler control_cerramiento.lk_orientacion.Enter, AddressOf pinta_local
    End Sub

    Private Sub link_eliminar_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_eliminar.LinkClicked
        If array_cerramientos.Length > 0 Then
            ' Removes the last row only. With one element, the ReDim to index -1 leaves an empty
            ' array; with none, nothing happens.
            Panel_controles.Controls.Remove(array_cerramientos(array_cerramientos.Length - 1).control)
            array_cerramientos(array_cerramientos.Length - 1).control.Dispose()
            ReDim Preserve array_cerramientos(array_cerramientos.Length - 2)
        End If
    End Sub

    Private Sub tb_renovaciones_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_renovaciones.TextChanged
        ' Keeps dRenovaciones in step with every edit, using the same period-to-comma replacement
        ' as Button1_Click.
        dRenovaciones = Global.funciones.funciones.obten_doble(Replace(tb_renovaciones.Text, ".", ","))
    End Sub

    Private Sub lb_axudaGradosDia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_axudaGradosDia.Click

    End Sub

    Private Sub lb_axudaGradosDia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_axudaGradosDia.MouseLeave
        form_axuda_Renovacions.Visible = False
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' Every repaint of the panel draws the diagram with no highlight; a row must be entered
        ' again to show its location.
        Call pinta(0)
    End Sub
#End Region

    Private Sub lb_axudaGradosDia_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Puts the help window at the label's screen position, 28 pixels lower, so it opens just
        ' below the label.
        form_axuda_Renovacions.Left = lb_axudaGradosDia.PointToScreen(New Point(0, 0)).X
        form_axuda_Renovacions.Top = lb_axudaGradosDia.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda_Renovacions.Visible = True
    End Sub

    Private Sub obtener_cerramientos_bd()
        acceso_bd.conexion = oconn_p
        ' Reads through the project connection oconn_p, and error_txt receives any error text from
        ' the query.
        ds_cerramiento = acceso_bd.ejecuta_consulta("SELECT * FROM Cerramiento_CTE", error_txt)
    End Sub
End Class
