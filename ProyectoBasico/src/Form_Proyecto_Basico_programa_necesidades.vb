' Builds a room-area schedule for a building. Each basement and each floor gets a panel of room
' name and area rows, and the room areas are summed into a useful-area total. Built and computable
' areas are collected alongside them in a consolidated table. On load, the level counts come from
' Datos_Proyecto, the panels and controls are generated, and stored rows from Est_Niv_Tab and
' Pro_Nec_Niv_Loc_Tab are copied into the controls. The parallel arrays plantas and
' plantas_construidas hold each level's controls, indexed from the deepest basement upward. The
' TextChanged and Leave handlers keep the per-level boxes, consolidated labels and grand totals in
' step. Saving writes levels and rooms back, reloads them to pick up database ids, then writes an
' XML report and turns it into RTF through an XSLT transform. Closing the form saves first when
' there are unsaved edits.
Imports System.IO
Imports System.Xml
Imports funciones.funciones

Partial Public Class Form_Proyecto_Basico_programa_necesidades
    Delegate Sub evento_estadoEventHandler(ByVal menu As String)

    ''' <summary>
    ''' Raised with the string "memoria" by grabar_estado and grabar_estado_finalizar, after the
    ''' form state has been recorded through oConn_P.
    ''' </summary>
    Event evento_estado As evento_estadoEventHandler

    ''' <summary>
    ''' One editable room row of a level panel. id_local holds the Pro_Nec_Niv_Loc_Tab id the row
    ''' was loaded from. The value 0 marks a row with no database record yet, which grabar_datos
    ''' then inserts instead of updating.
    ''' </summary>
    Private Structure struct_local_planta
        Dim tb_nombre As System.Windows.Forms.TextBox
        Dim tb_superficie As System.Windows.Forms.TextBox
        Dim tb_superficie_comp As System.Windows.Forms.TextBox
        Dim id_local As Integer
    End Structure

    ''' <summary>
    ''' Controls of one level's editing panel: its room rows, the built (tb_cons) and computable
    ''' (tb_comp) boxes, the useful-area total label and the warning icon beside the built box. It
    ''' also holds the display name used in panel titles, the consolidated table and the report.
    ''' </summary>
    Private Structure struct_plantas
        Dim array_loc() As struct_local_planta
        Dim nombre_planta As String
        Dim tb_comp As System.Windows.Forms.TextBox
        Dim tb_cons As System.Windows.Forms.TextBox
        Dim lb_util As System.Windows.Forms.Label
        Dim Control_adv As controles.control_advertencia
    End Structure

    ''' <summary>
    ''' One row of the consolidated table. The three labels live in Panel_cons and feed the grand
    ''' totals. util and computable keep numeric copies set by the summing methods, and tipo_planta
    ''' is written to Est_Niv_Tab as the level type.
    ''' </summary>
    Private Structure superf_construida
        Dim util As Double
        Dim construida As Double
        Dim computable As Double
        Dim lb_util As System.Windows.Forms.Label
        Dim lb_comp As System.Windows.Forms.Label
        Dim lb_construida As System.Windows.Forms.Label
        Dim tipo_planta As String 'p si es planta sobre rasante, s si es bajo rasante
    End Structure
    ''' <summary>
    ''' Project database. Every query and update here goes through acceso_bd on this connection, and
    ''' the saved form state is recorded on it too.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection 'conexion local Microsoft Access
    Public oConn_G As OleDb.OleDbConnection 'conexion local Microsoft Access
    ''' <summary>
    ''' Catalogue connection, used here only to look up the report file name and folder through
    ''' get_fichero_rtf and get_directorio_rtf.
    ''' </summary>
    Public oConn_Cat As OleDb.OleDbConnection 'conexion local Microsoft Access
    Public id_proyecto As Integer
    Public ruta_proyecto As String
    ''' <summary>
    ''' Set by edits in the room, built and computable boxes, and cleared after loading and after
    ''' each save. While True, closing the form triggers a save.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Receives the error text from each acceso_bd call and is overwritten by the next one. Only
    ''' limpiar_BDlocales reads it, to decide whether to go on.
    ''' </summary>
    Public error_txt As String = ""
    Private array_texbox() As texbox7
    Private array_texbox_cons() As Control_textbox5
    ''' <summary>
    ''' Report base name and folder from the catalogue. Files are built as ruta_proyecto &amp;
    ''' directorio &amp; separator &amp; fichero plus .xml, .xslt or _gen.rtf. No separator is added
    ''' between ruta_proyecto and directorio, so one of those two must supply it.
    ''' </summary>
    Private fichero As String
    Private directorio As String
    ''' <summary>
    ''' Viewer opened by Button3_Click. It is kept so the previous one can be closed before a new
    ''' report is shown.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Holds num_total + 1 panels: one per level in plantas order, then Panel_cons_total in the
    ''' last slot. That is why navigation and the progress bar have one step more than there are
    ''' levels.
    ''' </summary>
    Private paneles() As System.Windows.Forms.Panel
    ''' <summary>
    ''' Scrolling room-row panels nested inside each level panel, with the same index as paneles.
    ''' The last slot stays empty because the consolidated panel has no room rows.
    ''' </summary>
    Private paneles_locales() As System.Windows.Forms.Panel
    ''' <summary>
    ''' Index of the visible entry in paneles. The progress bar shows it one-based, as panel_actual
    ''' + 1.
    ''' </summary>
    Dim panel_actual As Integer
    Dim inicio As Boolean = True
    ''' <summary>
    ''' Shared data-access object. Each method points its conexion at oConn_P before querying, and
    ''' cerrar_conexion is called at the end of loading and saving.
    ''' </summary>
    Private acceso_bd As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Floor and basement counts read by obtener_niveles. Together they size every per-level array
    ''' and fix the offset between array index and database id_nivel.
    ''' </summary>
    Private numero_plantas As Integer
    Private numero_sotanos As Integer
    Dim funciones As New funciones.funciones()
    ''' <summary>
    ''' Parallel arrays of length numero_sotanos + numero_plantas. Index 0 is the deepest basement,
    ''' basements fill the first numero_sotanos slots, and the first floor above them sits at index
    ''' numero_sotanos. The database level id is index − numero_sotanos.
    ''' </summary>
    Private plantas() As struct_plantas
    Private plantas_construidas() As superf_construida

    ''' <summary>
    ''' Stores the three connections before Load runs, because obtener_niveles and cargar_datos need
    ''' oConn_P. The Closing handler is attached here rather than with Handles, and it saves pending
    ''' edits on close.
    ''' </summary>
    Public Sub New(ByVal conG_in As OleDb.OleDbConnection, ByVal conP_in As OleDb.OleDbConnection, ByVal conCAT_in As OleDb.OleDbConnection)

        ' El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        oConn_G = conG_in
        oConn_P = conP_in
        oConn_Cat = conCAT_in

        ' Agregue el código de inicialización después de llamar a InitializeComponent

        AddHandler MyBase.Closing, AddressOf Form_Proyecto_Basico_programa_necesidades_Closing
    End Sub

    ''' <summary>
    ''' Steps one panel back. At panel 0 the visibility is left alone, but the progress bar and
    ''' drawing are still refreshed. All panels are hidden before the target is shown, so only one
    ''' is visible at a time.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        Dim i As Integer

        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        pintar_estruct()
    End Sub


    ''' <summary>
    ''' Steps one panel forward and stops at the consolidated panel in the last slot of paneles. It
    ''' then syncs the progress bar and redraws the level diagram so the current level is
    ''' highlighted.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        Dim i As Integer

        'para que no tenga desplazamientos
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        pintar_estruct()
    End Sub


    ''' <summary>
    ''' Jumps to the panel under the clicked step of the progress bar, sizing the steps from the
    ''' sender's width.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim TamanhoTotalBarra As Integer
        Dim desplazamiento_x As Integer
        Dim PasosTotales As Integer
        Dim pos_paso As Double
        Dim pos_radical As Double

        'hacer que al clickar en la barra de progreso se situe en un panel
        'y ajustar  las coordenadas del click con la medida del paso
        desplazamiento_x = CInt(sender.location.x)
        TamanhoTotalBarra = CInt(sender.size.width)
        PasosTotales = progressCaracteristicas.PasosTotales
        ' Computes the step width in pixels, then the step index of the click. With width 809
        ' and 5 steps, the width is round(809 / 5) = 162, and a click at X = 400 selects
        ' panel 400 \ 162 = 2.
        pos_paso = Math.Round(TamanhoTotalBarra / PasosTotales)
        pos_radical = e.X \ pos_paso
        Dim i As Integer
        ' Rejects step indexes outside the bar. With width 800 and 6 steps, the step is
        ' round(133.3) = 133. A click at X = 799 gives 799 \ 133 = 6, which equals PasosTotales
        ' and is ignored, so the current panel stays shown.
        If pos_radical < progressCaracteristicas.PasosTotales And pos_radical >= 0 Then
            panel_actual = CInt(pos_radical)
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        pintar_estruct()

    End Sub

    ''' <summary>
    ''' Order matters here. obtener_niveles sets the counts that crear_paneles uses to size the
    ''' arrays, and the controls must exist before cargar_datos fills them. modificado is reset last
    ''' because filling the boxes fires the TextChanged handlers that set it.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_programa_necesidades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim pos_panel_cons As Integer

        obtener_niveles()
        crear_paneles()
        pos_panel_cons = numero_plantas + numero_sotanos
        ' The designer's consolidated panel takes the last slot, after the generated level panels.
        ' With 2 basements and 3 floors it goes to paneles(5).
        paneles(pos_panel_cons) = Panel_cons_total
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        paneles(0).Visible = True
        'a adimir los objetos del panel de consolidado

        For i = 0 To paneles.Length - 1 - 1
            poner_objetos_cons(i)
            poner_textbox(paneles(i), i)
        Next
        cargar_datos()
        pintar_estruct()
        modificado = False
    End Sub

    ''' <summary>
    ''' Draws the building as a stack of isometric rhombi, one per level from the lowest basement
    ''' upward, plus one more on top that closes the outline. It highlights the level whose panel is
    ''' shown and marks the ground line above the basements.
    ''' </summary>
    Private Sub pintar_estruct()
        Dim i As Integer
        Dim pen_ref_actual As New Pen(Color.Blue, 2)
        Dim sombra As New Pen(Color.LightSteelBlue, 2)
        Dim ref_pen_borde As New Pen(Color.FromArgb(46, 94, 124), 3)
        Dim pen_actual As New Pen(Color.Orange, 2)
        Dim g As Graphics
        Dim puntos(3) As Point
        Dim num_plantas_total As Integer
        Dim punto As Point
        Dim tamano As Integer
        Dim num_actual As Integer

        ' Draws straight onto the panel surface and clears it first, so every call repaints the
        ' whole diagram.
        g = Panel_estructura.CreateGraphics
        g.Clear(Color.White)

        num_plantas_total = numero_plantas + numero_sotanos
        ' Vertical spacing between levels in pixels. For 5 levels, CInt(260 / 5) = 52, which is
        ' over 50 and becomes 40. For 6 levels it is 43 and stays 43, so spacings from 41 to 50
        ' are kept as computed.
        tamano = CInt(260 / num_plantas_total)
        If tamano > 50 Then
            tamano = 40
        End If

        ' Zero-based index of the shown panel. When the consolidated panel is shown it equals
        ' num_plantas_total, so no level is highlighted.
        num_actual = progressCaracteristicas.PosicionActual - 1

        ' Runs num_plantas_total + 1 times. The extra rhombus at the top closes the diagram and is
        ' never highlighted.
        For i = 0 To num_plantas_total
            'coordenadas primera planta
            punto = New Point(40, 345 - tamano * i)
            puntos(0) = punto
            punto = New Point(140, 295 - tamano * i)
            puntos(1) = punto
            punto = New Point(240, 345 - tamano * i)
            puntos(2) = punto
            punto = New Point(140, 395 - tamano * i)
            puntos(3) = punto

            'pintar todas las lineas
            g.DrawPolygon(ref_pen_borde, puntos)

            'pintar posición actual
            If i = num_actual And Not i = num_plantas_total Then
                'pintem la planta actual
                g.FillPolygon(New SolidBrush(Color.Orange), puntos)
            Else
                g.FillPolygon(New SolidBrush(Color.FromArgb(226, 236, 242)), puntos)
                ' Levels below numero_sotanos are basements and get the darker fill.
                If i < numero_sotanos Then 'es sotano
                    g.FillPolygon(New SolidBrush(Color.FromArgb(189, 203, 222)), puntos)
                Else 'es planta
                    g.FillPolygon(New SolidBrush(Color.FromArgb(226, 236, 242)), puntos)
                End If
            End If

            ' At the first level above the basements, two six-point green bands are drawn over the
            ' rhombus edges to show the ground surface. Three text lines follow to their right.
            If i = numero_sotanos Then
                'poner cubierta bajo rasante
                Dim puntos2(5) As Point
                punto = New Point(38, 345 - tamano * i)
                puntos2(0) = punto
                punto = New Point(140, 397 - tamano * i)
                puntos2(1) = punto
                punto = New Point(242, 345 - tamano * i)
                puntos2(2) = punto
                punto = New Point(260, 345 - tamano * i)
                puntos2(3) = punto
                punto = New Point(140, 405 - tamano * i)
                puntos2(4) = punto
                punto = New Point(20, 345 - tamano * i)
                puntos2(5) = punto
                g.FillPolygon(New SolidBrush(Color.SeaGreen), puntos2)

                'pintar tapa bajo rasante
                punto = New Point(38, 345 - tamano * i)
                puntos2(0) = punto
                punto = New Point(140, 293 - tamano * i)
                puntos2(1) = punto
                punto = New Point(242, 345 - tamano * i)
                puntos2(2) = punto
                punto = New Point(260, 345 - tamano * i)
                puntos2(3) = punto
                punto = New Point(140, 280 - tamano * i)
                puntos2(4) = punto
                punto = New Point(18, 345 - tamano * i)
                puntos2(5) = punto
                g.FillPolygon(New SolidBrush(Color.SeaGreen), puntos2)
                g.DrawString(mostrar_mensaje(31, False, MsgBoxStyle.Information, ""), New Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.SeaGreen), 244, 300 - tamano * i)
                g.DrawString(mostrar_mensaje(32, False, MsgBoxStyle.Information, ""), New Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.SeaGreen), 248, 310 - tamano * i)
                g.DrawString(mostrar_mensaje(33, False, MsgBoxStyle.Information, ""), New Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.SeaGreen), 244, 320 - tamano * i)

            End If

        Next

        'hacer lineas vericales
        g.DrawLine(ref_pen_borde, 40, 345, 40, 345 - tamano * num_plantas_total)
        g.DrawLine(ref_pen_borde, 140, 395, 140, 395 - tamano * num_plantas_total)
        g.DrawLine(ref_pen_borde, 240, 345, 240, 345 - tamano * num_plantas_total)

        ' Caption placed just above the top rhombus.
        g.DrawString(mostrar_mensaje(30, False, MsgBoxStyle.Information, ""), New Drawing.Font("arial", 8, FontStyle.Regular), New SolidBrush(Color.SeaGreen), 120, 330 - tamano * num_plantas_total)


    End Sub

    ''' <summary>
    ''' Fills the controls from the database. For each basement and floor it loads the built and
    ''' computable figures from Est_Niv_Tab and the rooms of that level from Pro_Nec_Niv_Loc_Tab.
    ''' Room rows are added when the stored rooms outnumber them.
    ''' </summary>
    Private Sub cargar_datos()

        ''''PARA CADA SOTANO
        Dim i As Integer
        Dim k As Integer
        Dim j As Integer
        Dim dset As DataSet
        Dim dset_locales As DataSet
        Dim offset_sotano As Integer
        Dim planta_consultada As Integer


        acceso_bd.conexion = oConn_P
        ' Basement rows are ordered by id_nivel, so the most negative (deepest) level comes first,
        ' matching index 0 of plantas.
        dset = acceso_bd.ejecuta_consulta("SELECT * FROM Est_Niv_Tab where tipo_planta=" & Chr(34) & "s" & Chr(34) & " order by id_nivel", error_txt)
        For i = 0 To funciones.MIN(dset.Tables(0).Rows.Count - 1, numero_sotanos - 1)
            offset_sotano = 0
            planta_consultada = 0
            ' Aligns stored basements with the top of the basement slots. With 3 basements and 2
            ' rows, offset_sotano = 1 and the rows fill slots 1 and 2. With 2 basements and 3
            ' rows, planta_consultada = 1 and rows 1 and 2 fill slots 0 and 1, skipping the
            ' deepest row.
            If dset.Tables(0).Rows.Count < numero_sotanos Then
                offset_sotano = numero_sotanos - dset.Tables(0).Rows.Count
            Else
                planta_consultada = dset.Tables(0).Rows.Count - numero_sotanos
            End If

            ' Writing these labels fires computable_TextChanged and construida_TextChanged, which
            ' refresh the grand totals.
            plantas_construidas(i + offset_sotano).lb_comp.Text = FixNull(dset.Tables(0).Rows(i + planta_consultada).Item("computable"))
            plantas_construidas(i + offset_sotano).lb_construida.Text = FixNull(dset.Tables(0).Rows(i + planta_consultada).Item("total"))
            'poner los locales
            dset_locales = acceso_bd.ejecuta_consulta("SELECT * FROM Pro_Nec_Niv_Loc_Tab where id_nivel=" & dset.Tables(0).Rows(i + planta_consultada).Item("id_nivel").ToString(), error_txt)
            ' Grows the level's rows one at a time so every stored room has a row. Rows are never
            ' removed here, so extra rows from earlier loads remain.
            Do While dset_locales.Tables(0).Rows.Count > plantas(i + offset_sotano).array_loc.Length
                incrementa_local(i + offset_sotano)
            Loop
            For k = 0 To dset_locales.Tables(0).Rows.Count - 1
                plantas(i + offset_sotano).array_loc(k).tb_nombre.Text = dset_locales.Tables(0).Rows(k).Item("nombre_local").ToString
                ' A stored area of 0 is shown as an empty box. A dot in the stored number is shown
                ' as a comma, the separator the summing code parses.
                If dset_locales.Tables(0).Rows(k).Item("superficie_local") = 0 Then
                    plantas(i + offset_sotano).array_loc(k).tb_superficie.Text = ""
                Else
                    plantas(i + offset_sotano).array_loc(k).tb_superficie.Text = Replace(dset_locales.Tables(0).Rows(k).Item("superficie_local").ToString, ".", ",")
                End If
                ' Keeping the database id lets grabar_datos update or delete this room rather than
                ' insert it again.
                plantas(i + offset_sotano).array_loc(k).id_local = CInt(dset_locales.Tables(0).Rows(k).Item("id").ToString)
            Next
            ' The level's own built and computable boxes receive the same values as the
            ' consolidated labels.
            plantas(i + offset_sotano).tb_cons.Text = FixNull(dset.Tables(0).Rows(i + planta_consultada).Item("total"))
            plantas(i + offset_sotano).tb_comp.Text = FixNull(dset.Tables(0).Rows(i + planta_consultada).Item("computable"))
        Next


        ''''''''PARA CADA PLANTA
        dset = acceso_bd.ejecuta_consulta("SELECT * FROM Est_Niv_Tab where tipo_planta=" & Chr(34) & "p" & Chr(34) & " order by id_nivel", error_txt)
        For i = 0 To funciones.MIN(dset.Tables(0).Rows.Count - 1, numero_plantas - 1)
            plantas_construidas(i + numero_sotanos).lb_comp.Text = FixNull(dset.Tables(0).Rows(i).Item("computable"))
            plantas_construidas(i + numero_sotanos).lb_construida.Text = FixNull(dset.Tables(0).Rows(i).Item("total"))
            'poner los locales
            dset_locales = acceso_bd.ejecuta_consulta("SELECT * FROM Pro_Nec_Niv_Loc_Tab where id_nivel=" & dset.Tables(0).Rows(i).Item("id_nivel").ToString(), error_txt)
            Do While dset_locales.Tables(0).Rows.Count > plantas(i + numero_sotanos).array_loc.Length
                incrementa_local(i + numero_sotanos)
            Loop
            For j = 0 To dset_locales.Tables(0).Rows.Count - 1
                plantas(i + numero_sotanos).array_loc(j).tb_nombre.Text = dset_locales.Tables(0).Rows(j).Item("nombre_local").ToString
                If dset_locales.Tables(0).Rows(j).Item("superficie_local") = 0 Then
                    plantas(i + numero_sotanos).array_loc(j).tb_superficie.Text = ""
                Else
                    plantas(i + numero_sotanos).array_loc(j).tb_superficie.Text = Replace(dset_locales.Tables(0).Rows(j).Item("superficie_local").ToString, ".", ",")
                End If
                plantas(i + numero_sotanos).array_loc(j).id_local = CInt(dset_locales.Tables(0).Rows(j).Item("id").ToString)
            Next
            plantas(i + numero_sotanos).tb_cons.Text = FixNull(dset.Tables(0).Rows(i).Item("total"))
            plantas(i + numero_sotanos).tb_comp.Text = FixNull(dset.Tables(0).Rows(i).Item("computable"))
        Next
        acceso_bd.cerrar_conexion()

    End Sub

    ''' <summary>
    ''' Adds one row to the consolidated table for level i: a name label and three value labels
    ''' placed under the designer's column titles. Rows are 24 pixels apart below a one-row gap, so
    ''' i = 0 sits 48 pixels below the titles and i = 1 sits at 72.
    ''' </summary>
    Private Sub poner_objetos_cons(ByVal i As Integer)
        Dim lb As Label
        Dim puntos_tit As Point
        Dim puntos_lb As Point

        'enmarcar el label con el nombre de la planta
        lb = New Label
        Panel_cons.Controls.Add(lb)
        lb.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        lb.Size = New Size(lb_tit_planta.Width, 24)
        puntos_tit = lb_tit_planta.Location
        puntos_lb = New Point(puntos_tit.X, puntos_tit.Y + 24 * (i + 1) + 24)
        lb.location = puntos_lb
        lb.text = plantas(i).nombre_planta
        ' The name lets recargar_formulario find this label again through Panel_cons.Controls.
        lb.Name = "nombre_planta_" & i.ToString
        lb.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)

        'enmarcar el label de superficies útiles
        lb = New Label
        Panel_cons.Controls.Add(lb)
        lb.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        lb.Size = New Size(lb_tit_util.Width, 24)
        puntos_tit = lb_tit_util.Location
        puntos_lb = New Point(puntos_tit.X, puntos_tit.Y + 24 * (i + 1) + 24)
        lb.location = puntos_lb
        lb.text = 0
        lb.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        ' The value labels are stored in plantas_construidas(i) and wired to the total handlers.
        ' Any write to them updates total_util, total_computable or total_construida.
        plantas_construidas(i).lb_util = lb
        AddHandler lb.TextChanged, AddressOf util_TextChanged

        'enmarcar el label de superficies computables construidas
        lb = New Label
        Panel_cons.Controls.Add(lb)
        lb.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        lb.Size = New Size(lb_tit_comp.Width, 24)
        puntos_tit = lb_tit_comp.Location
        puntos_lb = New Point(puntos_tit.X, puntos_tit.Y + 24 * (i + 1) + 24)
        lb.location = puntos_lb
        lb.text = 0
        lb.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        plantas_construidas(i).lb_comp = lb
        AddHandler lb.TextChanged, AddressOf computable_TextChanged

        'enmarcar el label de superficies construidas
        lb = New Label
        Panel_cons.Controls.Add(lb)
        lb.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        lb.Size = New Size(lb_tit_construida.Width, 24)
        puntos_tit = lb_tit_construida.Location
        puntos_lb = New Point(puntos_tit.X, puntos_tit.Y + 24 * (i + 1) + 24)
        lb.location = puntos_lb
        lb.TextAlign = Drawing.ContentAlignment.TopLeft
        lb.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        lb.text = 0
        plantas_construidas(i).lb_construida = lb
        AddHandler lb.TextChanged, AddressOf construida_TextChanged

    End Sub

    ''' <summary>
    ''' Builds the editing controls of one level: column headers and an initial set of room rows
    ''' inside that level's scrolling panel. Below them go the useful total, the built and
    ''' computable boxes and the hidden warning icon. Each control is stored in plantas(num_planta)
    ''' so the other methods reach it by index.
    ''' </summary>
    Private Sub poner_textbox(ByVal panel_planta As System.Windows.Forms.Panel, ByVal num_planta As Integer)
        Dim etiqueta As System.Windows.Forms.Label
        Dim etiqueta2 As System.Windows.Forms.Label
        Dim etiquetaTotal_utiles As System.Windows.Forms.Label
        Dim i As Integer
        Dim Control_adv As controles.control_advertencia

        panel_planta.SuspendLayout()

        etiqueta = New System.Windows.Forms.Label
        panel_planta.Controls.Add(etiqueta)
        etiqueta.BorderStyle = BorderStyle.FixedSingle
        etiqueta.Size = New System.Drawing.Size(204, 23)
        etiqueta.Location = New System.Drawing.Point(16, 72)
        etiqueta.Name = "label_titulo"
        etiqueta.Text = mostrar_mensaje(28, False, MsgBoxStyle.Information, "")
        etiqueta.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)

        etiqueta2 = New System.Windows.Forms.Label
        panel_planta.Controls.Add(etiqueta2)
        etiqueta2.BorderStyle = BorderStyle.FixedSingle
        etiqueta2.Size = New System.Drawing.Size(128, 23)
        etiqueta2.Location = New System.Drawing.Point(232, 72)
        etiqueta2.Text = mostrar_mensaje(29, False, MsgBoxStyle.Information, "")
        etiqueta2.Name = "label_titulo2"
        etiqueta2.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)


        ' Room rows are 25 pixels apart (the 23-pixel header height plus 2) inside
        ' paneles_locales, so row 3 sits at y = 75 within the scrolling panel.
        For i = 0 To plantas(num_planta).array_loc.Length - 1
            Dim textbox_nombre As System.Windows.Forms.TextBox
            Dim txtbox_superficie As controles.Textbox_num

            'textbox nombre local
            textbox_nombre = New System.Windows.Forms.TextBox
            paneles_locales(num_planta).Controls.Add(textbox_nombre)
            textbox_nombre.BorderStyle = BorderStyle.FixedSingle
            textbox_nombre.Location = New System.Drawing.Point(16, i * (etiqueta.Height + 2))
            textbox_nombre.Size = New System.Drawing.Size(204, 20)
            textbox_nombre.TextAlign = HorizontalAlignment.Left
            textbox_nombre.Text = ""
            AddHandler textbox_nombre.TextChanged, AddressOf manejador_modificado
            plantas(num_planta).array_loc(i).tb_nombre = textbox_nombre

            'textbox superficie local
            txtbox_superficie = New controles.Textbox_num
            paneles_locales(num_planta).Controls.Add(txtbox_superficie)
            txtbox_superficie.BorderStyle = BorderStyle.FixedSingle
            txtbox_superficie.Location = New System.Drawing.Point(232, i * (etiqueta.Height + 2))
            txtbox_superficie.Size = New System.Drawing.Size(128, 20)
            txtbox_superficie.TextAlign = HorizontalAlignment.Right
            txtbox_superficie.Text = ""
            ' Only area boxes trigger the re-summing; name boxes just mark the form as modified.
            AddHandler txtbox_superficie.TextChanged, AddressOf TextBox_locales_TextChanged

            plantas(num_planta).array_loc(i).tb_superficie = txtbox_superficie
            plantas(num_planta).array_loc(i).id_local = 0

        Next

        'hacer etiqueta total utiles
        etiquetaTotal_utiles = New System.Windows.Forms.Label
        etiquetaTotal_utiles.BorderStyle = BorderStyle.None
        ' Footer rows sit below the scrolling panel at 72 + n × 25 + 28. That gives 375 for the
        ' useful total, 400 for the built box and 425 for the computable box.
        etiquetaTotal_utiles.Location = New System.Drawing.Point(16, 72 + 11 * (etiqueta.Height + 2) + 28)
        etiquetaTotal_utiles.Size = New System.Drawing.Size(204, 23)
        etiquetaTotal_utiles.TextAlign = ContentAlignment.MiddleRight
        etiquetaTotal_utiles.Text = "TOTAL"
        panel_planta.Controls.Add(etiquetaTotal_utiles)

        'en cada caso pongo el total del local
        Dim total_utiles As System.Windows.Forms.Label
        total_utiles = New System.Windows.Forms.Label
        total_utiles.BorderStyle = BorderStyle.FixedSingle
        total_utiles.Location = New System.Drawing.Point(232, 72 + 11 * (etiqueta.Height + 2) + 28)
        total_utiles.Size = New System.Drawing.Size(128, 23)
        total_utiles.TextAlign = ContentAlignment.MiddleRight
        total_utiles.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        total_utiles.Text = ""
        plantas(num_planta).lb_util = total_utiles
        panel_planta.Controls.Add(total_utiles)

        'hacer etiqueta total construida
        etiquetaTotal_utiles = New System.Windows.Forms.Label
        etiquetaTotal_utiles.BorderStyle = BorderStyle.None
        etiquetaTotal_utiles.Location = New System.Drawing.Point(16, 72 + 12 * (etiqueta.Height + 2) + 28)
        etiquetaTotal_utiles.Size = New System.Drawing.Size(204, 23)
        etiquetaTotal_utiles.TextAlign = ContentAlignment.MiddleRight
        etiquetaTotal_utiles.Name = "label_tit_tot_cons"
        etiquetaTotal_utiles.Text = mostrar_mensaje(34, False, MsgBoxStyle.Information, "") & " " & mostrar_mensaje(33, False, MsgBoxStyle.Information, "")
        panel_planta.Controls.Add(etiquetaTotal_utiles)

        'hacer costable total construida
        Dim total_construida_planta As controles.Textbox_num
        total_construida_planta = New controles.Textbox_num
        total_construida_planta.BorderStyle = BorderStyle.FixedSingle
        total_construida_planta.Location = New System.Drawing.Point(232, 72 + 12 * (etiqueta.Height + 2) + 28)
        total_construida_planta.Size = New System.Drawing.Size(128, 20)
        total_construida_planta.TextAlign = HorizontalAlignment.Right
        total_construida_planta.Text = ""
        plantas(num_planta).tb_cons = total_construida_planta
        ' Typing here recomputes the built total from lb_construida. This box only updates that
        ' label on Leave, through construida_leave.
        AddHandler total_construida_planta.TextChanged, AddressOf construida_TextChanged
        panel_planta.Controls.Add(total_construida_planta)

        'hacer mensaje advertencia si la superficie construida es menor que la útil
        Control_adv = New controles.control_advertencia
        Control_adv.BackColor = System.Drawing.Color.White
        Control_adv.CorDeFondo = System.Drawing.Color.White
        Control_adv.Cursor = System.Windows.Forms.Cursors.Hand
        Control_adv.Location = New System.Drawing.Point(total_construida_planta.Left + total_construida_planta.Width + 4, total_construida_planta.Top)
        Control_adv.mensaxe = "ADVERTENCIA: " & Chr(34) & "La superficie construída debe ser mayor o igual a la superficie útil" & Chr(34)
        Control_adv.Name = "Control_adv_sup_construida"
        Control_adv.Size = New System.Drawing.Size(24, 24)
        Control_adv.TabIndex = 299
        Control_adv.Visible = False
        plantas(num_planta).Control_adv = Control_adv
        AddHandler total_construida_planta.Leave, AddressOf construida_leave
        panel_planta.Controls.Add(Control_adv)

        'hacer etiqueta total computables
        etiquetaTotal_utiles = New System.Windows.Forms.Label
        etiquetaTotal_utiles.BorderStyle = BorderStyle.None
        etiquetaTotal_utiles.Location = New System.Drawing.Point(16, 72 + 13 * (etiqueta.Height + 2) + 28)
        etiquetaTotal_utiles.Size = New System.Drawing.Size(204, 23)
        etiquetaTotal_utiles.TextAlign = ContentAlignment.MiddleRight
        etiquetaTotal_utiles.Name = "label_tit_tot_comp"
        etiquetaTotal_utiles.Text = mostrar_mensaje(34, False, MsgBoxStyle.Information, "")
        panel_planta.Controls.Add(etiquetaTotal_utiles)

        'hacer costable total computable
        Dim total_computa As controles.Textbox_num
        total_computa = New controles.Textbox_num
        total_computa.BorderStyle = BorderStyle.FixedSingle
        total_computa.Location = New System.Drawing.Point(232, 72 + 13 * (etiqueta.Height + 2) + 28)
        total_computa.Size = New System.Drawing.Size(128, 20)
        total_computa.TextAlign = HorizontalAlignment.Right
        total_computa.Text = ""
        AddHandler total_computa.TextChanged, AddressOf computable_TextChanged
        ' As with the built box, the consolidated computable label is only updated on Leave.
        AddHandler total_computa.Leave, AddressOf computable_leave
        plantas(num_planta).tb_comp = total_computa
        panel_planta.Controls.Add(total_computa)

        panel_planta.ResumeLayout(True)


    End Sub


    ''' <summary>
    ''' Key filter that lets digits, backspace, comma and dot through and swallows every other key.
    ''' Enter moves focus to the next control, wrapping past the last one.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) _
              And e.KeyChar <> "," _
              And e.KeyChar <> "." _
              And e.KeyChar <> Convert.ToChar(Keys.Return) _
              Then
                e.Handled = True
            Else
                If e.KeyChar = Convert.ToChar(Keys.Return) Then
                    e.Handled = True
                    Me.SelectNextControl(sender, True, False, True, True)

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the floor and basement counts for the project at ruta_proyecto. Double quotes in the
    ''' path are doubled so the quoted literal stays intact. With no matching row it falls back to
    ''' one floor and no basements.
    ''' </summary>
    Private Sub obtener_niveles()
        Dim consulta As String
        Dim dset As DataSet

        consulta = "SELECT * FROM Datos_Proyecto WHERE ruta_proyecto = " & Chr(34) & Replace(ruta_proyecto, Chr(34), Chr(34) & Chr(34)) & Chr(34)
        acceso_bd.conexion = oConn_P
        dset = acceso_bd.ejecuta_consulta(consulta, error_txt)
        If dset.Tables(0).Rows.Count > 0 Then
            numero_plantas = dset.Tables(0).Rows(0).Item("num_plantas")
            numero_sotanos = dset.Tables(0).Rows(0).Item("num_sotanos")
        Else
            numero_plantas = 1
            numero_sotanos = 0
        End If
        acceso_bd.cerrar_conexion()

    End Sub

    ''' <summary>
    ''' Sizes the per-level arrays, names each level, and creates a level panel with its add-room
    ''' link, title and nested room panel. It must run after obtener_niveles and before
    ''' poner_objetos_cons and poner_textbox, which fill the arrays it sizes.
    ''' </summary>
    Private Sub crear_paneles()
        'crear arrays
        Dim i As Integer
        Dim num_total As Integer

        num_total = numero_plantas + numero_sotanos
        ' An upper bound of num_total gives num_total + 1 slots; the last one is kept for the
        ' consolidated panel.
        ReDim Preserve paneles(num_total)
        ReDim Preserve paneles_locales(num_total)

        'se mantiene la nomenclatura oficial del CTE para los array_plantas y plantas_construidas
        ReDim plantas(num_total - 1)
        ReDim plantas_construidas(num_total - 1)

        'poner componentes: nombre, variables.
        'CUIDADO RECORRO LOS ARRAYS PARA SELECCIONAR EL LUGAR DONDE VAN INSERTADOS
        'PERO DENTRO DEL FOR AL HACER referencia a un array del tipo PLANTAS o PLANTAS_CONSTRUIDAS
        'NO UTILIZAR LA VARIABLE i DEL FOR PUES REFENCIA AL ARRAY DEL FORMULARIO, NO DE LAS ESTRUCTURAS
        For i = numero_sotanos - 1 To 0 Step -1
            'array plantas
            ReDim Preserve plantas(i).array_loc(9)
            'nombre planta
            plantas(i).nombre_planta = mostrar_mensaje(27, False, MsgBoxStyle.Information, "") & " -" & (numero_sotanos - i).ToString
            plantas_construidas(i).tipo_planta = "s"
        Next

        Dim etiqueta As System.Windows.Forms.Label
        Dim link_anhadir As System.Windows.Forms.LinkLabel
        Dim panel_nuevo As System.Windows.Forms.Panel
        Dim panel_locales_nuevo As System.Windows.Forms.Panel

        For i = 0 To numero_plantas - 1
            'array plantas
            ReDim Preserve plantas(i + numero_sotanos).array_loc(9)
            ' The first floor above the basements gets its own name. Later floors are numbered 1,
            ' 2 and so on.
            If i = 0 Then
                'nombre planta
                plantas(i + numero_sotanos).nombre_planta = mostrar_mensaje(25, False, MsgBoxStyle.Information, "")

            Else
                'nombre planta
                plantas(i + numero_sotanos).nombre_planta = mostrar_mensaje(26, False, MsgBoxStyle.Information, "") & " " & i.ToString
            End If
            plantas_construidas(i + numero_sotanos).tipo_planta = "p"
        Next

        For i = 0 To num_total - 1

            panel_nuevo = New System.Windows.Forms.Panel
            panel_nuevo.SuspendLayout()
            panel_nuevo.AutoScroll = True
            panel_nuevo.Font = New System.Drawing.Font("Tahoma", 10.0!)
            panel_nuevo.Location = New System.Drawing.Point(4, 32)
            panel_nuevo.Name = "Panel_" & i.ToString
            panel_nuevo.Size = New System.Drawing.Size(540, 468)
            panel_nuevo.TabIndex = 43

            'anhadir link_label
            link_anhadir = New System.Windows.Forms.LinkLabel
            link_anhadir.Text = mostrar_mensaje(24, False, MsgBoxStyle.Information, "")
            link_anhadir.Name = "link_" & i.ToString
            ' The Tag carries the level index that anhadir_local passes to incrementa_local.
            link_anhadir.Tag = i
            link_anhadir.Font = New Drawing.Font("Tahoma", 8.0, FontStyle.Regular)
            link_anhadir.Location = New System.Drawing.Point(16, 372)
            link_anhadir.Size = New System.Drawing.Size(80, 20)
            AddHandler link_anhadir.LinkClicked, AddressOf anhadir_local
            panel_nuevo.Controls.Add(link_anhadir)

            etiqueta = New System.Windows.Forms.Label
            etiqueta.Text = plantas(i).nombre_planta
            etiqueta.Font = New Drawing.Font("Tahoma", 12.0, FontStyle.Bold)
            etiqueta.Location = New System.Drawing.Point(300, 20)
            etiqueta.Size = New System.Drawing.Size(200, 30)
            etiqueta.Name = "nombre_planta"
            panel_nuevo.Controls.Add(etiqueta)

            Me.Controls.Add(panel_nuevo)
            panel_nuevo.ResumeLayout(False)
            paneles(i) = panel_nuevo

            'hacer  panel de locales
            panel_locales_nuevo = New System.Windows.Forms.Panel
            panel_locales_nuevo.SuspendLayout()
            panel_locales_nuevo.AutoScroll = True
            panel_locales_nuevo.Font = New System.Drawing.Font("Tahoma", 10.0!)
            panel_locales_nuevo.Location = New System.Drawing.Point(0, 98)
            panel_locales_nuevo.Name = "Panel2_" & i.ToString
            panel_locales_nuevo.Size = New System.Drawing.Size(380, 274)
            panel_locales_nuevo.TabIndex = 43
            panel_nuevo.Controls.Add(panel_locales_nuevo)
            panel_locales_nuevo.ResumeLayout(False)
            paneles_locales(i) = panel_locales_nuevo
        Next

        ' One progress step per level, plus one for the consolidated panel.
        progressCaracteristicas.PasosTotales = num_total + 1

    End Sub

    ''' <summary>
    ''' Adds a room row to the level whose index was stored in the clicked link's Tag.
    ''' </summary>
    Private Sub anhadir_local(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim iplanta As Integer

        iplanta = sender.tag
        incrementa_local(iplanta)
    End Sub

    ''' <summary>
    ''' Appends one room row to a level. It grows array_loc by one and places the new boxes one
    ''' pixel below the previous row's name box. It relies on the level already having a row, which
    ''' crear_paneles provides.
    ''' </summary>
    Private Sub incrementa_local(ByVal iplanta As Integer)
        Dim j As Integer
        Dim textbox_nombre As System.Windows.Forms.TextBox
        Dim txtbox_superficie As controles.Textbox_num


        ReDim Preserve plantas(iplanta).array_loc(plantas(iplanta).array_loc.Length)

        j = plantas(iplanta).array_loc.Length - 1

        'texbox_superficie textbox nombre local
        textbox_nombre = New System.Windows.Forms.TextBox
        paneles_locales(iplanta).Controls.Add(textbox_nombre)
        textbox_nombre.BorderStyle = BorderStyle.FixedSingle
        textbox_nombre.Location = New System.Drawing.Point(16, plantas(iplanta).array_loc(j - 1).tb_nombre.Top + plantas(iplanta).array_loc(j - 1).tb_nombre.Height + 1)
        textbox_nombre.Size = New System.Drawing.Size(204, 20)
        textbox_nombre.TextAlign = HorizontalAlignment.Left
        textbox_nombre.Text = ""
        AddHandler textbox_nombre.TextChanged, AddressOf manejador_modificado
        plantas(iplanta).array_loc(j).tb_nombre = textbox_nombre

        'textbox superficie local
        txtbox_superficie = New controles.Textbox_num
        paneles_locales(iplanta).Controls.Add(txtbox_superficie)
        txtbox_superficie.BorderStyle = BorderStyle.FixedSingle
        txtbox_superficie.Location = New System.Drawing.Point(232, plantas(iplanta).array_loc(j - 1).tb_nombre.Top + plantas(iplanta).array_loc(j - 1).tb_nombre.Height + 1)
        txtbox_superficie.Size = New System.Drawing.Size(128, 20)
        txtbox_superficie.TextAlign = HorizontalAlignment.Right
        txtbox_superficie.Text = ""
        AddHandler txtbox_superficie.TextChanged, AddressOf TextBox_locales_TextChanged

        plantas(iplanta).array_loc(j).tb_superficie = txtbox_superficie
        plantas(iplanta).array_loc(j).id_local = 0

    End Sub

    ''' <summary>
    ''' Saves only when comprueba_superficies passes, then records the state and raises
    ''' evento_estado.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        If comprueba_superficies() Then
            grabar_datos()
            grabar_estado()
        End If

    End Sub

    ''' <summary>
    ''' Stops at the first level whose useful area is greater than its built area, shows message 36
    ''' and returns False. Levels with either label empty are skipped. Useful 120 against built 100
    ''' fails; 100 against 100 passes.
    ''' </summary>
    Private Function comprueba_superficies() As Boolean
        Dim i As Integer

        'comprobar que la superficie útil no supere la construida
        For i = 0 To plantas_construidas.Length - 1
            If plantas_construidas(i).lb_util.Text <> "" And plantas_construidas(i).lb_construida.Text <> "" Then
                If CDbl(plantas_construidas(i).lb_util.Text) > CDbl(plantas_construidas(i).lb_construida.Text) Then
                    'error
                    mostrar_mensaje(36, True, MsgBoxStyle.Information, "")
                    Return False
                End If
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Turns a displayed decimal into SQL form: commas become dots and an empty string becomes 0,
    ''' so "12,5" gives "12.5".
    ''' </summary>
    Private Function replace_pto(ByVal texto As String) As String
        Dim cad_salida As String
        cad_salida = Replace(texto, ",", ".")
        If cad_salida = "" Then
            cad_salida = "0"
        End If
        Return cad_salida
    End Function

    ''' <summary>
    ''' Repaints the level diagram whenever the panel is invalidated.
    ''' </summary>
    Private Sub Panel_estructura_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_estructura.Paint
        pintar_estruct()
    End Sub

    'sumar superficies utiles
    Private Sub suma_utiles()
        Dim i As Integer
        Dim j As Integer
        Dim suma As Double

        ' Recomputes every level, not just the edited one. Each non-empty area box is parsed after
        ' turning dots into commas, so "12.5" and "7,5" add up to 20. The sum goes to the level's
        ' total label, the numeric field and the consolidated label, whose change updates
        ' total_util.
        For i = 0 To plantas_construidas.Length - 1
            suma = 0
            For j = 0 To plantas(i).array_loc.Length - 1
                If plantas(i).array_loc(j).tb_superficie.Text <> "" Then
                    suma = suma + CDbl(Replace(plantas(i).array_loc(j).tb_superficie.Text, ".", ","))
                End If
            Next
            plantas(i).lb_util.Text = suma.ToString
            plantas_construidas(i).util = suma
            plantas_construidas(i).lb_util.Text = suma.ToString
        Next
    End Sub

    'sumar superficies utiles computables
    Private Sub suma_utiles_comp()
        Dim i As Integer
        Dim j As Integer
        Dim suma As Double

        ' Same pattern as suma_utiles, summing the per-row computable boxes into
        ' plantas_construidas and its consolidated label.
        For i = 0 To plantas_construidas.Length - 1
            suma = 0
            For j = 0 To plantas(i).array_loc.Length - 1
                If plantas(i).array_loc(j).tb_superficie_comp.Text <> "" Then
                    suma = suma + CDbl(Replace(plantas(i).array_loc(j).tb_superficie_comp.Text, ".", ","))
                End If
            Next
            plantas_construidas(i).computable = suma
            plantas_construidas(i).lb_comp.Text = suma.ToString
        Next
    End Sub

    ''' <summary>
    ''' Generates the report for this form's catalogue entry and shows it, closing any viewer left
    ''' open from an earlier click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        fichero = get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
        If Not form_visualizador Is Nothing Then form_visualizador.Close()
        form_visualizador = Global.funciones.clase_xml.visualizar_rtf(Me, ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

    End Sub
    ''' <summary>
    ''' Writes the report data as UTF-8 XML. It starts with a title, then for each level writes a
    ''' plantas element and a cons_plantas element, and ends with the grand totals. The plantas
    ''' element's locales text is RTF-formatted: \tab between name and area, \par after each line,
    ''' then a useful subtotal. The cons_plantas element holds the three consolidated figures.
    ''' </summary>
    Private Sub montar_xml()
        Dim swXmlSalida As StreamWriter
        Dim xml As String
        Dim i As Integer
        Dim cadena_aux As String
        Dim j As Integer

        swXmlSalida = New StreamWriter(ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        xml = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        xml = xml & "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>"
        xml = xml & "<informe>"
        xml = xml & "<titulo_rtf>" & mostrar_mensaje("titulo_programa_necesidades", False) & "</titulo_rtf>"
        For i = 0 To plantas_construidas.Length - 1
            xml = xml & "<plantas>"
            xml = xml & "<nombre_planta>" & plantas(i).nombre_planta & "</nombre_planta>"
            cadena_aux = ""
            For j = 0 To plantas(i).array_loc.Length - 1
                ' Rows with both name and area empty are left out of the report.
                If plantas(i).array_loc(j).tb_nombre.Text <> "" Or plantas(i).array_loc(j).tb_superficie.Text <> "" Then
                    cadena_aux = cadena_aux & Global.funciones.clase_xml.pasar_texto_a_texto_xml(plantas(i).array_loc(j).tb_nombre.Text) & " \tab " & plantas(i).array_loc(j).tb_superficie.Text & " m² \par "
                End If
            Next
            cadena_aux = cadena_aux & "\par Subtotal útil " & plantas(i).nombre_planta & " \tab " & plantas_construidas(i).lb_util.Text & " m² \par "

            'montar xml local
            xml = xml & "<locales>" & cadena_aux & "</locales>"

            xml = xml & "</plantas>"
            xml = xml & "<cons_plantas>"
            xml = xml & "<sup_util>" & plantas_construidas(i).lb_util.Text & "</sup_util>"
            xml = xml & "<sup_total>" & plantas_construidas(i).lb_construida.Text & "</sup_total>"
            xml = xml & "<sup_computable>" & plantas_construidas(i).lb_comp.Text & "</sup_computable>"
            xml = xml & "<nombre_planta>" & plantas(i).nombre_planta & "</nombre_planta>"
            xml = xml & "</cons_plantas>"
        Next
        'datos plantas total
        xml = xml & "<total_util>" & total_util.Text & "</total_util>"
        xml = xml & "<total_computable>" & total_computable.Text & "</total_computable>"
        xml = xml & "<total_construida>" & total_construida.Text & "</total_construida>"

        ' The accent conversion is applied to the body only; the closing tag is written separately
        ' afterwards.
        xml = pasar_texto_a_texto_xml_rtf_acentos(xml)
        swXmlSalida.WriteLine(xml)
        swXmlSalida.WriteLine("</informe>")
        swXmlSalida.Close()

    End Sub


    ''' <summary>
    ''' Produces fichero_gen.rtf from fichero.xml using the .xslt in the same folder, after first
    ''' calling funciones.gen_xslt with the same names. Any load or transform error is shown and
    ''' stops here, so Quitar_marcas_en_RTF only runs on a completed output file.
    ''' </summary>
    Private Sub genera_rtf()
        Dim curentdir As String = Directory.GetCurrentDirectory.ToString
        funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, curentdir)

        ' Load the XML file
        Dim doc As New XmlDocument
        ' With no resolver, the loader does not fetch external DTDs or entities referenced by the
        ' XML.
        doc.XmlResolver = Nothing
        Try
            doc.Load(ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' Load the XSLT file
        Dim xslt As New System.Xml.Xsl.XslTransform()
        Dim writer As XmlTextWriter
        ' Transform the XML file using the XSLT file
        Try
            writer = New XmlTextWriter(ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            xslt.Load(ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & ".xslt")
            xslt.Transform(doc, Nothing, writer, Nothing)
            writer.Close()
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Quitar_marcas_en_RTF(ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & "_gen.rtf")

    End Sub

    ''' <summary>
    ''' Saves in three steps: level figures to Est_Niv_Tab, room rows to Pro_Nec_Niv_Loc_Tab with
    ''' matching Ins_Cal_Loc_Tab rows, and grand totals to Pro_Nec_Niv_Tab. It then reloads the
    ''' rooms and regenerates the XML and RTF report.
    ''' </summary>
    Private Sub grabar_datos()

        Dim consulta_alta As String
        Dim dset As DataSet
        Dim i As Integer
        Dim contrucidas As String
        Dim computables As String
        Dim utiles As String
        Dim j As Integer
        Dim k As Integer
        Dim sql_update() As String
        Dim sql_update_cal() As String
        Dim sql_update_multiples() As String
        Dim existe_local As Boolean
        Dim id_loc As Integer


        acceso_bd.conexion = oConn_P
        'guardar las plantas_construidas a la bd (Est_Niv_Tab)
        For i = 0 To plantas_construidas.Length - 1

            ' Empty labels are saved as 0, and commas become dots so the numbers fit SQL syntax.
            contrucidas = Replace(plantas_construidas(i).lb_construida.Text, ",", ".")
            If contrucidas = "" Then
                contrucidas = "0"
            End If

            computables = Replace(plantas_construidas(i).lb_comp.Text, ",", ".")
            If computables = "" Then
                computables = "0"
            End If

            utiles = Replace(plantas_construidas(i).lb_util.Text, ",", ".")
            If utiles = "" Then
                utiles = "0"
            End If

            ' Level ids are index − numero_sotanos, so with 2 basements, indexes 0, 1 and 2 are
            ' saved as -2, -1 and 0. An existing row is updated; otherwise one is inserted.
            dset = acceso_bd.ejecuta_consulta("SELECT * FROM Est_Niv_Tab where id_nivel=" & (i - numero_sotanos).ToString, error_txt)
            If dset.Tables(0).Rows.Count > 0 Then
                consulta_alta = "UPDATE Est_Niv_Tab SET tipo_planta = " & Chr(34) & plantas_construidas(i).tipo_planta & Chr(34) & ",total=" & contrucidas & ",computable=" & computables & ",util=" & utiles & " where (id_nivel=" & (i - numero_sotanos).ToString & ")"
            Else
                consulta_alta = "INSERT INTO Est_Niv_Tab (id_nivel,tipo_planta,total,computable,util) values "
                consulta_alta = consulta_alta & " (" & (i - numero_sotanos).ToString() & "," & Chr(34) & plantas_construidas(i).tipo_planta & Chr(34) & "," & contrucidas & "," & computables & "," & utiles & ")"
            End If

            error_txt = acceso_bd.ejecuta_actualizacion(consulta_alta)
        Next


        'para todas las plantas y sotanos
        'obtener los resgistros de la bd
        consulta_alta = "SELECT * FROM Pro_Nec_Niv_Loc_Tab"
        ' One snapshot of all stored rooms is taken before the loop and used to tell whether each
        ' row's id_local is still stored.
        dset = acceso_bd.ejecuta_consulta(consulta_alta, error_txt)

        For i = 0 To plantas_construidas.Length - 1

            'guardar en la bd los locales

            'pongo array local del tamaño de cada variable
            ReDim sql_update(plantas(i).array_loc.Length - 1)
            ReDim sql_update_cal(plantas(i).array_loc.Length - 1)
            ReDim sql_update_multiples(2 * plantas(i).array_loc.Length - 1)

            For j = 0 To plantas(i).array_loc.Length - 1
                'hago el código solo si el textbox no está vacio
                If plantas(i).array_loc(j).tb_nombre.Text <> "" Then
                    existe_local = False
                    'hago una de update para cada local
                    'consulto el id para saber si tengo registro en bd
                    If dset.Tables(0).Rows.Count > 0 Then
                        'compruebo si está en la bd
                        id_loc = plantas(i).array_loc(j).id_local
                        For k = 0 To dset.Tables(0).Rows.Count - 1
                            If id_loc = dset.Tables(0).Rows(k).Item("id") Then
                                existe_local = True
                                Exit For
                            End If
                        Next

                    End If
                    If existe_local Then
                        'hacer update
                        sql_update(j) = "update Pro_Nec_Niv_Loc_Tab set id_nivel=" & (i - numero_sotanos).ToString & ",nombre_local=" & Chr(34) & Replace(plantas(i).array_loc(j).tb_nombre.Text, Chr(34), Chr(34) & Chr(34)) & Chr(34) & ",superficie_local='" & obten_doble(plantas(i).array_loc(j).tb_superficie.Text) & "' where id=" & id_loc.ToString
                    Else
                        'hacer insert 
                        sql_update(j) = "INSERT INTO Pro_Nec_Niv_Loc_Tab (id_nivel,nombre_local,superficie_local) values "
                        sql_update(j) = sql_update(j) & " (" & (i - numero_sotanos).ToString() & "," & Chr(34) & Replace(plantas(i).array_loc(j).tb_nombre.Text, Chr(34), Chr(34) & Chr(34)) & Chr(34) & ",'" & obten_doble(plantas(i).array_loc(j).tb_superficie.Text) & "')"
                        ' Links the new room by taking max(id) right after the insert. This picks
                        ' the right row only because the two statements run in that order.
                        sql_update_cal(j) = "insert into Ins_Cal_Loc_Tab (Id_Local)  select  max(id) from Pro_Nec_Niv_Loc_Tab"
                    End If
                Else
                    'si tengo registro de ese local en la bd lo borro
                    If plantas(i).array_loc(j).id_local <> 0 Then
                        'borrar el registro
                        sql_update(j) = "delete from Pro_Nec_Niv_Loc_Tab where id=" & plantas(i).array_loc(j).id_local.ToString
                        sql_update_cal(j) = "delete from Ins_Cal_Loc_Tab where Id_Local=" & plantas(i).array_loc(j).id_local.ToString
                    Else
                        'no hago nada
                        sql_update(j) = ""
                        sql_update_cal(j) = ""
                    End If
                End If
            Next
            'creo el array de multiples actualizaciones
            For j = 0 To plantas(i).array_loc.Length - 1
                sql_update_multiples(2 * j) = sql_update(j)
                sql_update_multiples(2 * j + 1) = sql_update_cal(j)
            Next
            'ejecutar consulta
            error_txt = acceso_bd.ejecuta_multiples_actualizaciones(sql_update_multiples)

        Next
        ' The rooms are cleared and reloaded so inserted rows get their new database ids in
        ' id_local. Without that, a second save would insert them again.
        limpiar_tblocales()
        cargar_datos()

        consulta_alta = "SELECT * FROM Pro_Nec_Niv_Tab"
        dset = acceso_bd.ejecuta_consulta(consulta_alta, error_txt)
        If dset.Tables(0).Rows.Count > 0 Then
            ' The totals table is treated as a single row: the update has no WHERE, and an insert
            ' only happens when the table is empty.
            consulta_alta = "Update Pro_Nec_Niv_Tab set total=" & Replace(total_construida.Text, ",", ".") & " ,computable=" & Replace(total_computable.Text, ",", ".") & " ,util=" & Replace(total_util.Text, ",", ".")
            error_txt = acceso_bd.ejecuta_actualizacion(consulta_alta)
        Else
            consulta_alta = "insert into Pro_Nec_Niv_Tab (total,computable,util) values (" & Replace(total_construida.Text, ",", ".") & "," & Replace(total_computable.Text, ",", ".") & "," & Replace(total_util.Text, ",", ".") & ")"
            error_txt = acceso_bd.ejecuta_actualizacion(consulta_alta)
        End If
        ' Reset after the reload, because clearing and refilling the boxes fires the handlers that
        ' set modificado.
        modificado = False
        'genero el xml y el .rtf
        fichero = get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()
        acceso_bd.cerrar_conexion()
    End Sub


    ''' <summary>
    ''' Collects one delete from Ins_Cal_Loc_Tab for every stored room id that no row in plantas
    ''' holds in id_local, then runs them all in one call. Nothing runs if the initial query
    ''' reported an error.
    ''' </summary>
    Private Sub limpiar_BDlocales()
        Dim sql_update_multiples() As String
        Dim valor_existe As Boolean = False
        Dim dset As DataSet
        Dim sql_bd As String
        Dim id_local_bd As Integer
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        ' Starts as an empty array that grows by one statement per missing id found.
        ReDim sql_update_multiples(-1)
        'buscar si está en la estructura
        sql_bd = "SELECT * FROM Pro_Nec_Niv_Loc_Tab"
        dset = acceso_bd.ejecuta_consulta(sql_bd, error_txt)
        If error_txt = "" Then
            'para cada valor de la bd
            'buscar el valor en la estructura
            For i = 0 To dset.Tables(0).Rows.Count - 1
                'saco el id
                id_local_bd = dset.Tables(0).Rows(i).Item("id")
                valor_existe = False
                'recorrro la estructura buscando el id
                For j = 0 To plantas.Length - 1
                    For k = 0 To plantas(j).array_loc.Length - 1
                        If plantas(j).array_loc(k).id_local = id_local_bd Then
                            valor_existe = True
                            ' Exit For leaves only the inner loop; the outer loop goes on, but
                            ' valor_existe stays True.
                            Exit For
                        End If
                    Next
                Next
                'si el valor no existe en la estructura lo guardo para borrarlo de la bd
                If Not valor_existe Then
                    ReDim Preserve sql_update_multiples(sql_update_multiples.Length)
                    sql_update_multiples(sql_update_multiples.Length - 1) = " delete from Ins_Cal_Loc_Tab where Id_Local=" & id_local_bd.ToString
                End If
            Next
            error_txt = acceso_bd.ejecuta_multiples_actualizaciones(sql_update_multiples)
        End If
    End Sub

    ''' <summary>
    ''' Empties every room row and resets its id to 0, keeping the rows themselves. Each cleared
    ''' area box triggers suma_utiles.
    ''' </summary>
    Private Sub limpiar_tblocales()
        Dim i As Integer
        Dim j As Integer

        For i = 0 To plantas.Length - 1
            For j = 0 To plantas(i).array_loc.Length - 1
                plantas(i).array_loc(j).tb_nombre.Text = ""
                plantas(i).array_loc(j).tb_superficie.Text = ""
                plantas(i).array_loc(j).id_local = 0
            Next
        Next

    End Sub

    ''' <summary>
    ''' Records the state value 1 for this form and tells listeners through evento_estado.
    ''' </summary>
    Private Sub grabar_estado()
        Global.funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)
        'genero el evento
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Same as grabar_estado, but records the value 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        Global.funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)
        'genero el evento
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Saves like btn_grabar_datos, but records state value 2 instead of 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If comprueba_superficies() Then
            grabar_datos()
            modificado = False
            Dim curentdir As String = Directory.GetCurrentDirectory.ToString
            grabar_estado_finalizar()
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        suma_utiles_comp()
        modificado = True
    End Sub

    ''' <summary>
    ''' Any area edit re-sums every level's useful area and marks the form modified.
    ''' </summary>
    Private Sub TextBox_locales_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        suma_utiles()
        modificado = True
    End Sub

    ''' <summary>
    ''' Grand useful total: the sum of the consolidated useful labels, read with dots turned into
    ''' commas. The warnings are then re-evaluated.
    ''' </summary>
    Private Sub util_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'poner el total_utiles
        Dim i As Integer
        Dim total As Double = 0

        For i = 0 To plantas_construidas.Length - 1
            If plantas_construidas(i).lb_util.Text <> "" Then
                total = total + CDbl(Replace(plantas_construidas(i).lb_util.Text, ".", ","))
            End If
        Next
        ' The Double is assigned to Text by implicit conversion, so it is formatted with the
        ' current culture.
        total_util.Text = total

        'comprobar si hay que hacer aparecer el mensaje de advertencia
        comprueba_adv_superficies()
    End Sub

    ''' <summary>
    ''' Fired by both the per-level computable boxes and the consolidated computable labels; it
    ''' always totals the labels.
    ''' </summary>
    Private Sub computable_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'poner el total_computable
        Dim i As Integer
        Dim total As Double = 0

        For i = 0 To plantas_construidas.Length - 1
            If plantas_construidas(i).lb_comp.Text <> "" Then
                total = total + CDbl(Replace(plantas_construidas(i).lb_comp.Text, ".", ","))
            End If
        Next
        total_computable.Text = total

        'comprobar si hay que hacer aparecer el mensaje de advertencia
        comprueba_adv_superficies()

    End Sub

    ''' <summary>
    ''' Fired by both the per-level built boxes and the consolidated built labels. It totals the
    ''' labels, so the grand total only changes once construida_leave has copied a box into its
    ''' label.
    ''' </summary>
    Private Sub construida_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'poner el total_construida
        Dim i As Integer
        Dim total As Double = 0

        For i = 0 To plantas_construidas.Length - 1
            If plantas_construidas(i).lb_construida.Text <> "" Then
                total = total + CDbl(Replace(plantas_construidas(i).lb_construida.Text, ".", ","))
            End If
        Next

        total_construida.Text = total
        modificado = True

        'comprobar si hay que hacer aparecer el mensaje de advertencia
        comprueba_adv_superficies()
    End Sub

    ''' <summary>
    ''' Sets each level's warning icon from its built, useful and computable values. When built is
    ''' above zero, message 36 is shown if useful is positive and not below built. Otherwise message
    ''' 35 is shown if computable exceeds built; else the icon is hidden. Built 80 with useful 80
    ''' shows message 36; built 100, useful 60 and computable 120 shows message 35.
    ''' </summary>
    Private Sub comprueba_adv_superficies()
        'comprobar si hay que hacer aparecer el mensaje de advertencia
        Dim i As Integer
        Dim util As Double
        Dim computable As Double
        Dim construida As Double


        For i = 0 To plantas_construidas.Length - 1
            construida = obten_doble(plantas(i).tb_cons.Text)
            util = obten_doble(plantas(i).lb_util.Text)
            computable = obten_doble(plantas(i).tb_comp.Text)

            If construida > 0 Then
                If util > 0 And construida <= util Then
                    plantas(i).Control_adv.mensaxe = mostrar_mensaje(36, False, MsgBoxStyle.Information, "")
                    plantas(i).Control_adv.Visible = True
                Else
                    If computable > 0 And computable > construida Then
                        plantas(i).Control_adv.mensaxe = mostrar_mensaje(35, False, MsgBoxStyle.Information, "")
                        plantas(i).Control_adv.Visible = True
                    Else
                        plantas(i).Control_adv.Visible = False
                    End If
                End If
            Else
                plantas(i).Control_adv.Visible = False
            End If
        Next

    End Sub

    ''' <summary>
    ''' On leaving a built box, copies every non-empty built box into its consolidated label, so
    ''' values typed on any level reach the table. The last level found inconsistent (built not
    ''' above useful, or computable above built) has its consolidated label given the focus.
    ''' </summary>
    Private Sub construida_leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer
        Dim util As Double
        Dim construida As Double
        Dim computable As Double
        Dim registro_anterior As Integer = -1

        'pasar los valores de la estructura al consolidado, recorrer la estructura mirando vacio y si no lo está
        'comprobar los valores y grabar que no hay error
        For i = 0 To plantas_construidas.Length - 1
            If plantas(i).tb_cons.Text <> "" Then
                construida = obten_doble(plantas(i).tb_cons.Text)
                util = obten_doble(plantas(i).lb_util.Text)
                computable = obten_doble(plantas(i).tb_comp.Text)
                If construida > 0 And util > 0 Then
                    If construida <= util Then
                        registro_anterior = i
                    End If
                End If
                If computable > 0 And construida > 0 Then
                    If computable > construida Then
                        registro_anterior = i
                    End If
                End If
                ' Non-empty boxes always overwrite the consolidated label, even when the values
                ' are inconsistent; the check only decides where the focus goes.
                plantas_construidas(i).lb_construida.Text = plantas(i).tb_cons.Text
            ElseIf sender Is plantas(i).tb_cons Then
                ' The box just emptied empties its consolidated label too.
                plantas_construidas(i).lb_construida.Text = ""
            End If
        Next

        If registro_anterior >= 0 Then
            plantas_construidas(registro_anterior).lb_construida.Focus()
        End If


    End Sub

    ''' <summary>
    ''' On leaving a computable box, copies every level's computable box into its consolidated
    ''' label, empty ones included, which refreshes total_computable.
    ''' </summary>
    Private Sub computable_leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer
        Dim construida As Double
        Dim computable As Double
        Dim registro_error As Integer
        Dim registro_anterior As Integer = -1

        'pasar los valores de la estructura al consolidado, recorrer la estructura mirando vacio y si no lo está
        'comprobar los valores y grabar que no hay error
        For i = 0 To plantas.Length - 1
            If plantas(i).tb_comp.Text <> "" Then
                computable = obten_doble(plantas(i).tb_comp.Text)
                construida = obten_doble(plantas(i).tb_cons.Text)
                If computable > 0 And construida > 0 Then
                    If computable > construida Then
                        registro_error = i
                    End If
                End If
            End If
            plantas_construidas(i).lb_comp.Text = plantas(i).tb_comp.Text
        Next

        If registro_anterior >= 0 Then
            plantas(registro_error).tb_comp.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Marks the form modified when a room name changes.
    ''' </summary>
    Private Sub manejador_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub


    ''' <summary>
    ''' Closing goes through the Closing handler, which saves pending edits.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Texts are found again by control name. The names given in crear_paneles and poner_textbox
    ''' ("link_" &amp; i, "nombre_planta", "label_titulo", "label_titulo2", "label_tit_tot_comp", "label_tit_tot_cons")
    ''' must stay in step with this method.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Dim i As Integer
        Dim ctrl As Control
        Dim plantas_total As Integer

        ' Level names are rebuilt the same way as in crear_paneles, so both give the same result.
        ' Only texts change here; the arrays and controls are kept.
        plantas_total = numero_plantas + numero_sotanos
        'poner componentes: nombre, variables.
        'CUIDADO RECORRO LOS ARRAYS PARA SELECCIONAR EL LUGAR DONDE VAN INSERTADOS
        'PERO DENTRO DEL FOR AL HACER referencia a un array del tipo PLANTAS o PLANTAS_CONSTRUIDAS
        'NO UTILIZAR LA VARIABLE i DEL FOR PUES REFENCIA AL ARRAY DEL FORMULARIO, NO DE LAS ESTRUCTURAS
        For i = numero_sotanos - 1 To 0 Step -1
            'nombre planta
            plantas(i).nombre_planta = mostrar_mensaje(27, False, MsgBoxStyle.Information, "") & " -" & (numero_sotanos - i).ToString
        Next


        For i = 0 To numero_plantas - 1
            If i = 0 Then
                'nombre planta
                plantas(i + numero_sotanos).nombre_planta = mostrar_mensaje(25, False, MsgBoxStyle.Information, "")
            Else
                'nombre planta
                plantas(i + numero_sotanos).nombre_planta = mostrar_mensaje(26, False, MsgBoxStyle.Information, "") & " " & i.ToString
            End If

        Next


        For i = 0 To plantas_total - 1

            ' Consolidated-table name labels are looked up by the key given in poner_objetos_cons.
            Panel_cons.Controls("nombre_planta_" & i.ToString).Text = plantas(i).nombre_planta
            'busco componen el panel los valores
            For Each ctrl In paneles(i).Controls
                If ctrl.Name = ("link_" & i.ToString) Then
                    ctrl.Text = mostrar_mensaje(24, False, MsgBoxStyle.Information, "")
                ElseIf ctrl.Name = "nombre_planta" Then
                    ctrl.Text = plantas(i).nombre_planta
                ElseIf ctrl.Name = "label_titulo" Then
                    ctrl.Text = mostrar_mensaje(28, False, MsgBoxStyle.Information, "")
                ElseIf ctrl.Name = "label_titulo2" Then
                    ctrl.Text = mostrar_mensaje(29, False, MsgBoxStyle.Information, "")
                ElseIf ctrl.Name = "label_tit_tot_comp" Then
                    ctrl.Text = mostrar_mensaje(34, False, MsgBoxStyle.Information, "")
                ElseIf ctrl.Name = "label_tit_tot_cons" Then
                    ctrl.Text = mostrar_mensaje(34, False, MsgBoxStyle.Information, "") & " " & mostrar_mensaje(33, False, MsgBoxStyle.Information, "")
                End If

            Next
        Next

        pintar_estruct()


    End Sub



    ''' <summary>
    ''' Sets the report file names, then writes the XML before transforming it, since genera_rtf
    ''' reads the file montar_xml has just written.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
    End Sub

    ''' <summary>
    ''' Pending edits are saved and the state recorded as by btn_grabar_datos, but without the
    ''' comprueba_superficies check.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_programa_necesidades_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
