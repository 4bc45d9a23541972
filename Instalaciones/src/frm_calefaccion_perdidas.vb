' Lets the user edit a list of enclosure rows and an air-renewal figure, working on arrays and
' values the caller fills and reads back. On load the form looks up three localized location
' labels, reads the Cerramiento table through oconn_p and builds one control_perdidas row per
' array entry inside Panel_controles. Each row's id_array points back to its slot in
' array_cerramientos. Event handlers copy edits into that slot and redraw a small box diagram for
' the row's location. Rows are only added or removed at the end, so the indexes stay aligned with
' the array; Aceptar copies every row back into the array before closing with OK, or with Abort
' after the user accepts the zero-volume warning.
Imports System.Double
Imports funciones

Public Class frm_calefaccion_perdidas
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Connection that obtener_cerramientos_bd queries for the enclosure catalogue.
    ''' </summary>
    Public oconn_p As OleDb.OleDbConnection
    Public oconn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Starts empty (upper bound -1, Length 0); the caller may fill it before showing the form, and
    ''' each entry's control field links it to its on-screen row.
    ''' </summary>
    Public array_cerramientos(-1) As caract_cerramientos
    ''' <summary>
    ''' In/out value: shown in tb_renovaciones when rows are built, updated on every edit of that
    ''' box and parsed again on Aceptar.
    ''' </summary>
    Public dRenovaciones As Double
    ''' <summary>
    ''' Only read on Aceptar, where zero brings up the warning that can end the form with Abort.
    ''' </summary>
    Public dVolumen As Double

    'conexión a la base de datos
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private error_txt As String

    'declaramos un registro de tipo dataset
    Private ds_cerramiento As DataSet

    Private funciones As New funciones.funciones
    ''' <summary>
    ''' Created once with the form and only shown or hidden while the mouse is over Lbl_axuda.
    ''' </summary>
    Private form_axuda_Renovacions As New controles.form_aviso_renovacions_perdas
    ''' <summary>
    ''' The three s* fields hold localized label text filled in Load. Both cambia_ubicacion and
    ''' pinta_local compare combo text against them, so they must be set before any row exists.
    ''' </summary>
    Private sSolo As String
    Private sTeito As String
    Private sPeche As String
    Private s_const_Solo As String = "solo"
    Private s_const_Teito As String = "teito"
    Private s_const_Peche As String = "peche"
    ''' <summary>
    ''' One enclosure row. iUbicacion and iExterior are combo indexes restored when rows are
    ''' rebuilt, and control is the row that edits this entry.
    ''' </summary>
    Public Structure caract_cerramientos
        Dim id As Integer
        Dim sNombre_cerr As String
        Dim sUbicacion As String
        Dim dSuperficie As Double
        Dim sOrientacion As String
        Dim dKc As Double
        Dim sDescripcion As String
        Dim control As controles.control_perdidas
        Dim iExterior As Integer
        Dim iUbicacion As Integer
    End Structure
    Public Sub New(ByVal conexionG_in As OleDb.OleDbConnection, ByVal conexionP_in As OleDb.OleDbConnection)
        MyBase.New()
        InitializeComponent()
        oconn_G = conexionG_in
        oconn_p = conexionP_in
    End Sub
    ''' <summary>
    ''' The labels are localized before cargar_datos_perdidas because the location combos are filled
    ''' from them.
    ''' </summary>
    Private Sub frm_calefaccion_perdidas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'asignamos el valor de enter para que si pulse enter dispare el botón aceptar
        Me.AcceptButton = Me.Button1
        sSolo = mostrar_mensaje(s_const_Solo, False, MsgBoxStyle.Information, "")
        sPeche = mostrar_mensaje(s_const_Peche, False, MsgBoxStyle.Information, "")
        sTeito = mostrar_mensaje(s_const_Teito, False, MsgBoxStyle.Information, "")
        cargar_datos_perdidas()
    End Sub

    ''' <summary>
    ''' The query must run first, since every row binds its enclosure combo to ds_cerramiento.
    ''' </summary>
    Private Sub cargar_datos_perdidas()
        obtener_cerramientos_bd()
        cargar_cerramientos()
    End Sub

    ''' <summary>
    ''' Builds one row per entry, stacked 28 px apart; the third entry (i = 2) sits at y = 56. All
    ''' stored values are written into the controls before any handler is attached, so loading does
    ''' not fire the cambia_* handlers and overwrite the array.
    ''' </summary>
    Private Sub cargar_cerramientos()
        Dim ctrl As controles.control_perdidas
        If array_cerramientos.Length > 0 Then
            For i As Integer = 0 To array_cerramientos.Length - 1
                ctrl = New controles.control_perdidas 'instanciamos el control de pérdidas
                Panel_controles.Controls.Add(ctrl)
                ctrl.Location = New Point(0, i * 28)
                ctrl.id_array = i
                With ctrl

                    'rellenamos el combo con los elementos que tenga
                    cargar_elementos_ubicacion(.cb_ubicacion)
                    'asignamos los valores del array a los controles
                    .cb_ubicacion.SelectedIndex = array_cerramientos(i).iUbicacion
                    .lk_orientacion.Text = array_cerramientos(i).sOrientacion
                    .tb_descripcion.Text = array_cerramientos(i).sDescripcion
                    .tb_superficie.Text = array_cerramientos(i).dSuperficie.ToString
                    ' Each combo gets its own copy of the table, so rows don't share one
                    ' selection.
                    .cbox_cerramiento.DataSource = ds_cerramiento.Tables(0).Copy
                    .cbox_cerramiento.DisplayMember = "nombre"
                    .cbox_cerramiento.ValueMember = "Kc"
                    .cbox_cerramiento.SelectedValue = array_cerramientos(i).dKc
                    .cbox_cerramiento.Text = array_cerramientos(i).sNombre_cerr
                    'cargamos los diferentes elementos del combo
                    elementos_exterior(.cb_temp_ext)
                    .cb_temp_ext.SelectedIndex = array_cerramientos(i).iExterior
                    ' An empty catalogue leaves the combo with no items, and its text then shows a
                    ' localized notice instead.
                    If .cbox_cerramiento.Items.Count = 0 Then
                        .cbox_cerramiento.Text = mostrar_mensaje("Non_existen_peches", False, MsgBoxStyle.Information, "")
                    End If

                    'añadimos los manejadores
                    AddHandler .lk_orientacion.LinkClicked, AddressOf LinkClicked
                    AddHandler .cbox_cerramiento.SelectedIndexChanged, AddressOf cambia_cerramiento
                    AddHandler .cb_ubicacion.TextChanged, AddressOf cambia_ubicacion
                    AddHandler .tb_descripcion.Enter, AddressOf pinta_local
                    AddHandler .tb_superficie.Enter, AddressOf pinta_local
                    AddHandler .cbox_cerramiento.Enter, AddressOf pinta_local
                    AddHandler .cb_temp_ext.Enter, AddressOf pinta_local
                    AddHandler .cb_ubicacion.Enter, AddressOf pinta_local
                    AddHandler .lk_orientacion.Enter, AddressOf pinta_local

                    'controla que cuando cambie la descripción, superficie, se actualiza el array
                    AddHandler .tb_descripcion.TextChanged, AddressOf cambia_descripcion
                    AddHandler .tb_superficie.TextChanged, AddressOf cambia_superficie
                End With

                ' Links the entry to its row so Aceptar and cambia_cerramiento can read the
                ' controls back.
                array_cerramientos(i).control = ctrl

            Next
        Else
        End If
        ' Filled whether or not rows exist, so Aceptar keeps the value passed in.
        tb_renovaciones.Text = dRenovaciones.ToString
    End Sub

    ''' <summary>
    ''' Items are added in a fixed order, so SelectedIndex 0, 1 or 2 is the value kept in
    ''' iUbicacion.
    ''' </summary>
    Private Sub cargar_elementos_ubicacion(ByVal cb As controles.control_combo_flat)
        If Not cb Is Nothing Then
            cb.Items.Clear()
            cb.Items.Add(sSolo)
            cb.Items.Add(sTeito)
            cb.Items.Add(sPeche)
            cb.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Finds the entry through the row (the link's parent) and opens the compass dialog just below
    ''' the link. Its position is the sum of the form, panel, row and link offsets, plus 30 px.
    ''' </summary>
    Private Sub LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim id As Integer
        id = CInt(sender.parent.id_array.ToString)
        Dim frm_verificacion As controles.Form_brujula
        frm_verificacion = New controles.Form_brujula
        With frm_verificacion
            .Left = Me.Left + sender.parent.parent.left + sender.parent.left + sender.left
            .Top = Me.Top + sender.parent.parent.top + sender.parent.top + sender.top + 30
            .ShowDialog()
            If .DialogResult = DialogResult.OK Then
                ' The chosen option is normalised to one capital and one lower-case letter: "ne"
                ' becomes "Ne" and "n" becomes "N". The result goes both to the link text and to
                ' the array.
                Dim sOpcion As String = UCase(.opcion)
                If sOpcion.Length > 1 Then
                    sOpcion = UCase(sOpcion.Chars(0)) & LCase(sOpcion.Chars(1))
                End If
                sender.text = sOpcion
                array_cerramientos(id).sOrientacion = sOpcion
            End If
        End With
        frm_verificacion.Dispose()
    End Sub
    ''' <summary>
    ''' Stores the new location text and redraws the diagram; text matching none of the three labels
    ''' leaves the drawing as it is.
    ''' </summary>
    Private Sub cambia_ubicacion(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id As Integer
        id = CInt(sender.parent.id_array.ToString)
        array_cerramientos(id).sUbicacion = CStr(sender.text)
        Select Case sender.text
            Case sSolo
                pinta(1)
            Case sTeito
                pinta(2)
            Case sPeche
                pinta(3)
        End Select
    End Sub
    Private Sub cambia_descripcion(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id As Integer
        id = CInt(sender.parent.id_array.ToString)
        array_cerramientos(id).sDescripcion = CStr(sender.text)
    End Sub
    ''' <summary>
    ''' Empty text leaves the previous surface in place. Dots are turned into commas so CDbl reads
    ''' "12.5" as 12,5, which assumes a comma-decimal culture. Text that can't be parsed shows
    ''' message 126 and stores 0.
    ''' </summary>
    Private Sub cambia_superficie(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id As Integer
        id = CInt(sender.parent.id_array.ToString)
        If sender.text <> "" Then
            Try
                array_cerramientos(id).dSuperficie = CDbl(Replace(sender.text, ".", ","))
            Catch ex As Exception
                mostrar_mensaje(126, True, MsgBoxStyle.Exclamation, "")
                array_cerramientos(id).dSuperficie = 0
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Indexes the original table with the combo's SelectedIndex; this relies on the combo's copied
    ''' table keeping the same row order. A DBNull Kc is stored as 0.
    ''' </summary>
    Private Sub cambia_cerramiento(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id As Integer
        Dim dKc As Double
        id = CInt(sender.parent.id_array.ToString)
        If LCase(ds_cerramiento.Tables(0).Rows(array_cerramientos(id).control.cbox_cerramiento.SelectedIndex)("Kc").GetType.ToString) = "system.dbnull" Then
            dKc = 0
        Else
            dKc = CDbl(ds_cerramiento.Tables(0).Rows(array_cerramientos(id).control.cbox_cerramiento.SelectedIndex)("Kc"))
        End If
        array_cerramientos(id).dKc = dKc
        array_cerramientos(id).sNombre_cerr = CStr(sender.text)
    End Sub
    ''' <summary>
    ''' Any focused field in a row redraws the diagram from that row's location combo.
    ''' </summary>
    Private Sub pinta_local(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case sender.parent.cb_ubicacion.text
            Case sSolo
                pinta(1)
            Case sTeito
                pinta(2)
            Case sPeche
                pinta(3)
        End Select
    End Sub
    ''' <summary>
    ''' Only digits, Backspace, comma and dot reach tb_renovaciones. Enter is swallowed and moves
    ''' focus to the next control, and every other key is blocked.
    ''' </summary>
    Private Sub control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_renovaciones.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) And CStr(e.KeyChar) <> "," And CStr(e.KeyChar) <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            ElseIf e.KeyChar = Convert.ToChar(Keys.Enter) Then
                e.Handled = True
                Me.SelectNextControl(sender, True, False, True, True)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Draws a box: miarray is the lower face (y 50 to 120) and miarray1 the upper face (y 15 to
    ''' 85). Option 1 fills the lower face orange, option 2 the upper face, and option 3 the four
    ''' side quads between them. Outlines are drawn last so they sit over the fills. The drawing is
    ''' made with CreateGraphics and isn't kept, so it stays only until Panel1 repaints itself.
    ''' </summary>
    Private Sub pinta(ByVal opcion As Integer)
        Dim mypen As New Pen(Color.FromArgb(46, 94, 124), 2)
        Dim mygraphics As Graphics = Me.Panel1.CreateGraphics()
        mygraphics.Clear(Color.White)
        Dim miarray(3) As Point
        Dim miarray1(3) As Point
        miarray(0) = New Point(2, 85)
        miarray(1) = New Point(72, 50)
        miarray(2) = New Point(140, 85)
        miarray(3) = New Point(72, 120)
        miarray1(0) = New Point(2, 50)
        miarray1(1) = New Point(72, 15)
        miarray1(2) = New Point(140, 50)
        miarray1(3) = New Point(72, 85)

        Dim fondo As New SolidBrush(Color.FromArgb(226, 236, 242))
        Dim naranja As New SolidBrush(Color.Orange)
        mygraphics.FillPolygon(fondo, miarray)
        mygraphics.FillPolygon(fondo, miarray1)
        If opcion = 1 Then mygraphics.FillPolygon(naranja, miarray)
        If opcion = 2 Then mygraphics.FillPolygon(naranja, miarray1)
        If opcion = 3 Then
            Dim miarray2(3) As Point
            miarray2(0) = New Point(2, 50)
            miarray2(1) = New Point(2, 85)
            miarray2(2) = New Point(72, 120)
            miarray2(3) = New Point(72, 85)
            mygraphics.FillPolygon(naranja, miarray2)
            miarray2(0) = New Point(72, 85)
            miarray2(1) = New Point(72, 120)
            miarray2(2) = New Point(140, 85)
            miarray2(3) = New Point(140, 50)
            mygraphics.FillPolygon(naranja, miarray2)
            miarray2(0) = New Point(72, 15)
            miarray2(1) = New Point(72, 50)
            miarray2(2) = New Point(140, 85)
            miarray2(3) = New Point(140, 50)
            mygraphics.FillPolygon(naranja, miarray2)
            miarray2(0) = New Point(72, 15)
            miarray2(1) = New Point(72, 50)
            miarray2(2) = New Point(2, 85)
            miarray2(3) = New Point(2, 50)
            mygraphics.FillPolygon(naranja, miarray2)
        End If
        mygraphics.DrawPolygon(mypen, miarray1)
        mygraphics.DrawPolygon(mypen, miarray)
        mygraphics.DrawLine(mypen, 2, 50, 2, 85)
        mygraphics.DrawLine(mypen, 72, 120, 72, 85)
        mygraphics.DrawLine(mypen, 140, 85, 140, 50)
        mygraphics.DrawLine(mypen, 72, 50, 72, 15)
        mygraphics.Dispose()
        mypen.Dispose()
        fondo.Dispose()
        naranja.Dispose()
    End Sub

    ''' <summary>
    ''' Reads every field of every row back into the array, so the array is complete on OK whichever
    ''' change handlers a row has.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For i As Integer = 0 To array_cerramientos.Length - 1
            With array_cerramientos(i)
                .sUbicacion = .control.cb_ubicacion.Text
                .sOrientacion = .control.lk_orientacion.Text
                .sDescripcion = .control.tb_descripcion.Text
                ' An empty surface box keeps the value already stored; unparsable text shows
                ' message 126 and stores 0.
                If .control.tb_superficie.Text <> "" Then
                    Try
                        .dSuperficie = CDbl(Replace(.control.tb_superficie.Text, ".", ","))
                    Catch ex As Exception
                        mostrar_mensaje(126, True, MsgBoxStyle.Exclamation, "")
                        .dSuperficie = 0
                    End Try
                End If
                .sNombre_cerr = .control.cbox_cerramiento.Text
                ' A row whose Kc is DBNull stores 0; any other value is converted implicitly to
                ' Double.
                If TypeOf .control.cbox_cerramiento.SelectedValue Is DBNull Then
                    .dKc = 0
                Else
                    .dKc = .control.cbox_cerramiento.SelectedValue
                End If
                .iExterior = .control.cb_temp_ext.SelectedIndex
                .iUbicacion = .control.cb_ubicacion.SelectedIndex
            End With
        Next
        ' An empty renewal box means 0, and unparsable text shows message 126 and also stores 0.
        If tb_renovaciones.Text <> "" Then
            Try
                dRenovaciones = CDbl(Replace(tb_renovaciones.Text, ".", ","))
            Catch ex As Exception
                mostrar_mensaje(126, True, MsgBoxStyle.Exclamation, "")
                dRenovaciones = 0
            End Try
        Else
            dRenovaciones = 0
        End If
        'si el volumen es cero, es que no existe zona de exterior definidire zona no esta 
        'activada, por lo que no se podrán obtener los benefecios de corrección beta
        If dVolumen = 0 Then
            Dim form As Idiomas.Form_mensaxe
            form = New Idiomas.Form_mensaxe(mostrar_mensaje("Mensaje_perdidas_calefaccion", False, MsgBoxStyle.Information, ""), mostrar_mensaje("Aceptar", False, MsgBoxStyle.Information, ""), mostrar_mensaje("Cancelar", False, MsgBoxStyle.Information, ""), "", MsgBoxStyle.DefaultButton2)
            ' Only the OK choice in the message form closes with Abort; any other answer falls
            ' through and closes with OK.
            If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.DialogResult = System.Windows.Forms.DialogResult.Abort
                Me.Close()
                Return
            End If
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fixed order, so the index kept in iExterior maps to these three localized entries.
    ''' </summary>
    Private Sub elementos_exterior(ByVal cb As controles.control_combo_flat)
        If Not cb Is Nothing Then
            cb.Items.Clear()
            cb.Items.Add(mostrar_mensaje("terreo", False, MsgBoxStyle.Information, ""))
            cb.Items.Add(mostrar_mensaje("local_no_calefactado", False, MsgBoxStyle.Information, ""))
            cb.Items.Add(mostrar_mensaje("exterior", False, MsgBoxStyle.Information, ""))
            cb.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Appends one entry and one row. The new index equals the old length, and the vertical
    ''' position adds AutoScrollPosition.Y (zero or negative) so the row lands after the last one in
    ''' a scrolled panel. For example, with three rows scrolled 20 px the new row goes to 3*28 - 20
    ''' = 64.
    ''' </summary>
    Private Sub link_anhadir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_anhadir.LinkClicked
        Dim long_array As Integer
        Dim ctrl As controles.control_perdidas

        long_array = array_cerramientos.Length
        ReDim Preserve array_cerramientos(long_array)

        ctrl = New controles.control_perdidas
        Panel_controles.Controls.Add(ctrl)

        ctrl.Location = New Point(0, long_array * 28 + Panel_controles.AutoScrollPosition.Y)
        array_cerramientos(long_array).control = ctrl
        With ctrl

            'rellenamos el combo con los elementos que tenga
            cargar_elementos_ubicacion(.cb_ubicacion)
            .cb_ubicacion.SelectedIndex = 0

            .cbox_cerramiento.Text = ""
            .lk_orientacion.Text = "N"
            .tb_descripcion.Text = ""
            ' New rows start with orientation "N", an empty description and a surface of "0".
            .tb_superficie.Text = "0"
            .cbox_cerramiento.DataSource = ds_cerramiento.Tables(0).Copy
            .cbox_cerramiento.DisplayMember = "nombre"
            .cbox_cerramiento.ValueMember = "Kc"
            'cargamos los diferentes elementos del combo
            elementos_exterior(.cb_temp_ext)
            If .cbox_cerramiento.Items.Count = 0 Then
                .cbox_cerramiento.Text = mostrar_mensaje("Non_existen_peches", False, MsgBoxStyle.Information, "")
            End If
        End With

        'inicializo el dKc con el valor del combo, ponemos el id del control
        If Not IsDBNull(array_cerramientos(long_array).control.cbox_cerramiento.SelectedValue) Then array_cerramientos(long_array).dKc = CDbl(array_cerramientos(long_array).control.cbox_cerramiento.SelectedValue)
        array_cerramientos(long_array).sNombre_cerr = array_cerramientos(long_array).control.cbox_cerramiento.Text
        ctrl.id_array = long_array
        AddHandler ctrl.lk_orientacion.LinkClicked, AddressOf LinkClicked
        AddHandler ctrl.cb_ubicacion.TextChanged, AddressOf cambia_ubicacion
        AddHandler ctrl.tb_descripcion.Enter, AddressOf pinta_local
        AddHandler ctrl.tb_superficie.Enter, AddressOf pinta_local
        AddHandler ctrl.cbox_cerramiento.Enter, AddressOf pinta_local
        AddHandler ctrl.cb_ubicacion.Enter, AddressOf pinta_local
        AddHandler ctrl.lk_orientacion.Enter, AddressOf pinta_local
    End Sub

    ''' <summary>
    ''' Removes only the last row, so the id_array of the rows left still matches their index. With
    ''' one entry, ReDim to -1 leaves an empty array.
    ''' </summary>
    Private Sub link_eliminar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_eliminar.LinkClicked
        'comprobamos que valor total de elementos, y eliminamos el último elemento, que será el mayor
        If array_cerramientos.Length > 0 Then
            Panel_controles.Controls.Remove(array_cerramientos(array_cerramientos.Length - 1).control)
            array_cerramientos(array_cerramientos.Length - 1).control.Dispose()
            ReDim Preserve array_cerramientos(array_cerramientos.Length - 2)
        End If
    End Sub
    Private Sub tb_renovaciones_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_renovaciones.TextChanged
        ' Keeps dRenovaciones current while typing, with the same dot-to-comma replacement used
        ' elsewhere.
        dRenovaciones = funciones.obten_doble(Replace(tb_renovaciones.Text, ".", ","))
    End Sub

    ''' <summary>
    ''' Puts the help popup 28 px below the label's top-left corner, in screen coordinates.
    ''' </summary>
    Private Sub Lbl_axuda_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_axuda.MouseEnter
        With form_axuda_Renovacions
            .Left = Lbl_axuda.PointToScreen(New Point(0, 0)).X
            .Top = Lbl_axuda.PointToScreen(New Point(0, 0)).Y + 28
            .Visible = True
        End With
    End Sub

    Private Sub Lbl_axuda_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_axuda.MouseLeave
        form_axuda_Renovacions.Visible = False
    End Sub


    ''' <summary>
    ''' Loads the whole enclosure catalogue; the combos use its nombre column for display and its Kc
    ''' column as the value.
    ''' </summary>
    Private Sub obtener_cerramientos_bd()
        acceso_bd.conexion = oconn_p
        ds_cerramiento = acceso_bd.ejecuta_consulta("SELECT * FROM Cerramiento", error_txt)
    End Sub
End Class
