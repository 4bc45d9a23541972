' Edits a building's programme of needs: each basement and floor gets a list of rooms with their
' useful areas, plus the level's built and computable totals. Loading reads the level counts,
' crear_niveis builds one wizard panel per level, and cargar_datos fills the panels from the
' database; a last panel draws the building as stacked buttons. The arrays plantas and
' plantas_construidas share one index per level, basements first. Saving checks the areas, writes
' levels, rooms and totals, reloads to pick up new room ids, then writes an XML report that XSLT
' turns into an RTF document.
Imports System
Imports System.Data
Imports OleDb

Imports funciones
Imports formularios
Imports Acceso_A_BD
Imports System.IO
Imports System.Text


Partial Public Class Form_Proy_Basico_programa_necesidades
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Connection for the level, room and totals tables read and written here, and for the state
    ''' recorded by grabar_estado.
    ''' </summary>
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    ''' <summary>
    ''' Passed to get_fichero_rtf and get_directorio_rtf to resolve the report's file name and
    ''' folder.
    ''' </summary>
    Public oConn_Cat As OleDbConnection
    Public id_proyecto As Integer
    ''' <summary>
    ''' Root folder of the project: obtener_niveles matches it against Datos_Proyecto and the report
    ''' files are written under it, so the caller has to set it before the form loads.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Set by the edit handlers and cleared after loading and saving; if it is still set when the
    ''' form closes, the form saves on its own.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Receives error text from the acceso_bd calls; the update calls assign their result to it,
    ''' replacing whatever it held before.
    ''' </summary>
    Public error_txt As String = ""

    Private array_texbox() As texbox7
    Private array_texbox_cons() As Control_textbox5

    ''' <summary>
    ''' Report file name and folder; montar_xml and genera_rtf build every path from both, so they
    ''' must be set before either runs.
    ''' </summary>
    Private fichero As String
    Private directorio As String

    ''' <summary>
    ''' The preview last opened; Button3_Click closes it before opening another, so this form keeps
    ''' one preview open at a time.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Wizard steps in display order: one panel per level, basements first, with Pnl_02 last. Its
    ''' length is the step count that navigation and the progress bar use.
    ''' </summary>
    Dim paneles() As Panel
    ''' <summary>
    ''' The scrolling panel of room rows inside each level panel, at the same index as the level in
    ''' plantas.
    ''' </summary>
    Dim paneles_locales() As Panel

    ''' <summary>
    ''' Zero-based index of the visible step in paneles.
    ''' </summary>
    Dim panel_actual As Integer

    Dim inicio As Boolean = True
    Private acceso_bd As New Acceso_datos.Acceso_datos

    ''' <summary>
    ''' Holds the Datos_Proyecto row read by obtener_niveles; cargar_datos and grabar_datos declare
    ''' their own local DataSet of the same name.
    ''' </summary>
    Private ds As DataSet

    ''' <summary>
    ''' Level counts from the project, changed by the count boxes; after crear_paneles, plantas has
    ''' Numero_sotos + Numero_plantas entries and floors start at index Numero_sotos.
    ''' </summary>
    Public Numero_plantas As Integer = 0
    Public Numero_sotos As Integer = 0

    Private funciones As New funciones.funciones

    ''' <summary>
    ''' Buttons drawn on Pnl_grafico by Dibuxar_edificio, which removes the previous set before
    ''' drawing a new one.
    ''' </summary>
    Private Btns_plantas() As Button
    Private Btns_sotos() As Button


    ''' <summary>
    ''' One entry per level, basements first: with 2 basements and 3 floors, indices 0 and 1 are
    ''' basements -2 and -1, index 2 is the ground floor, and indices 3 and 4 are floors 1 and 2.
    ''' </summary>
    Private plantas() As struct_plantas
    ''' <summary>
    ''' Parallel to plantas: the consolidated útil, construida and computable values that the
    ''' checks, the save and the report read.
    ''' </summary>
    Private plantas_construidas() As superf_construida

#Region "Constructor"
    ''' <summary>
    ''' Takes the three connections the form uses and hooks the closing handler that saves pending
    ''' changes.
    ''' </summary>
    Public Sub New(ByVal conG_in As OleDb.OleDbConnection, ByVal conP_in As OleDb.OleDbConnection, _
                    ByVal conCAT_in As OleDb.OleDbConnection)
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        Me.oConn_G = conG_in
        Me.oConn_P = conP_in
        Me.oConn_Cat = conCAT_in

        AddHandler MyBase.Closing, AddressOf Form_Proyecto_Basico_programa_necesidades_Closing
    End Sub

#End Region


    ' Eventos nuestros
    '
    Public Event evento_estado(ByVal menu As String)

#Region "celulas cuadradas"

    ''' <summary>
    ''' One room row of a level: the name box, the area box and the database id of the room.
    ''' </summary>
    Private Structure struct_local_planta
        Dim tb_nombre As TextBox
        Dim tb_superficie As TextBox
        Dim tb_superficie_comp As TextBox
        ''' <summary>
        ''' Zero until cargar_datos loads the row from a stored room; grabar_datos inserts rows with
        ''' no match and deletes stored rooms whose boxes were emptied.
        ''' </summary>
        Dim id_local As Integer
    End Structure

    ''' <summary>
    ''' A level's room rows, its display name, and the boxes and label of its totals block.
    ''' </summary>
    Private Structure struct_plantas
        Dim array_loc() As struct_local_planta
        Dim nombre_planta As String

        Dim tb_comp As TextBox
        Dim tb_cons As TextBox
        ''' <summary>
        ''' The TOTAL label under the rooms, rewritten by suma_utiles with the sum of the level's
        ''' areas.
        ''' </summary>
        Dim lb_util As Label
    End Structure

    ''' <summary>
    ''' A level's totals as saved: numbers for útil and computable, plus labels whose text holds the
    ''' three values.
    ''' </summary>
    Private Structure superf_construida
        Dim util As Double
        Dim construida As Double
        Dim computable As Double

        Dim lb_util As Label
        Dim lb_comp As Label
        Dim lb_construida As Label

        ''' <summary>
        ''' "s" for a basement or "p" for a floor, as stored in Est_Niv_Tab.tipo_planta and used by
        ''' cargar_datos to split the levels.
        ''' </summary>
        Dim tipo_planta As String
    End Structure

#End Region

    ''' <summary>
    ''' Size of each button in Dibuxar_edificio; buttons stack every _alto_boton + 2 pixels.
    ''' </summary>
    Private _alto_boton As Integer = 30
    Private _ancho_boton As Integer = 180


    ''' <summary>
    ''' Moves back one step and hides every panel but the new current one; at the first step it only
    ''' refreshes the progress bar and the links.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' The progress bar counts steps from one and panel_actual from zero, hence the + 1.
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Moves forward one step the same way; at the last step no panel changes.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown

        Dim posicion_controll_x As Integer = sender.location.x
        Dim ancho_control As Integer = sender.size.width

        Dim PasosTotales As Integer = Me.progressCaracteristicas.PasosTotales

        ' This is the width of one step of the bar, in pixels, and the step under the click.
        ' Example: width 808 with 4 steps gives Round(808 / 4) = 202, and a click at e.X =
        ' 450 gives 450 \ 202 = 2, the third panel.
        Dim ancho_for_paso As Double = Math.Round(ancho_control / PasosTotales)
        Dim iPaso_int As Double = e.X \ ancho_for_paso

        ' Rounding can leave a strip at the right edge past the last whole step: width 810 over 4
        ' steps rounds 202.5 to 202, so a click at 809 gives step 4, which fails this test and
        ' leaves the panel as it was.
        If iPaso_int < Me.progressCaracteristicas.PasosTotales And iPaso_int >= 0 Then

            panel_actual = iPaso_int
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        Me.progressCaracteristicas.PosicionActual = panel_actual + 1


        comprobar_lb_siguiente_y_anterior()
    End Sub

 
    Private Sub Form_Proy_Basico_programa_necesidades_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The level counts size the arrays crear_paneles makes, and the room boxes must exist before
        ' cargar_datos fills them. The wizard is one panel per level and then the drawing of
        ' basements and floors (Pnl_02), the extra step crear_paneles leaves room for.
        obtener_niveles()
        crear_niveis()

        ' The boxes filled by cargar_datos fire their TextChanged handlers, which set modificado,
        ' so it is cleared here after loading.
        modificado = False
    End Sub

    ''' <summary>
    ''' Builds the level panels for the current counts and fills them from the database; the count
    ''' boxes call it again, so the previous level panels go first and the wizard starts over.
    ''' </summary>
    Private Sub crear_niveis()
        If Not paneles Is Nothing Then
            For Each p As Panel In paneles
                ' Pnl_02 belongs to the form itself and is reused as the last step, so only the
                ' panels made by crear_paneles are removed.
                If Not p Is Pnl_02 Then Me.Controls.Remove(p)
            Next
        End If
        ' crear_paneles resets plantas and plantas_construidas, so every room box is made anew and
        ' unsaved typing is dropped; cargar_datos then refills the boxes from the database.
        crear_paneles()
        Dim n_paneles As Integer = Me.Numero_plantas + Me.Numero_sotos
        For i As Integer = 0 To n_paneles - 1
            ' The level's totals (útil, computable, construida) as saved and written to the document.
            Me.plantas_construidas(i).lb_util = New Label
            Me.plantas_construidas(i).lb_comp = New Label
            Me.plantas_construidas(i).lb_construida = New Label
            ' poner_textbox needs the level's array_loc sized by crear_paneles and the inner panel
            ' stored in paneles_locales.
            poner_textbox(paneles(i), i)
        Next
        ' crear_paneles sized paneles one slot past the levels for this drawing step: 1 basement
        ' and 2 floors give level panels 0 to 2 and Pnl_02 at 3.
        paneles(n_paneles) = Pnl_02
        ' Loading must follow the box creation; filling an area box fires
        ' TextBox_locales_TextChanged, which recomputes the útil totals.
        cargar_datos()
        Dibuxar_edificio()

        For i As Integer = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        panel_actual = 0
        Me.progressCaracteristicas.PosicionActual = 1
        paneles(0).Visible = True
        paneles(0).BringToFront()
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Fills basements and floors from Est_Niv_Tab and each level's rooms from Pro_Nec_Niv_Loc_Tab
    ''' by its id_nivel. When the stored basement count differs from the current one, basements are
    ''' matched from the ground down.
    ''' </summary>
    Private Sub cargar_datos()
        acceso_bd.conexion = oConn_P

        Dim sSQL As String
        Dim ds As DataSet


        sSQL = "SELECT * FROM Est_Niv_Tab where tipo_planta=""s"" order by id_nivel"
        ds = acceso_bd.ejecuta_consulta(sSQL, error_txt)

        Dim planta As Integer
        Dim desenfasamento As Integer
        Dim desenfasament_inicio As Integer

        Dim ds_local As DataSet
        Dim sSQL_local As String

        ' The loop is bounded by MIN of the stored basement rows and Numero_sotos, so neither side
        ' is read past its end.
        For planta = 0 To Me.funciones.MIN(ds.Tables(0).Rows.Count - 1, Me.Numero_sotos - 1)

            desenfasamento = 0
            desenfasament_inicio = 0
            ' Rows ordered by id_nivel run from deepest to shallowest, and the offsets line them
            ' up from the shallow end. With 3 basements now and 2 stored rows (-2, -1),
            ' desenfasament_inicio is 1, so they fill indices 1 and 2; with 2 basements and 3 rows
            ' (-3, -2, -1), desenfasamento is 1, rows 1 and 2 fill indices 0 and 1, and row 0 is
            ' skipped.
            If ds.Tables(0).Rows.Count < Me.Numero_sotos Then
                desenfasament_inicio = Me.Numero_sotos - ds.Tables(0).Rows.Count
            Else
                desenfasamento = ds.Tables(0).Rows.Count - Me.Numero_sotos
            End If

            ' The útil label is not loaded here; suma_utiles rewrites it when the area boxes
            ' change.
            Me.plantas_construidas(planta + desenfasament_inicio).lb_comp.Text = Global.funciones.funciones.FixNull(ds.Tables(0).Rows(planta + desenfasamento)("computable"))
            Me.plantas_construidas(planta + desenfasament_inicio).lb_construida.Text = Global.funciones.funciones.FixNull(ds.Tables(0).Rows(planta + desenfasamento)("total"))

            'cargamos los locals nesa planta
            sSQL_local = "SELECT * FROM Pro_Nec_Niv_Loc_Tab where id_nivel=" & ds.Tables(0).Rows(planta + desenfasamento)("id_nivel").ToString

            ds_local = acceso_bd.ejecuta_consulta(sSQL_local, error_txt)

            ' A level starts with ten rows; when more rooms are stored, rows are added one by one
            ' until they fit.
            Do While ds_local.Tables(0).Rows.Count > Me.plantas(planta + desenfasament_inicio).array_loc.Length
                incrementa_local(planta + desenfasament_inicio)
            Loop
            Dim n_loc As Integer
            For n_loc = 0 To ds_local.Tables(0).Rows.Count - 1
                plantas(planta + desenfasament_inicio).array_loc(n_loc).tb_nombre.Text = ds_local.Tables(0).Rows(n_loc)("nombre_local").ToString
                ' Any dot in the stored area's text becomes a comma, so 12.5 appears as 12,5.
                plantas(planta + desenfasament_inicio).array_loc(n_loc).tb_superficie.Text = Replace(ds_local.Tables(0).Rows(n_loc)("superficie_local").ToString, ".", ",")

                ' Keeping the stored id lets grabar_datos update this room instead of inserting it
                ' again.
                plantas(planta + desenfasament_inicio).array_loc(n_loc).id_local = CInt(ds_local.Tables(0).Rows(n_loc)("id").ToString)
            Next

            plantas(planta + desenfasament_inicio).tb_cons.Text = Global.funciones.funciones.FixNull(ds.Tables(0).Rows(planta + desenfasamento)("total"))
            plantas(planta + desenfasament_inicio).tb_comp.Text = Global.funciones.funciones.FixNull(ds.Tables(0).Rows(planta + desenfasamento)("computable"))


        Next


        ' Floors are read in id_nivel order and placed from the ground floor up, starting at index
        ' Numero_sotos; stored rows beyond Numero_plantas are not shown.
        sSQL = "SELECT * FROM Est_Niv_Tab where tipo_planta=""p"" order by id_nivel"
        ds = acceso_bd.ejecuta_consulta(sSQL, error_txt)

        For planta = 0 To Me.funciones.MIN(ds.Tables(0).Rows.Count - 1, Me.Numero_plantas - 1)
            Me.plantas_construidas(planta + Me.Numero_sotos).lb_comp.Text = Global.funciones.funciones.FixNull(ds.Tables(0).Rows(planta)("computable"))
            Me.plantas_construidas(planta + Me.Numero_sotos).lb_construida.Text = Global.funciones.funciones.FixNull(ds.Tables(0).Rows(planta)("total"))

            'cargamos os locais dessa planta
            sSQL_local = "SELECT * FROM Pro_Nec_Niv_Loc_Tab where id_nivel=" & ds.Tables(0).Rows(planta)("id_nivel").ToString

            ds_local = acceso_bd.ejecuta_consulta(sSQL_local, error_txt)

            Do While ds_local.Tables(0).Rows.Count > Me.plantas(planta + Me.Numero_sotos).array_loc.Length
                incrementa_local(planta + Me.Numero_sotos)
            Loop
            Dim n_loc As Integer
            For n_loc = 0 To ds_local.Tables(0).Rows.Count - 1
                plantas(planta + Me.Numero_sotos).array_loc(n_loc).tb_nombre.Text = ds_local.Tables(0).Rows(n_loc)("nombre_local").ToString
                plantas(planta + Me.Numero_sotos).array_loc(n_loc).tb_superficie.Text = Replace(ds_local.Tables(0).Rows(n_loc)("superficie_local").ToString, ".", ",")

                plantas(planta + Me.Numero_sotos).array_loc(n_loc).id_local = CInt(ds_local.Tables(0).Rows(n_loc)("id").ToString)
            Next


            plantas(planta + Me.Numero_sotos).tb_cons.Text = Global.funciones.funciones.FixNull(ds.Tables(0).Rows(planta)("total"))
            plantas(planta + Me.Numero_sotos).tb_comp.Text = Global.funciones.funciones.FixNull(ds.Tables(0).Rows(planta)("computable"))

        Next

    End Sub

#Region "metodos de tratado de las plantas"


    ''' <summary>
    ''' Lays out one level's panel: two column headers, one name box and one area box per entry of
    ''' array_loc inside the inner scroll panel, and below it the TOTAL label and the construida and
    ''' computable boxes, each wired to its change handlers.
    ''' </summary>
    Private Sub poner_textbox(ByVal panel As Panel, ByVal num_planta As Integer)
        panel.SuspendLayout()

        Dim label_titulo As New Label

        panel.Controls.Add(label_titulo)
        With label_titulo
            .BorderStyle = BorderStyle.FixedSingle
            .Size = New System.Drawing.Size(204, 23)
            .Location = New System.Drawing.Point(16, 72)
            ' The Name lets recargar_formulario find this header and set its text again.
            .Name = "label_titulo"
            .Text = mostrar_mensaje(28)
            .BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))

        End With

        Dim label_titulo2 As New Label
        panel.Controls.Add(label_titulo2)
        With label_titulo2
            .BorderStyle = BorderStyle.FixedSingle
            .Size = New System.Drawing.Size(128, 23)
            .Location = New System.Drawing.Point(232, 72)
            .Text = mostrar_mensaje(29)
            .Name = "label_titulo2"

            .BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        End With

        Dim tb_loc_nombre As TextBox
        Dim tb_loc_superficie As controles.Textbox_num


        For num_loc As Integer = 0 To Me.plantas(num_planta).array_loc.Length - 1
            tb_loc_nombre = New TextBox

            Me.paneles_locales(num_planta).Controls.Add(tb_loc_nombre)
            With tb_loc_nombre
                .BorderStyle = BorderStyle.FixedSingle
                ' Rows sit 25 pixels apart inside the inner panel, the header height of 23 plus 2:
                ' row 3 is at y 75.
                .Location = New System.Drawing.Point(16, num_loc * (label_titulo.Height + 2))
                .Size = New System.Drawing.Size(204, 20)
                .TextAlign = HorizontalAlignment.Left
                .Text = ""
                AddHandler .TextChanged, AddressOf manejador_modificado
            End With
            Me.plantas(num_planta).array_loc(num_loc).tb_nombre = tb_loc_nombre


            ' Caixa de superficie
            tb_loc_superficie = New controles.Textbox_num

            Me.paneles_locales(num_planta).Controls.Add(tb_loc_superficie)
            With tb_loc_superficie
                .BorderStyle = BorderStyle.FixedSingle
                .Location = New System.Drawing.Point(232, num_loc * (label_titulo.Height + 2))
                .Size = New System.Drawing.Size(128, 20)
                .TextAlign = HorizontalAlignment.Right

                .Text = ""
                ' Every change of an area recomputes the totals through suma_utiles and marks the
                ' form modified.
                AddHandler .TextChanged, AddressOf TextBox_locales_TextChanged
            End With
            Me.plantas(num_planta).array_loc(num_loc).tb_superficie = tb_loc_superficie

            ' New boxes belong to no stored room until cargar_datos sets the id.
            Me.plantas(num_planta).array_loc(num_loc).id_local = 0

        Next


        Dim label_tit_tot As Label

        '-------------------------------------
        Dim tb_tot_cons As controles.Textbox_num

        label_tit_tot = New Label
        label_tit_tot.BorderStyle = BorderStyle.None
        ' The three totals rows sit at 72 + n × 25 + 28 for n = 11, 12 and 13, that is y 375, 400
        ' and 425, just under the inner panel, which ends at 98 + 274 = 372.
        label_tit_tot.Location = New System.Drawing.Point(16, 72 + 11 * (label_titulo.Height + 2) + 28)
        label_tit_tot.Size = New System.Drawing.Size(204, 23)
        label_tit_tot.TextAlign = ContentAlignment.MiddleRight
        label_tit_tot.Text = "TOTAL"

        panel.Controls.Add(label_tit_tot)

        Dim final_tit_util As New Label
        final_tit_util.BorderStyle = BorderStyle.FixedSingle
        final_tit_util.Location = New System.Drawing.Point(232, 72 + 11 * (label_titulo.Height + 2) + 28)
        final_tit_util.Size = New System.Drawing.Size(128, 23)
        final_tit_util.TextAlign = ContentAlignment.MiddleRight

        final_tit_util.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))

        final_tit_util.Text = ""
        ' Stored in plantas so suma_utiles can write the level's useful total here.
        plantas(num_planta).lb_util = final_tit_util

        panel.Controls.Add(final_tit_util)

        '-----------------------

        Dim label_tit_tot_cons As New Label
        label_tit_tot_cons.BorderStyle = BorderStyle.None
        label_tit_tot_cons.Location = New System.Drawing.Point(16, 72 + 12 * (label_titulo.Height + 2) + 28)
        label_tit_tot_cons.Size = New System.Drawing.Size(204, 23)
        label_tit_tot_cons.TextAlign = ContentAlignment.MiddleRight
        label_tit_tot_cons.Name = "label_tit_tot_cons"
        label_tit_tot_cons.Text = mostrar_mensaje(34) & " " & mostrar_mensaje(33)

        panel.Controls.Add(label_tit_tot_cons)


        tb_tot_cons = New controles.Textbox_num
        tb_tot_cons.BorderStyle = BorderStyle.FixedSingle
        tb_tot_cons.Location = New System.Drawing.Point(232, 72 + 12 * (label_titulo.Height + 2) + 28)
        tb_tot_cons.Size = New System.Drawing.Size(128, 20)
        tb_tot_cons.TextAlign = HorizontalAlignment.Right

        tb_tot_cons.Text = ""
        Me.plantas(num_planta).tb_cons = tb_tot_cons
        ' Leaving the construida box runs the area checks and copies the value into
        ' plantas_construidas; each change marks the form modified.
        AddHandler tb_tot_cons.Leave, AddressOf construida_leave
        AddHandler tb_tot_cons.TextChanged, AddressOf construida_TextChanged
        panel.Controls.Add(tb_tot_cons)


        '-----------------------------
        Dim label_tit_tot_comp As New Label
        label_tit_tot_comp.BorderStyle = BorderStyle.None
        label_tit_tot_comp.Location = New System.Drawing.Point(16, 72 + 13 * (label_titulo.Height + 2) + 28)
        label_tit_tot_comp.Size = New System.Drawing.Size(204, 23)
        label_tit_tot_comp.TextAlign = ContentAlignment.MiddleRight
        label_tit_tot_comp.Name = "label_tit_tot_comp"
        label_tit_tot_comp.Text = mostrar_mensaje(34)
        panel.Controls.Add(label_tit_tot_comp)

        Dim tb_tot_comp As New controles.Textbox_num
        With tb_tot_comp
            .BorderStyle = BorderStyle.FixedSingle

            .Location = New System.Drawing.Point(232, 72 + 13 * (label_titulo.Height + 2) + 28)
            .Size = New System.Drawing.Size(128, 20)
            .TextAlign = HorizontalAlignment.Right

            .Text = ""
            ' Leaving the computable box checks it against construida and copies it to
            ' plantas_construidas.
            AddHandler .Leave, AddressOf computable_leave
            AddHandler .TextChanged, AddressOf manejador_modificado
        End With
        Me.plantas(num_planta).tb_comp = tb_tot_comp
        panel.Controls.Add(tb_tot_comp)
        panel.ResumeLayout(True)
    End Sub


    ''' <summary>
    ''' Key filter: digits, backspace, comma and dot reach the box, any other key is discarded, and
    ''' Enter is consumed and moves the focus on.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'Si se presionó una tecla, y la tecla es un número.... que siga
        'llendo hasta el textbox, y el evento KeyPress de éste controlará
        'si en realidad es o no un número
        If Char.IsDigit(e.KeyChar) Then
            'nada
        Else
            If (e.KeyChar <> (ChrW(8))) _
            And (e.KeyChar <> CChar(",")) _
             And (e.KeyChar <> CChar(".")) _
              And (e.KeyChar <> Chr(13)) Then
                'si es distinto de BackSpace... que lo anule.
                'con lo cuál, no lo va a procesar el textbox
                e.Handled = True
            Else
                If e.KeyChar = (ChrW(13)) Then
                    e.Handled = True
                    ' Moves forward through nested controls, wrapping at the end, without
                    ' requiring tab stops.
                    Me.SelectNextControl(CType(sender, Control), True, False, True, True)
                End If
            End If
        End If
    End Sub

#End Region

#Region "cargar datos"

    ''' <summary>
    ''' Reads the basement and floor counts for the project at ruta_proyecto; a project with no row
    ''' gets one floor and no basements.
    ''' </summary>
    Private Sub obtener_niveles()


        Dim sSQL As String
        ' Doubling each quote keeps a quote in the path inside the double-quoted SQL literal.
        sSQL = "SELECT * FROM Datos_Proyecto" _
                & " WHERE ruta_proyecto = """ & Replace(ruta_proyecto, """", """""") & """"

        acceso_bd.conexion = Me.oConn_P

        ds = acceso_bd.ejecuta_consulta(sSQL, error_txt)
        If ds.Tables(0).Rows.Count > 0 Then
            Me.Numero_plantas = CInt(ds.Tables(0).Rows(0)("num_plantas"))
            Me.Numero_sotos = CInt(ds.Tables(0).Rows(0)("num_sotanos"))
        Else
            Me.Numero_plantas = 1
            Me.Numero_sotos = 0
        End If

    End Sub

    ''' <summary>
    ''' Sizes the level arrays, names the levels and creates their panels; poner_textbox and
    ''' cargar_datos fill what it makes, so it runs before them.
    ''' </summary>
    Private Sub crear_paneles()
        Dim n_paneles As Integer

        n_paneles = Me.Numero_plantas + Me.Numero_sotos


        ' One slot past the levels leaves room for Pnl_02; Preserve keeps earlier entries until
        ' crear_niveis overwrites them.
        ReDim Preserve Me.paneles(n_paneles)
        ReDim Preserve paneles_locales(n_paneles)


        ' Without Preserve the old level data is discarded, so every level starts from empty
        ' entries.
        ReDim Me.plantas(n_paneles - 1)
        ReDim Me.plantas_construidas(n_paneles - 1)


        Dim nsotos As Integer

        ' Basements are named by depth: with 3 basements, index 0 is -3, index 1 is -2 and index 2
        ' is -1, matching the id_nivel that grabar_datos stores (index - Numero_sotos).
        For nsotos = Me.Numero_sotos - 1 To 0 Step -1
            ReDim Preserve Me.plantas(nsotos).array_loc(9)
            Me.plantas(nsotos).nombre_planta = mostrar_mensaje(27) & " -" & (Me.Numero_sotos - nsotos).ToString
            Me.plantas_construidas(nsotos).tipo_planta = "s"
        Next


        Dim nplantas As Integer
        Dim npaneles As Integer

        Dim lbl_nombre_planta As Label
        Dim link_label_anhadir_local As LinkLabel

        Dim Panel As Panel
        Dim panel_locales As Panel

        For nplantas = 0 To Me.Numero_plantas - 1

            ' Every level starts with ten room rows, indices 0 to 9; incrementa_local adds more.
            ReDim Preserve Me.plantas(nplantas + Me.Numero_sotos).array_loc(9)


            ' The ground floor, id_nivel 0, gets its own caption; the floors above are numbered
            ' from 1.
            If nplantas = 0 Then
                Me.plantas(nplantas + Me.Numero_sotos).nombre_planta = mostrar_mensaje(25)
            Else
                Me.plantas(nplantas + Me.Numero_sotos).nombre_planta = mostrar_mensaje(26) & " " & nplantas.ToString
            End If

            Me.plantas_construidas(nplantas + Me.Numero_sotos).tipo_planta = "p"
        Next

        For npaneles = 0 To Me.Numero_plantas + Me.Numero_sotos - 1

            Panel = New Panel

            Panel.SuspendLayout()

            Panel.AutoScroll = True
            Panel.Font = New System.Drawing.Font("Tahoma", 10.0!)
            Panel.Location = New System.Drawing.Point(4, 32)
            Panel.Name = "Panel_" & npaneles.ToString
            Panel.Size = New System.Drawing.Size(540, 468)
            Panel.TabIndex = 43

            link_label_anhadir_local = New LinkLabel

            link_label_anhadir_local.Text = mostrar_mensaje(24)
            link_label_anhadir_local.Name = "link_" & npaneles.ToString
            ' The Tag carries the level index, so anhadir_local knows which level gets the new
            ' row.
            link_label_anhadir_local.Tag = npaneles
            link_label_anhadir_local.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
            link_label_anhadir_local.Location = New System.Drawing.Point(16, 372)

            link_label_anhadir_local.Size = New System.Drawing.Size(80, 20)
            AddHandler link_label_anhadir_local.LinkClicked, AddressOf anhadir_local

            Panel.Controls.Add(link_label_anhadir_local)

            lbl_nombre_planta = New Label
            'Aquí poner o nome da planta
            lbl_nombre_planta.Text = plantas(npaneles).nombre_planta
            lbl_nombre_planta.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
            lbl_nombre_planta.Location = New System.Drawing.Point(300, 20)
            lbl_nombre_planta.Size = New System.Drawing.Size(200, 30)

            ' recargar_formulario looks the label up by this name to set its text again.
            lbl_nombre_planta.Name = "nombre_planta" 'Listo para seleccionar na funcion "recargar_formulario"

            Panel.Controls.Add(lbl_nombre_planta)

            Me.Controls.Add(Panel)

            Panel.ResumeLayout(False)

            Me.paneles(npaneles) = Panel


            panel_locales = New Panel
            panel_locales.SuspendLayout()

            panel_locales.AutoScroll = True
            panel_locales.Font = New System.Drawing.Font("Tahoma", 10.0!)
            ' The inner panel holds only the room rows, so they scroll while the headers above and
            ' the totals below stay in place.
            panel_locales.Location = New System.Drawing.Point(0, 98)
            panel_locales.Name = "Panel2_" & npaneles.ToString
            panel_locales.Size = New System.Drawing.Size(380, 274)
            panel_locales.TabIndex = 43
            Panel.Controls.Add(panel_locales)
            panel_locales.ResumeLayout(False)

            Me.paneles_locales(npaneles) = panel_locales
        Next

        ' Steps are the level panels plus the building drawing: 2 levels give 3 steps.
        Me.progressCaracteristicas.PasosTotales = n_paneles + 1 'Paneles + debuxo de sotos e plantas
    End Sub


    ''' <summary>
    ''' Adds a room row to the level whose index the clicked link carries in its Tag.
    ''' </summary>
    Private Sub anhadir_local(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Call incrementa_local(sender.tag)
    End Sub
    ''' <summary>
    ''' Grows the level's array_loc by one and places the new pair of boxes just under the previous
    ''' name box. It reads the previous row, so the level must already hold at least one, as
    ''' crear_paneles ensures.
    ''' </summary>
    Private Sub incrementa_local(ByVal iplanta As Integer)
        Dim num_local As Integer

        With Me.plantas(iplanta)
            ' ReDim to the current Length adds exactly one slot: 10 rows become 11, the new one at
            ' index 10.
            ReDim Preserve .array_loc(.array_loc.Length)

            num_local = .array_loc.Length - 1

            Dim tb_loc_nombre As TextBox
            Dim tb_loc_superficie As controles.Textbox_num


            tb_loc_nombre = New TextBox

            Me.paneles_locales(iplanta).Controls.Add(tb_loc_nombre)
            With tb_loc_nombre
                .BorderStyle = BorderStyle.FixedSingle
                .Location = New System.Drawing.Point(16, (Me.plantas(iplanta).array_loc(num_local - 1).tb_nombre.Top + Me.plantas(iplanta).array_loc(num_local - 1).tb_nombre.Height + 1))
                .Size = New System.Drawing.Size(204, 20)
                .TextAlign = HorizontalAlignment.Left
                .Text = ""
                AddHandler .TextChanged, AddressOf manejador_modificado
            End With
            Me.plantas(iplanta).array_loc(num_local).tb_nombre = tb_loc_nombre

            tb_loc_superficie = New controles.Textbox_num

            Me.paneles_locales(iplanta).Controls.Add(tb_loc_superficie)
            With tb_loc_superficie
                .BorderStyle = BorderStyle.FixedSingle
                .Location = New System.Drawing.Point(232, (Me.plantas(iplanta).array_loc(num_local - 1).tb_nombre.Top + Me.plantas(iplanta).array_loc(num_local - 1).tb_nombre.Height + 1))
                .Size = New System.Drawing.Size(128, 20)
                .TextAlign = HorizontalAlignment.Right

                .Text = ""
                AddHandler .TextChanged, AddressOf TextBox_locales_TextChanged
            End With

            Me.plantas(iplanta).array_loc(num_local).tb_superficie = tb_loc_superficie
            Me.plantas(iplanta).array_loc(num_local).id_local = 0

        End With


    End Sub

  

#End Region



#Region "grabar datos"
#Region "metodo grabar datos"

    ''' <summary>
    ''' Saves only when the area check passes, then records state 1.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        If Me.comprueba_superficies() Then
            Me.grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Fails on the first level whose útil total exceeds its construida value, raising message 36;
    ''' levels with either label empty are skipped. Equal values pass, unlike the check in
    ''' construida_leave.
    ''' </summary>
    Private Function comprueba_superficies() As Boolean
        Dim i As Integer
        For i = 0 To Me.plantas_construidas.Length - 1
            If Not Me.plantas_construidas(i).lb_util.Text = "" And Not Me.plantas_construidas(i).lb_construida.Text = "" Then
                ' como sempre póñense mal os doubles , hai que facer unha especie de such!!!
                If CDbl(Me.plantas_construidas(i).lb_util.Text) > CDbl(Me.plantas_construidas(i).lb_construida.Text) Then
                    Me.mostrar_mensaje(36, True)
                    Return False
                End If
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Turns an area into an SQL numeric literal: "12,5" becomes "12.5" and an empty box becomes
    ''' "0".
    ''' </summary>
    Private Function replace_pto(ByVal texto As String) As String
        replace_pto = Replace(texto, ",", ".")
        If replace_pto = "" Then
            replace_pto = "0"
        End If

    End Function


    ''' <summary>
    ''' Recomputes the útil total of every level from its area boxes and writes it to both the
    ''' consolidated label and the TOTAL label on the panel. It runs on each change of any area box,
    ''' recomputing all levels each time.
    ''' </summary>
    Private Sub suma_utiles()
        'Este procedemento é por control ou modificación do usuario
        Dim planta As Integer
        Dim loc As Integer
        Dim util As Double

        For planta = 0 To Me.plantas_construidas.Length - 1
            util = 0
            For loc = 0 To Me.plantas(planta).array_loc.Length - 1
                If Not Me.plantas(planta).array_loc(loc).tb_superficie.Text = "" Then
                    ' Dots become commas before CDbl, so "12.5" and "12,5" add up the same under a
                    ' culture with a comma decimal mark.
                    util += CDbl(Replace(Me.plantas(planta).array_loc(loc).tb_superficie.Text, ".", ","))
                End If
            Next
            Me.plantas_construidas(planta).util = util

            Me.plantas_construidas(planta).lb_util.Text = util.ToString
            Me.plantas(planta).lb_util.Text = util.ToString

        Next
    End Sub

    Private Sub suma_utiles_comp()
        'Este procedemento é por control ou modificación do usuario
        Dim planta As Integer
        Dim loc As Integer
        Dim util As Double

        For planta = 0 To Me.plantas_construidas.Length - 1
            util = 0
            For loc = 0 To Me.plantas(planta).array_loc.Length - 1
                If Not Me.plantas(planta).array_loc(loc).tb_superficie_comp.Text = "" Then
                    util += CDbl(Replace(Me.plantas(planta).array_loc(loc).tb_superficie_comp.Text, ".", ","))
                End If
            Next
            Me.plantas_construidas(planta).computable = util

            Me.plantas_construidas(planta).lb_comp.Text = util.ToString

        Next
    End Sub

    ''' <summary>
    ''' Builds the report from the current boxes, without saving to the database, and opens it in a
    ''' viewer.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        ' obter nome rtf por código 
        Me.fichero = funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        Me.generar_rtf(Me.fichero, Me.directorio)
        If Not form_visualizador Is Nothing Then form_visualizador.Close()
        ' The viewer opens the _gen.rtf that genera_rtf writes beside the XML.
        form_visualizador = Global.funciones.clase_xml.visualizar_rtf(Me, ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
    End Sub

    ''' <summary>
    ''' Writes the report data as XML: for each level a plantas element whose locales text carries
    ''' RTF control words for each room and the subtotal, and a cons_plantas element with the three
    ''' totals. Levels go in index order, deepest basement first.
    ''' </summary>
    Private Sub montar_xml()
        'xerar o rtf nunha cadea (chequear saltos de linea)

        Dim nplanta As Integer
        Dim nlocal As Integer


        ' Overwrites the previous XML, in UTF-8 to match the declaration written below.
        Dim stw_xml As New StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar.ToString & fichero & ".xml", False, System.Text.Encoding.UTF8)

        Dim planta_rtf As String
        Dim doc_xml As String
        doc_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        doc_xml = doc_xml & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        doc_xml = doc_xml & "<titulo_rtf>" & mostrar_mensaje("titulo_programa_necesidades", False) & "</titulo_rtf>"


        'aqui abriamos a planta
        For nplanta = 0 To plantas_construidas.Length - 1
            doc_xml = doc_xml & "<plantas>"
            doc_xml = doc_xml & "<nombre_planta>" & Me.plantas(nplanta).nombre_planta & "</nombre_planta>"

            planta_rtf = ""
            For nlocal = 0 To Me.plantas(nplanta).array_loc.Length - 1

                ' A row counts when either its name or its area is filled, the same rule
                ' grabar_datos uses to keep or delete a room.
                If Not Me.plantas(nplanta).array_loc(nlocal).tb_nombre.Text = "" Or _
                   Not Me.plantas(nplanta).array_loc(nlocal).tb_superficie.Text = "" Then

                    planta_rtf = planta_rtf & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.plantas(nplanta).array_loc(nlocal).tb_nombre.Text)
                    ' \tab and \par are RTF tab and paragraph control words carried as text inside
                    ' the XML; only the room name passes through pasar_texto_a_texto_xml.
                    planta_rtf = planta_rtf & " \tab " & Me.plantas(nplanta).array_loc(nlocal).tb_superficie.Text & " m² \par "
                End If
            Next
            planta_rtf = planta_rtf & "\par Subtotal útil " & Me.plantas(nplanta).nombre_planta & " \tab " & Me.plantas_construidas(nplanta).lb_util.Text & " m² \par "

            doc_xml = doc_xml & "<locales>" & planta_rtf & "</locales>"
            doc_xml = doc_xml & "</plantas>"

            'aqui se abre a planta no xml
            doc_xml = doc_xml & "<cons_plantas>"
            ' CONSTRUIDA / ÚTIL PLANTA X TOTAL COMPUTABLE PLANTA X
            doc_xml = doc_xml & "<sup_util>" & Me.plantas_construidas(nplanta).lb_util.Text & "</sup_util>"
            doc_xml = doc_xml & "<sup_total>" & Me.plantas_construidas(nplanta).lb_construida.Text & "</sup_total>"
            doc_xml = doc_xml & "<sup_computable>" & Me.plantas_construidas(nplanta).lb_comp.Text & "</sup_computable>"
            doc_xml = doc_xml & "<nombre_planta>" & Me.plantas(nplanta).nombre_planta & "</nombre_planta>"

            doc_xml = doc_xml & "</cons_plantas>"
        Next


        ' The whole text goes through pasar_texto_a_texto_xml_rtf_acentos in one pass before
        ' writing; the closing tag is added after it.
        doc_xml = funciones.pasar_texto_a_texto_xml_rtf_acentos(doc_xml)


        stw_xml.WriteLine(doc_xml)
        stw_xml.WriteLine("</informe>")

        stw_xml.Close()
    End Sub


#Region "métodos xerar a cadea rtf"



#End Region

    ''' <summary>
    ''' Produces fichero_gen.rtf: gen_xslt is called first, then the XML from montar_xml is loaded
    ''' and transformed with fichero.xslt from the same folder, and the result goes to
    ''' Quitar_marcas_en_RTF. Errors are shown and end the step.
    ''' </summary>
    Private Sub genera_rtf()
        Dim dir_actual As String
        dir_actual = System.IO.Directory.GetCurrentDirectory.ToString

        Me.funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, dir_actual)

        'da o xml
        Dim docXML As New System.Xml.XmlDocument
        ' If the XML cannot be loaded, the method returns before touching the RTF, so an earlier
        ' _gen.rtf stays in place.
        Try
            docXML.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar.ToString & fichero & ".xml")
        Catch ex As Exception
            Me.mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Dim docXSLT As New System.Xml.Xsl.XslTransform

        Try

            ' Encoding.Default is the system's ANSI code page, not the UTF-8 of the XML.
            Dim xhtml As New System.Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar.ToString & fichero & "_gen.rtf", System.Text.Encoding.Default)

            docXSLT.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar.ToString & fichero & ".xslt")

            docXSLT.Transform(docXML, Nothing, xhtml, Nothing)

            xhtml.Close()
            funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar.ToString & fichero & "_gen.rtf")
        Catch ex As Exception
            Me.mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Saves every level to Est_Niv_Tab, the rooms to Pro_Nec_Niv_Loc_Tab with their companion rows
    ''' in Ins_Cal_Loc_Tab, and the project totals to Pro_Nec_Niv_Tab, then reloads the boxes and
    ''' rebuilds the report. Levels and rooms are matched by id, so a second save updates instead of
    ''' inserting.
    ''' </summary>
    Private Sub grabar_datos()
        acceso_bd.conexion = Me.oConn_P
        Dim consulta As String

        Dim ds As DataSet
        Dim str_total As String
        Dim str_computable As String
        Dim str_util As String
        Dim totais(2) As Double

        Dim n_planta As Integer
        For n_planta = 0 To plantas_construidas.Length - 1
            ' Labels become SQL literals: "125,5" turns into "125.5" and an empty label into "0".
            str_total = Replace(Me.plantas_construidas(n_planta).lb_construida.Text, ",", ".")
            If str_total = "" Then
                str_total = "0"
            End If

            str_computable = Replace(Me.plantas_construidas(n_planta).lb_comp.Text, ",", ".")
            If str_computable = "" Then
                str_computable = "0"
            End If

            str_util = Replace(Me.plantas_construidas(n_planta).lb_util.Text, ",", ".")
            If str_util = "" Then
                str_util = "0"
            End If

            ' id_nivel is the level's index less Numero_sotos: with 2 basements and 3 floors,
            ' indices 0 to 4 are stored as -2, -1, 0, 1, 2, so the ground floor is 0. An existing
            ' row is updated, otherwise one is inserted.
            ds = acceso_bd.ejecuta_consulta("SELECT * FROM Est_Niv_Tab where id_nivel=" & (n_planta - Numero_sotos).ToString, error_txt)
            If ds.Tables(0).Rows.Count > 0 Then
                consulta = "update Est_Niv_Tab SET tipo_planta=""" & Me.plantas_construidas(n_planta).tipo_planta & """,total=" & str_total & ",computable=" & str_computable & ",util=" & str_util & " where (id_nivel=" & (n_planta - Numero_sotos).ToString & ")"
            Else
                consulta = "insert into Est_Niv_Tab (id_nivel,tipo_planta,total,computable,util) values "
                consulta = consulta & " (" & (n_planta - Numero_sotos).ToString & ",""" & Me.plantas_construidas(n_planta).tipo_planta & """," & str_total & "," & str_computable & "," & str_util & ")"
            End If

            error_txt = acceso_bd.ejecuta_actualizacion(consulta)
            ' Val reads a dot as the decimal mark whatever the culture, which is why the sums use
            ' the dotted strings.
            totais(0) += Val(str_total)
            totais(1) += Val(str_computable)
            totais(2) += Val(str_util)

        Next

        'grabamos Pro_Nec_Niv_Loc_Tab
        consulta = "SELECT * FROM Pro_Nec_Niv_Loc_Tab"
        ' All rooms of all levels are read once, before any change, to tell stored rooms from new
        ' ones by id.
        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)



        Dim sqlArray(), sqlArrayLocals() As String

        Dim n_loc As Integer
        Dim id_local_temp As Integer
        Dim existe_local As Boolean
        Dim nrgstro As Integer

        Dim sqlArrayLocals_temp() As String
        Dim n_array As Integer

        For n_planta = 0 To plantas_construidas.Length - 1
            ReDim sqlArray(plantas(n_planta).array_loc.Length - 1)
            ReDim sqlArrayLocals(plantas(n_planta).array_loc.Length - 1)

            ' Two slots per row: the room statement and its Ins_Cal_Loc_Tab companion.
            ReDim sqlArrayLocals_temp((2 * plantas(n_planta).array_loc.Length) - 1)

            For n_loc = 0 To plantas(n_planta).array_loc.Length - 1
                'seguro gravar todas as lineas... como que non
                If Not Me.plantas(n_planta).array_loc(n_loc).tb_nombre.Text = "" Or _
                    Not Me.plantas(n_planta).array_loc(n_loc).tb_superficie.Text = "" Then


                    existe_local = False

                    ' A row counts as stored when its id_local equals the id of a room read above.
                    If ds.Tables(0).Rows.Count > 0 Then
                        id_local_temp = Me.plantas(n_planta).array_loc(n_loc).id_local
                        For nrgstro = 0 To ds.Tables(0).Rows.Count - 1
                            If id_local_temp = ds.Tables(0).Rows(nrgstro)("id") Then
                                existe_local = True
                                Exit For
                            End If
                        Next
                    End If

                    If existe_local Then
                        sqlArray(n_loc) = "update Pro_Nec_Niv_Loc_Tab set id_nivel=" & (n_planta - Numero_sotos).ToString _
                        & ",nombre_local=""" & Replace(Me.plantas(n_planta).array_loc(n_loc).tb_nombre.Text, """", """""") _
                        & """,superficie_local=" & replace_pto(Me.plantas(n_planta).array_loc(n_loc).tb_superficie.Text) _
                        & " where id=" & id_local_temp.ToString
                    Else

                        ' A new room is inserted and paired with an insert into Ins_Cal_Loc_Tab
                        ' that takes max(id) from the rooms table, so that statement relies on
                        ' running straight after this insert.
                        sqlArray(n_loc) = "insert into Pro_Nec_Niv_Loc_Tab (id_nivel,nombre_local,superficie_local) values "


                        sqlArray(n_loc) = sqlArray(n_loc) & " (" & (n_planta - Numero_sotos).ToString _
                        & ",""" & Replace(Me.plantas(n_planta).array_loc(n_loc).tb_nombre.Text, """", """""") _
                        & """," & replace_pto(Me.plantas(n_planta).array_loc(n_loc).tb_superficie.Text) _
                        & ")"

                        'temos que cambiar o seguinte, para que queden ben as lineas

                        sqlArrayLocals(n_loc) = "insert into Ins_Cal_Loc_Tab (Id_Local)  select  max(id) from Pro_Nec_Niv_Loc_Tab"

                    End If
                Else

                    ' An emptied row that had a stored room deletes it and its Ins_Cal_Loc_Tab
                    ' row; an empty row never stored yields empty statements. For updates the
                    ' companion slot stays Nothing.
                    If Me.plantas(n_planta).array_loc(n_loc).id_local <> 0 Then
                        sqlArray(n_loc) = "delete from Pro_Nec_Niv_Loc_Tab where id=" & Me.plantas(n_planta).array_loc(n_loc).id_local.ToString
                        sqlArrayLocals(n_loc) = "delete from Ins_Cal_Loc_Tab where Id_Local=" & Me.plantas(n_planta).array_loc(n_loc).id_local.ToString
                    Else
                        sqlArray(n_loc) = ""
                        sqlArrayLocals(n_loc) = ""
                    End If

                End If

            Next

            ' Interleaving puts each companion right after its room statement: row 3 fills slots 6
            ' and 7.
            For n_array = 0 To plantas(n_planta).array_loc.Length - 1
                sqlArrayLocals_temp(2 * n_array) = sqlArray(n_array)
                sqlArrayLocals_temp((2 * n_array) + 1) = sqlArrayLocals(n_array)
            Next

            ' One call per level runs that level's statements in order.
            error_txt = acceso_bd.ejecuta_multiples_actualizaciones(sqlArrayLocals_temp)

        Next

        ' New rooms only get their ids from the database, so the boxes are blanked and reloaded;
        ' without this the next save would insert them again.
        Call limpiar_tblocales()
        Call cargar_datos()

        consulta = "SELECT * FROM Pro_Nec_Niv_Tab"

        ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
        ' The project's totals, a single row read by the installations windows (fire protection,
        ' heating, water).
        If ds.Tables(0).Rows.Count > 0 Then
            consulta = "update Pro_Nec_Niv_Tab set total=?, computable=?, util=?"
        Else
            consulta = "insert into Pro_Nec_Niv_Tab (total,computable,util) values (?, ?, ?)"
        End If
        ' OleDb matches ? markers by position, so the parameters must be added in the order total,
        ' computable, util.
        Dim comando As New OleDbCommand(consulta, Me.oConn_P)
        comando.Parameters.AddWithValue("total", totais(0))
        comando.Parameters.AddWithValue("computable", totais(1))
        comando.Parameters.AddWithValue("util", totais(2))
        comando.ExecuteNonQuery()

        ' Blanking and reloading fire the handlers that set modificado, so it is cleared only now.
        Me.modificado = False
        Me.fichero = funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        ' The report is rebuilt from the saved data after each save.
        Me.montar_xml()
        Me.genera_rtf()

    End Sub

    ''' <summary>
    ''' Blanks every row and clears its id before cargar_datos; cargar_datos never shrinks the rows,
    ''' so this is what empties rows whose room was deleted. Each blanked area box fires
    ''' TextBox_locales_TextChanged, recomputing the totals.
    ''' </summary>
    Private Sub limpiar_tblocales()
        'Ás veces, cando se graban datos, é porque hai nivel novo, o que provocaría problems 
        'Co control_locales__sotosplanta1... así que hai que actualizar os nose valores e vaciar os
        'TextBox de dicha clase... O que facendo novamente a carga de datos temos abondo
        Dim np As Integer
        Dim nl As Integer
        For np = 0 To plantas.Length - 1
            For nl = 0 To plantas(np).array_loc.Length - 1
                plantas(np).array_loc(nl).tb_nombre.Text = ""
                plantas(np).array_loc(nl).tb_superficie.Text = ""
                plantas(np).array_loc(nl).id_local = 0
            Next
        Next
    End Sub
#End Region
#End Region

#Region "intentos de centralizar"

    ''' <summary>
    ''' Records state 1 for this form and language, then tells listeners through evento_estado.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Like grabar_estado but records state 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub


    ''' <summary>
    ''' Finishing saves like btn_grabar_datos, after the same area check, and records state 2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click

        If Me.comprueba_superficies() Then
            grabar_datos()
            modificado = False

            Dim dir_actual As String
            dir_actual = System.IO.Directory.GetCurrentDirectory.ToString

            grabar_estado_finalizar()
        End If

    End Sub


    ' Este evento vaio invocado polo formulario ao facer cambios.
    ' so se orixina no control central, por iso aproveitase para marcalo como modificado
    '

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.suma_utiles_comp()
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Wired to every area box: recomputes the útil totals and marks the form modified.
    ''' </summary>
    Private Sub TextBox_locales_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        suma_utiles()
        Me.modificado = True
    End Sub

    Private Sub util_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim doblo As Double = 0
        Dim n_planta As Integer
        For n_planta = 0 To Me.plantas_construidas.Length - 1
            If Not Me.plantas_construidas(n_planta).lb_util.Text = "" Then
                doblo = doblo + CDbl(Replace(Me.plantas_construidas(n_planta).lb_util.Text, ".", ","))
            End If

        Next

    End Sub
    Private Sub computable_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim doblo As Double = 0
        Dim n_planta As Integer
        For n_planta = 0 To Me.plantas_construidas.Length - 1
            If Not Me.plantas_construidas(n_planta).lb_comp.Text = "" Then
                doblo = doblo + CDbl(Replace(Me.plantas_construidas(n_planta).lb_comp.Text, ".", ","))
            End If

        Next

    End Sub

    Private Sub construida_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim doblo As Double = 0
        Dim n_planta As Integer
        For n_planta = 0 To Me.plantas_construidas.Length - 1
            If Not Me.plantas_construidas(n_planta).lb_construida.Text = "" Then
                doblo = doblo + CDbl(Replace(Me.plantas_construidas(n_planta).lb_construida.Text, ".", ","))
            End If

        Next

        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Runs when any construida box loses focus and checks every level that has a value: message 36
    ''' when construida is not above útil, message 35 when computable exceeds construida. Each
    ''' non-empty box is then copied into plantas_construidas.
    ''' </summary>
    Private Sub construida_leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' faer comprobacion ao meter datos, para que sempre dea correcto. Comprobar que os datos 
        ' dos construidos non sea menor que a suma dos utiles

        Dim loc_index As Integer = -1

        Dim n_planta As Integer
        Dim val_cons As Double
        Dim val_util As Double
        Dim val_comp As Double
        'Si hai error 

        For n_planta = 0 To Me.plantas_construidas.Length - 1
            If Not Me.plantas(n_planta).tb_cons.Text = "" Then
                val_cons = funciones.obten_doble(Me.plantas(n_planta).tb_cons.Text)
                val_util = funciones.obten_doble(Me.plantas(n_planta).lb_util.Text)
                val_comp = funciones.obten_doble(Me.plantas(n_planta).tb_comp.Text)


                ' Útil 80 and construida 80 warn here, yet comprueba_superficies lets the save
                ' through, since it rejects only útil above construida. A zero or empty value
                ' skips both checks.
                If (val_cons > 0) And (val_util > 0) And (val_cons <= val_util) Then
                    Me.mostrar_mensaje(36, True)
                    loc_index = n_planta
                End If

                If (val_comp > 0) And (val_cons > 0) And (val_comp > val_cons) Then
                    Me.mostrar_mensaje(35, True)
                    loc_index = n_planta
                End If

                ' The copy happens even when a warning was raised, so the value saved is what was
                ' typed.
                Me.plantas_construidas(n_planta).lb_construida.Text = Me.plantas(n_planta).tb_cons.Text
            ElseIf sender Is Me.plantas(n_planta).tb_cons Then
                ' The box just emptied empties its consolidated label too.
                Me.plantas_construidas(n_planta).lb_construida.Text = ""
            End If
        Next
        ' situarse no primeiro error
        If (loc_index >= 0) Then
            ' loc_index is overwritten by each failing level, so focus is sent for the last one
            ' found.
            plantas_construidas(loc_index).lb_construida.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Runs when a computable box loses focus and raises message 35 for any level whose computable
    ''' exceeds its construida.
    ''' </summary>
    Private Sub computable_leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' faer comprobacion ao meter datos, para que sempre dea correcto. Comprobar que os datos 
        ' dos construidos non sea menor que a suma dos utiles

        Dim loc_index As Integer = -1

        Dim n_planta As Integer
        Dim val_cons As Double
        Dim val_comp As Double
        'Si hai error 

        For n_planta = 0 To Me.plantas.Length - 1
            If Not Me.plantas(n_planta).tb_comp.Text = "" Then
                ' val_cons reads the computable box and val_comp the construida box, so the test
                ' below fires when computable exceeds construida: 120 against 100 raises message
                ' 35.
                val_cons = funciones.obten_doble(Me.plantas(n_planta).tb_comp.Text)
                val_comp = funciones.obten_doble(Me.plantas(n_planta).tb_cons.Text)

                If (val_cons > 0) And (val_comp > 0) And (val_cons > val_comp) Then
                    Me.mostrar_mensaje(35, True)
                    loc_index = n_planta
                End If
            End If

            ' Copied for every level, empty or not, whereas construida_leave copies only non-empty
            ' boxes and the one just emptied.
            Me.plantas_construidas(n_planta).lb_comp.Text = Me.plantas(n_planta).tb_comp.Text
        Next

        ' situarse no primeiro error
        If (loc_index >= 0) Then
            ' Focus returns to the computable box of the last level that failed.
            plantas(loc_index).tb_comp.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Wired to the name and computable boxes; it only marks the form modified.
    ''' </summary>
    Private Sub manejador_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.modificado = True
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Sets again every text that comes from mostrar_mensaje, namely level names, the add-room link
    ''' and the panel headers and captions, found by the Name given in crear_paneles and
    ''' poner_textbox; then redraws the building.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Dim n_paneles As Integer
        n_paneles = Me.Numero_plantas + Me.Numero_sotos


        Dim nsotos As Integer

        For nsotos = Me.Numero_sotos - 1 To 0 Step -1
            Me.plantas(nsotos).nombre_planta = mostrar_mensaje(27) & " -" & (Me.Numero_sotos - nsotos).ToString
        Next


        Dim nplantas As Integer
        Dim npaneles As Integer
        For nplantas = 0 To Me.Numero_plantas - 1
            If nplantas = 0 Then
                Me.plantas(nplantas + Me.Numero_sotos).nombre_planta = mostrar_mensaje(25)
            Else
                Me.plantas(nplantas + Me.Numero_sotos).nombre_planta = mostrar_mensaje(26) & " " & nplantas.ToString
            End If

        Next
        Dim Controlp As Control

        ' Only the direct children of each level panel are searched, which is where these labels
        ' and the link were added.
        For npaneles = 0 To n_paneles - 1
            For Each Controlp In Me.paneles(npaneles).Controls
                If Controlp.Name = "link_" & npaneles.ToString Then
                    Controlp.Text = mostrar_mensaje(24)
                ElseIf Controlp.Name = "nombre_planta" Then
                    Controlp.Text = plantas(npaneles).nombre_planta
                ElseIf Controlp.Name = "label_titulo" Then
                    Controlp.Text = mostrar_mensaje(28)
                ElseIf Controlp.Name = "label_titulo2" Then
                    Controlp.Text = mostrar_mensaje(29)
                ElseIf Controlp.Name = "label_tit_tot_comp" Then
                    Controlp.Text = mostrar_mensaje(34)
                ElseIf Controlp.Name = "label_tit_tot_cons" Then
                    Controlp.Text = mostrar_mensaje(34) & " " & mostrar_mensaje(33)
                End If
            Next
        Next
        Dibuxar_edificio()
    End Sub

    ''' <summary>
    ''' Any change inside Ctrl_plantas marks the form modified.
    ''' </summary>
    Private Sub Ctrl_plantas_Evento_modificouse_o_control(ByVal c As Control_plantas) Handles Ctrl_plantas.Evento_modificouse_o_control
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Shows TPanel_vivendas and Tpanel_zonas_comunes for the level picked in Ctrl_plantas, loading
    ''' its vVivendas and vLocais; when the position is -1, both stay hidden.
    ''' </summary>
    Private Sub Ctrl_plantas_Evento_seleccionouse_un_control(ByVal c As Control_plantas) Handles Ctrl_plantas.Evento_seleccionouse_un_control
        Dim pos As Integer
        pos = c.Posicion_elemento_seleccionado


        TPanel_vivendas.ocultar_des()
        TPanel_vivendas.Visible = False
        Tpanel_zonas_comunes.ocultar_des()
        Tpanel_zonas_comunes.Visible = False
        If pos > -1 Then
            Ctrl_vivendas.Elementos = c.Elementos.vPlantas(pos).vVivendas
            Ctrl_zonas_comunes.Elementos = c.Elementos.vPlantas(pos).vLocais


            TPanel_vivendas.mostrar_des()
            TPanel_vivendas.Visible = True
            Tpanel_zonas_comunes.mostrar_des()
            Tpanel_zonas_comunes.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' An empty Ctrl_plantas hides all three detail panels, TPanel_Locales included.
    ''' </summary>
    Private Sub Ctrl_plantas_Evento_control_vacio(ByVal c As Control_plantas) Handles Ctrl_plantas.Evento_control_vacio
        TPanel_vivendas.ocultar_des()
        TPanel_vivendas.Visible = False
        Tpanel_zonas_comunes.ocultar_des()
        Tpanel_zonas_comunes.Visible = False
        TPanel_Locales.ocultar_des()
        TPanel_Locales.Visible = False
    End Sub



    ''' <summary>
    ''' Draws the building on Pnl_grafico from the top down: floors from the highest, the
    ''' ground-level label, then basements from -1 downward. With 2 floors and 1 basement: Planta 2
    ''' at y 4, Planta 1 at 36, the label at 68, and the basement just below it.
    ''' </summary>
    Private Sub Dibuxar_edificio()

        Dim y_init As Integer = 4
        Dim i As Integer
        Dim j As Integer

        ' Old buttons come off the panel first, since the counts may have changed.
        If Not Me.Btns_plantas Is Nothing Then
            For i = 0 To Me.Btns_plantas.Length - 1
                Me.Pnl_grafico.Controls.Remove(Me.Btns_plantas(i))
            Next
            Me.Btns_plantas = Nothing
        End If
        If Me.Numero_plantas > 0 Then
            ReDim Me.Btns_plantas(Me.Numero_plantas - 1)
            For j = 0 To Me.Numero_plantas - 1
                Me.Btns_plantas(j) = New Button
                With Me.Btns_plantas(j)
                    .Cursor = System.Windows.Forms.Cursors.Hand
                    .Size = New Size(Me._ancho_boton, Me._alto_boton)
                    .FlatStyle = FlatStyle.Flat
                    .Text = "Planta " & (Me.Numero_plantas - j)
                    .Location = New Point(12, y_init)
                    y_init = y_init + Me._alto_boton + 2
                End With
                Me.Pnl_grafico.Controls.Add(Me.Btns_plantas(j))
            Next
        End If

        Me.Lbl_nivel_terreo.Location = New Point(2, y_init)
        Me.Lbl_nivel_terreo.Visible = True
        y_init = y_init + 2 + Me.Lbl_nivel_terreo.Size.Height



        If Not Me.Btns_sotos Is Nothing Then
            For i = 0 To Me.Btns_sotos.Length - 1
                Me.Pnl_grafico.Controls.Remove(Me.Btns_sotos(i))
            Next
            Me.Btns_sotos = Nothing
        End If
        If Me.Numero_sotos > 0 Then
            ReDim Me.Btns_sotos(Me.Numero_sotos - 1)
            For j = 0 To Me.Numero_sotos - 1
                Me.Btns_sotos(j) = New Button
                With Me.Btns_sotos(j)
                    .Cursor = System.Windows.Forms.Cursors.Hand
                    .Size = New Size(Me._ancho_boton, Me._alto_boton)
                    .FlatStyle = FlatStyle.Flat
                    ' Basements count down from -1 just below the ground label.
                    .Text = mostrar_mensaje(27) & " -" & (j + 1)
                    .Location = New Point(12, y_init)
                    y_init = y_init + Me._alto_boton + 2
                End With
                Me.Pnl_grafico.Controls.Add(Me.Btns_sotos(j))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each change of the count box rebuilds every level; text that does not parse, such as an
    ''' empty box, keeps the current count but still rebuilds.
    ''' </summary>
    Private Sub Txt_num_plantas_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_num_plantas.TextChanged
        Dim num_plantas As Integer

        Try
            num_plantas = Int32.Parse(Me.Txt_num_plantas.Text)
        Catch ex As Exception
            num_plantas = Me.Numero_plantas
        End Try
        Me.Numero_plantas = num_plantas

        ' The rebuild reloads the boxes from the database, so unsaved edits are replaced by stored
        ' values.
        Me.crear_niveis()
        Me.Colocar_paneis()
    End Sub

    ''' <summary>
    ''' Same as the floor count, for basements.
    ''' </summary>
    Private Sub Txt_num_sotos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_num_sotos.TextChanged
        Dim num_sotos As Integer

        Try
            num_sotos = Int32.Parse(Me.Txt_num_sotos.Text)
        Catch ex As Exception
            num_sotos = Me.Numero_sotos
        End Try
        Me.Numero_sotos = num_sotos

        Me.crear_niveis()
        Me.Colocar_paneis()

    End Sub

    ''' <summary>
    ''' With any level, the drawing panel Pnl_02 goes after Pnl_01; with none, it is taken out of
    ''' the steps.
    ''' </summary>
    Private Sub Colocar_paneis()
        If Me.Numero_plantas > 0 Or Me.Numero_sotos > 0 Then
            Me.Poner_Panel(Me.Pnl_02, Me.Pnl_01)
        Else
            Me.Quitar_Panel(Me.Pnl_02)
        End If
    End Sub

    ''' <summary>
    ''' Inserts p right after p_anterior when p is not among the steps yet and p_anterior is;
    ''' otherwise only the links are refreshed. [A, Pnl_01, B] becomes [A, Pnl_01, p, B] and the
    ''' step count goes from 3 to 4.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim pos As Integer
        Dim pos_anterior As Integer
        Dim n_paneles As Integer
        Dim i As Integer

        pos = Array.IndexOf(Me.paneles, p)
        pos_anterior = Array.IndexOf(Me.paneles, p_anterior)

        If pos = -1 And pos_anterior > -1 Then
            n_paneles = Me.paneles.Length
            ReDim Preserve Me.paneles(n_paneles)

            For i = n_paneles To pos_anterior + 2 Step -1
                Me.paneles(i) = Me.paneles(i - 1)
            Next
            Me.paneles(pos_anterior + 1) = p

            Me.progressCaracteristicas.PasosTotales = Me.paneles.Length
        End If

        Me.comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Removes p by shifting the later steps left and shrinking the array by one: [A, p, B] becomes
    ''' [A, B].
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim pos As Integer
        Dim n_paneles As Integer
        Dim i As Integer

        pos = Array.IndexOf(Me.paneles, p)

        If pos > -1 Then
            n_paneles = Me.paneles.Length
            For i = pos To n_paneles - 2
                Me.paneles(i) = Me.paneles(i + 1)
            Next
            ReDim Preserve Me.paneles(n_paneles - 2)

            Me.progressCaracteristicas.PasosTotales = Me.paneles.Length
        End If

        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Hides the forward link on the last step and the back link on the first; with a single step
    ''' both are hidden.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If Not Me.paneles Is Nothing Then
            If Me.paneles.Length - 1 = panel_actual Then
                Lkl_seguinte.Visible = False
            Else
                Lkl_seguinte.Visible = True
            End If

            If panel_actual = 0 Then
                Lkl_anterior.Visible = False
            Else
                Lkl_anterior.Visible = True
            End If
        End If
    End Sub

    

    ''' <summary>
    ''' Stores the file name and folder, then writes the XML and the RTF from the current boxes.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
    End Sub

    ''' <summary>
    ''' Closing with pending changes saves and records state 1 without running
    ''' comprueba_superficies.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_programa_necesidades_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
