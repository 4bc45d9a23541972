' Pages a four-panel budget form and keeps its running totals up to date. Panels are shown one at
' a time, and the user moves between them with the previous/next links or by clicking a step of
' the progress control, which is then set to the shown panel. On load the form fills paneles and
' array_textbox, asks a helper to add three double columns to the Presupuesto_basico table, reads
' the saved data, sets cargado, computes every subtotal and calcula_PEC, and only then hooks
' change events that set modificado. After loading, a numeric keystroke filter and a TextChanged
' handler recalculate the subtotal of the edited panel and then calcula_PEC.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Imports System.Drawing
Imports funciones.funciones
Partial Public Class Form_Proyecto_Basico_presupuesto
    Inherits formulario_resx.form_resx
#Region "Cambio de bloques"
    ''' <summary>
    ''' Steps back one panel. On the first panel (panel_actual 0) nothing changes, but the progress
    ''' position is still written below.
    ''' </summary>
    Private Sub LinkLabelAnt_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelAnt.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            ' Hiding every panel before showing the chosen one keeps exactly one panel visible,
            ' whichever panel was shown before.
            For index As Integer = 0 To paneles.Length - 1
                paneles(index).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        ' PosicionActual counts from 1 while panel_actual counts from 0, so panel 0 is shown as
        ' position 1 and panel 3 as position 4.
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub
    ''' <summary>
    ''' Steps forward one panel. The upper bound is paneles.Length - 1, so with four panels the last
    ''' reachable index is 3 and further clicks only rewrite the progress position.
    ''' </summary>
    Private Sub LinkLabelSig_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSig.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            For index As Integer = 0 To paneles.Length - 1
                paneles(index).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub
    ''' <summary>
    ''' Maps a mouse press on the progress control to a panel index by dividing the click's x offset
    ''' by the width of one step.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        ' sender is typed Object, so these property reads are late-bound, which Option Strict Off
        ' permits. The step is worked out from e.X, which is relative to the control.
        Dim x As Integer = sender.location.x
        Dim ancho_total As Integer = sender.size.width
        Dim pasos_totales As Integer = progressCaracteristicas.PasosTotales
        Dim paso As Double
        ' The width of one step is the control width split over PasosTotales and rounded. For
        ' example, width 400 and 4 steps give round(400 / 4) = 100. A click at e.X = 200 gives
        ' 200 \ 100 = 2, so the third panel is shown.
        Dim ancho_paso As Double = Math.Round(CDbl(ancho_total) / pasos_totales)
        ' The \ operator turns both sides into whole numbers. ancho_paso must round to at least 1,
        ' which needs ancho_total to be at least half of pasos_totales. Otherwise the
        ' division by zero throws.
        paso = e.X \ ancho_paso
        ' Rejects indexes past the last step, which rounding makes possible. For example, width
        ' 402 and 4 steps give Math.Round(100.5) = 100 (rounding to even), so a click at e.X = 401
        ' gives 4 and is ignored.
        If paso < progressCaracteristicas.PasosTotales And paso >= 0 Then
            ' paso always holds a whole number here because the \ operator returns an integral
            ' result.
            panel_actual = paso
            For index As Integer = 0 To paneles.Length - 1
                paneles(index).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        ' Written even when the click was rejected, so the progress control is brought back to the
        ' panel that is actually shown.
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

#End Region
    ''' <summary>
    ''' Startup order matters: the panels and textbox table are built first, then data is read, then
    ''' totals are computed, and change tracking is hooked last.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_presupuesto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' paneles must have slots 0 to 3 at this point, or these assignments throw.
        paneles(0) = Pnl_01
        paneles(1) = Pnl_02
        paneles(2) = Pnl_03
        paneles(3) = Pnl_04
        ' Calls the funciones helper with the table name, the column name, the type text " double"
        ' (leading space included) and conexion_p, before any saved data is read.
        Call FTabla_inserta_campo_tabla("Presupuesto_basico", "iva", " double", conexion_p)
        Call FTabla_inserta_campo_tabla("Presupuesto_basico", "gastos_gen", " double", conexion_p)
        Call FTabla_inserta_campo_tabla("Presupuesto_basico", "beneficio_ind", " double", conexion_p)
        ' Every panel is stacked at the same spot (24, 24), so toggling Visible looks like turning
        ' pages.
        For index As Integer = 0 To paneles.Length - 1
            paneles(index).Visible = False
            paneles(index).Top = 24
            paneles(index).Left = 24
        Next
        paneles(0).Visible = True
        panel_actual = 0

        ' array_textbox must be filled before the calcula_ methods run, because they reach the
        ' textboxes only through it.
        Call cargar_textbox()
        Call leer_xml_datos()
        ' cargado becomes True only after the data is read, so the TextChanged events raised while
        ' the boxes are filled skip the recalculation in cambiaTextbox. The four calls below then
        ' compute every total once.
        cargado = True

        Call calcula_valor_edif()
        Call calcula_valor_urb()
        Call calcula_valor_cc_ss()
        Call calcula_PEC()
        ' Hooked after loading, so the values set by leer_xml_datos do not set modificado. Calling
        ' this a second time would attach each handler again.
        Call asigna_eventos(Me.Controls)
    End Sub
    ''' <summary>
    ''' Each time Pnl_04 repaints, this draws a 2-pixel black horizontal line at y 224, from x 24 to
    ''' x 680. The Using block disposes the pen after drawing.
    ''' </summary>
    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Pnl_04.Paint
        Dim g As Graphics
        g = e.Graphics
        Using lapiz As New Pen(Color.Black, 2)
            g.DrawLine(lapiz, 24, 224, 680, 224)
        End Using
    End Sub
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        'Descripcion: Se asignan los eventos de cambio a los controles de la coleccion de controles pasada por parámetro
        'Entradas: coleccion_controles, coleccion de controles
        For a As Integer = 0 To coleccion_controles.Count - 1
            ' Controls are matched by their lowercased full type name, not by TypeOf. A class
            ' derived from TextBox under another name gets no handler, and its children are not
            ' visited unless its name is one of the listed container names.
            Dim c_tipo As String = LCase(coleccion_controles(a).GetType().ToString)
            If c_tipo = "system.windows.forms.checkbox" Then
                ' Option Strict Off allows assigning a Control to a CheckBox variable without
                ' CType. The conversion is checked at run time.
                Dim chk As CheckBox = coleccion_controles(a)
                AddHandler chk.CheckedChanged, AddressOf evento_modificado
            ElseIf c_tipo = "controles.control_radio_flat" Then
                Dim chk As controles.control_radio_flat = coleccion_controles(a)
                AddHandler chk.CheckedChanged, AddressOf evento_modificado
            ElseIf c_tipo = "system.windows.forms.textbox" Then
                Dim chk As System.Windows.Forms.TextBox = coleccion_controles(a)
                AddHandler chk.TextChanged, AddressOf evento_modificado
            ElseIf c_tipo = "controles.textbox_num" Then
                Dim chk As controles.Textbox_num = coleccion_controles(a)
                AddHandler chk.TextChanged, AddressOf evento_modificado
            ElseIf c_tipo = "system.windows.forms.panel" OrElse c_tipo = "system.windows.forms.panel" OrElse c_tipo = "system.windows.forms.groupbox" OrElse c_tipo = "controles.panelredondeado" OrElse c_tipo = "documentos_tortafen.checks" Then
                asigna_eventos(coleccion_controles(a).Controls)
            ElseIf c_tipo = "system.windows.forms.radiobutton" Then
                Dim chk As RadioButton = coleccion_controles(a)
                AddHandler chk.CheckedChanged, AddressOf evento_modificado
            ElseIf c_tipo = "system.windows.forms.checkedlistbox" Then
                Dim chk As CheckedListBox = coleccion_controles(a)
                ' For a CheckedListBox, the selection change is what sets the flag, not the
                ' ItemCheck event.
                AddHandler chk.SelectedValueChanged, AddressOf evento_modificado
            ElseIf c_tipo = "system.windows.forms.datetimepicker" Then
                Dim chk As DateTimePicker = coleccion_controles(a)
                AddHandler chk.ValueChanged, AddressOf evento_modificado
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shared by every control hooked in asigna_eventos. It only ever sets modificado to True and
    ''' never clears it.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Fills entries 0 to 62 with a textbox, a description, a chapter title and the chapter and
    ''' description labels. The index decides which subtotal an entry joins: 0–42 are summed by
    ''' calcula_valor_edif, 43–60 by calcula_valor_urb, and tb62 and tb63 (entries 61 and 62) are
    ''' read directly by calcula_valor_cc_ss. Moving an entry to another index changes the total it
    ''' feeds.
    ''' </summary>
    Private Sub cargar_textbox()
        array_textbox(0).textbox = tb1
        array_textbox(0).descripcion = "Consolidaciones"
        array_textbox(0).capitulo = "ACTUACIONES PREVIAS"
        array_textbox(0).capitulo_lb = Label6
        array_textbox(0).descripcion_lb = Label7
        array_textbox(1).textbox = tb2
        array_textbox(1).descripcion = "Derribas y demoliciones"
        array_textbox(1).capitulo = "ACTUACIONES PREVIAS"
        array_textbox(1).capitulo_lb = Label6
        array_textbox(1).descripcion_lb = Label3
        array_textbox(2).textbox = tb3
        array_textbox(2).descripcion = "Contenciones"
        array_textbox(2).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(2).capitulo_lb = Label10
        array_textbox(2).descripcion_lb = Label9
        array_textbox(3).textbox = tb4
        ' This description is taken from Label8's text at load time instead of a literal, so it
        ' follows whatever that label shows then.
        array_textbox(3).descripcion = Label8.Text
        array_textbox(3).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(3).capitulo_lb = Label10
        array_textbox(3).descripcion_lb = Label8
        array_textbox(4).textbox = tb5
        array_textbox(4).descripcion = "Movimientos de tierras"
        array_textbox(4).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(4).capitulo_lb = Label10
        array_textbox(4).descripcion_lb = Label12
        array_textbox(5).textbox = tb6
        array_textbox(5).descripcion = "Pilotes"
        array_textbox(5).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(5).capitulo_lb = Label10
        array_textbox(5).descripcion_lb = Label11
        array_textbox(6).textbox = tb7
        array_textbox(6).descripcion = "Encepados"
        array_textbox(6).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(6).capitulo_lb = Label10
        array_textbox(6).descripcion_lb = Label14
        array_textbox(7).textbox = tb8
        array_textbox(7).descripcion = "Superficiales"
        array_textbox(7).capitulo = "ACONDICIONAMIENTO Y CIMENTACIONES"
        array_textbox(7).capitulo_lb = Label10
        array_textbox(7).descripcion_lb = Label13
        array_textbox(8).textbox = tb9
        array_textbox(8).descripcion = "Acero"
        array_textbox(8).capitulo = "ESTRUCTURAS"
        array_textbox(8).capitulo_lb = Label21
        array_textbox(8).descripcion_lb = Label20
        array_textbox(9).textbox = tb10
        array_textbox(9).descripcion = "Encofrados"
        array_textbox(9).capitulo = "ESTRUCTURAS"
        array_textbox(9).capitulo_lb = Label21
        array_textbox(9).descripcion_lb = Label19
        array_textbox(10).textbox = tb11
        array_textbox(10).descripcion = "Fábricas"
        array_textbox(10).capitulo = "ESTRUCTURAS"
        array_textbox(10).capitulo_lb = Label21
        array_textbox(10).descripcion_lb = Label18
        array_textbox(11).textbox = tb12
        array_textbox(11).descripcion = "Hormigón armado"
        array_textbox(11).capitulo = "ESTRUCTURAS"
        array_textbox(11).capitulo_lb = Label21
        array_textbox(11).descripcion_lb = Label17
        array_textbox(12).textbox = tb13
        array_textbox(12).descripcion = "Hormigón prefabricado"
        array_textbox(12).capitulo = "ESTRUCTURAS"
        array_textbox(12).capitulo_lb = Label21
        array_textbox(12).descripcion_lb = Label16
        array_textbox(13).textbox = tb14
        array_textbox(13).descripcion = "Madera"
        array_textbox(13).capitulo = "ESTRUCTURAS"
        array_textbox(13).capitulo_lb = Label21
        array_textbox(13).descripcion_lb = Label15
        array_textbox(14).textbox = tb15
        array_textbox(14).descripcion = "Acristalamiento"
        array_textbox(14).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(14).capitulo_lb = Label26
        array_textbox(14).descripcion_lb = Label25
        array_textbox(15).textbox = tb16
        array_textbox(15).descripcion = "Defensas"
        array_textbox(15).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(15).capitulo_lb = Label26
        array_textbox(15).descripcion_lb = Label24
        array_textbox(16).textbox = tb17
        array_textbox(16).descripcion = "Fábrica"
        array_textbox(16).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(16).capitulo_lb = Label26
        array_textbox(16).descripcion_lb = Label23
        array_textbox(17).textbox = tb18
        array_textbox(17).descripcion = "Prefabricadas"
        array_textbox(17).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(17).capitulo_lb = Label26
        array_textbox(17).descripcion_lb = Label22
        array_textbox(18).textbox = tb19
        array_textbox(18).descripcion = "Biombos. Carpintería"
        array_textbox(18).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(18).capitulo_lb = Label26
        array_textbox(18).descripcion_lb = Label4
        array_textbox(19).textbox = tb20
        array_textbox(19).descripcion = "Puertas. Carpintería"
        array_textbox(19).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(19).capitulo_lb = Label26
        array_textbox(19).descripcion_lb = Label2
        array_textbox(20).textbox = tb21
        array_textbox(20).descripcion = "Acabados"
        array_textbox(20).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(20).capitulo_lb = Label26
        array_textbox(20).descripcion_lb = Label28
        array_textbox(21).textbox = tb22
        array_textbox(21).descripcion = "Tabiques y tableros"
        array_textbox(21).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(21).capitulo_lb = Label26
        array_textbox(21).descripcion_lb = Label27
        array_textbox(22).textbox = tb23
        array_textbox(22).descripcion = "Ventanas. Carpintería"
        array_textbox(22).capitulo = "FACHADAS Y PARTICIONES"
        array_textbox(22).capitulo_lb = Label26
        array_textbox(22).descripcion_lb = Label29
        array_textbox(23).textbox = tb24
        array_textbox(23).descripcion = "Audiovisuales"
        array_textbox(23).capitulo = "INSTALACIONES"
        array_textbox(23).capitulo_lb = Label34
        array_textbox(23).descripcion_lb = Label33
        array_textbox(24).textbox = tb25
        array_textbox(24).descripcion = "Climatización"
        array_textbox(24).capitulo = "INSTALACIONES"
        array_textbox(24).capitulo_lb = Label34
        array_textbox(24).descripcion_lb = Label32
        array_textbox(25).textbox = tb26
        array_textbox(25).descripcion = "Electricidad"
        array_textbox(25).capitulo = "INSTALACIONES"
        array_textbox(25).capitulo_lb = Label34
        array_textbox(25).descripcion_lb = Label31
        array_textbox(26).textbox = tb27
        array_textbox(26).descripcion = "Fontanería"
        array_textbox(26).capitulo = "INSTALACIONES"
        array_textbox(26).capitulo_lb = Label34
        array_textbox(26).descripcion_lb = Label30
        array_textbox(27).textbox = tb28
        array_textbox(27).descripcion = "Gas"
        array_textbox(27).capitulo = "INSTALACIONES"
        array_textbox(27).capitulo_lb = Label34
        array_textbox(27).descripcion_lb = Label36
        array_textbox(28).textbox = tb29
        array_textbox(28).descripcion = "Protección"
        array_textbox(28).capitulo = "INSTALACIONES"
        array_textbox(28).capitulo_lb = Label34
        array_textbox(28).descripcion_lb = Label35
        array_textbox(29).textbox = tb30
        array_textbox(29).descripcion = "Salubridad"
        array_textbox(29).capitulo = "INSTALACIONES"
        array_textbox(29).capitulo_lb = Label34
        array_textbox(29).descripcion_lb = Label38
        array_textbox(30).textbox = tb31
        array_textbox(30).descripcion = "Transporte"
        array_textbox(30).capitulo = "INSTALACIONES"
        array_textbox(30).capitulo_lb = Label34
        array_textbox(30).descripcion_lb = Label37
        array_textbox(31).textbox = tb32
        array_textbox(31).descripcion = "Fijas"
        array_textbox(31).capitulo = "ESCALERAS"
        array_textbox(31).capitulo_lb = Label72
        array_textbox(31).descripcion_lb = Label71
        array_textbox(32).textbox = tb33
        array_textbox(32).descripcion = "Plegables"
        array_textbox(32).capitulo = "ESCALERAS"
        array_textbox(32).capitulo_lb = Label72
        array_textbox(32).descripcion_lb = Label70
        array_textbox(33).textbox = tb34
        array_textbox(33).descripcion = "Antifuego"
        array_textbox(33).capitulo = "AISLAMIENTO E IMPERMEABILIZACIÓN"
        array_textbox(33).capitulo_lb = Label60
        array_textbox(33).descripcion_lb = Label69
        array_textbox(34).textbox = tb35
        array_textbox(34).descripcion = "Impermeabilización"
        array_textbox(34).capitulo = "AISLAMIENTO E IMPERMEABILIZACIÓN"
        array_textbox(34).capitulo_lb = Label60
        array_textbox(34).descripcion_lb = Label68
        array_textbox(35).textbox = tb36
        array_textbox(35).descripcion = "Termoacústicos"
        array_textbox(35).capitulo = "AISLAMIENTO E IMPERMEABILIZACIÓN"
        array_textbox(35).capitulo_lb = Label60
        array_textbox(35).descripcion_lb = Label59
        array_textbox(36).textbox = tb37
        array_textbox(36).descripcion = "Azotea"
        array_textbox(36).capitulo = "CUBIERTAS"
        array_textbox(36).capitulo_lb = Label49
        array_textbox(36).descripcion_lb = Label67
        array_textbox(37).textbox = tb38
        array_textbox(37).descripcion = "Lucernarios"
        array_textbox(37).capitulo = "CUBIERTAS"
        array_textbox(37).capitulo_lb = Label49
        array_textbox(37).descripcion_lb = Label66
        array_textbox(38).textbox = tb39
        array_textbox(38).descripcion = "Tejados"
        array_textbox(38).capitulo = "CUBIERTAS"
        array_textbox(38).capitulo_lb = Label49
        array_textbox(38).descripcion_lb = Label65
        array_textbox(39).textbox = tb40
        array_textbox(39).descripcion = "Paramentos"
        array_textbox(39).capitulo = "REVESTIMIENTOS"
        array_textbox(39).capitulo_lb = Label64
        array_textbox(39).descripcion_lb = Label63
        array_textbox(40).textbox = tb41
        array_textbox(40).descripcion = "Suelos y escaleras"
        array_textbox(40).capitulo = "REVESTIMIENTOS"
        array_textbox(40).capitulo_lb = Label64
        array_textbox(40).descripcion_lb = Label62
        array_textbox(41).textbox = tb42
        array_textbox(41).descripcion = "Techos"
        array_textbox(41).capitulo = "REVESTIMIENTOS"
        array_textbox(41).capitulo_lb = Label64
        array_textbox(41).descripcion_lb = Label48
        array_textbox(42).textbox = tb43
        array_textbox(42).descripcion = "Indicadores"
        array_textbox(42).capitulo = "SEÑALIZACIÓN Y EQUIPAMIENTO"
        array_textbox(42).capitulo_lb = Label43
        array_textbox(42).descripcion_lb = Label61
        array_textbox(43).textbox = tb44
        array_textbox(43).descripcion = "Contenciones"
        array_textbox(43).capitulo = "ACONDICINAMIENTO Y CONTENCIONES"
        array_textbox(43).capitulo_lb = Label91
        array_textbox(43).descripcion_lb = Label90
        array_textbox(44).textbox = tb45
        array_textbox(44).descripcion = "Movimientos de tierras"
        array_textbox(44).capitulo = "ACONDICINAMIENTO Y CONTENCIONES"
        array_textbox(44).capitulo_lb = Label91
        array_textbox(44).descripcion_lb = Label89
        array_textbox(45).textbox = tb46
        array_textbox(45).descripcion = "Saneamiento"
        array_textbox(45).capitulo = "ACONDICINAMIENTO Y CONTENCIONES"
        array_textbox(45).capitulo_lb = Label91
        array_textbox(45).descripcion_lb = Label93
        array_textbox(46).textbox = tb47
        array_textbox(46).descripcion = "Estructuras de hormigón"
        array_textbox(46).capitulo = "ESTRUCTURAS"
        array_textbox(46).capitulo_lb = Label97
        array_textbox(46).descripcion_lb = Label96
        array_textbox(47).textbox = tb48
        array_textbox(47).descripcion = "Juntas e impermeabilización"
        array_textbox(47).capitulo = "ESTRUCTURAS"
        array_textbox(47).capitulo_lb = Label97
        array_textbox(47).descripcion_lb = Label95
        array_textbox(48).textbox = tb49
        array_textbox(48).descripcion = "Estructuras metálicas"
        array_textbox(48).capitulo = "ESTRUCTURAS"
        array_textbox(48).capitulo_lb = Label97
        array_textbox(48).descripcion_lb = Label94
        array_textbox(49).textbox = tb50
        array_textbox(49).descripcion = "Audiovisuales"
        array_textbox(49).capitulo = "INSTALACIONES"
        array_textbox(49).capitulo_lb = Label101
        array_textbox(49).descripcion_lb = Label100
        array_textbox(50).textbox = tb51
        array_textbox(50).descripcion = "Electricidad"
        array_textbox(50).capitulo = "INSTALACIONES"
        array_textbox(50).capitulo_lb = Label101
        array_textbox(50).descripcion_lb = Label99
        array_textbox(51).textbox = tb52
        array_textbox(51).descripcion = "Abastecimiento"
        array_textbox(51).capitulo = "INSTALACIONES"
        array_textbox(51).capitulo_lb = Label101
        array_textbox(51).descripcion_lb = Label98
        array_textbox(52).textbox = tb53
        array_textbox(52).descripcion = "Saneamiento"
        array_textbox(52).capitulo = "INSTALACIONES"
        array_textbox(52).capitulo_lb = Label101
        array_textbox(52).descripcion_lb = Label102
        array_textbox(53).textbox = tb54
        array_textbox(53).descripcion = "Acondicionamiento del suelo"
        array_textbox(53).capitulo = "JARDINERÍA"
        array_textbox(53).capitulo_lb = Label107
        array_textbox(53).descripcion_lb = Label106
        array_textbox(54).textbox = tb55
        array_textbox(54).descripcion = "Operación de postimplantación"
        array_textbox(54).capitulo = "JARDINERÍA"
        array_textbox(54).capitulo_lb = Label107
        array_textbox(54).descripcion_lb = Label105
        array_textbox(55).textbox = tb56
        array_textbox(55).descripcion = "Plantación"
        array_textbox(55).capitulo = "JARDINERÍA"
        array_textbox(55).capitulo_lb = Label107
        array_textbox(55).descripcion_lb = Label104
        array_textbox(56).textbox = tb57
        array_textbox(56).descripcion = "Formación del cesped"
        array_textbox(56).capitulo = "JARDINERÍA"
        array_textbox(56).capitulo_lb = Label107
        array_textbox(56).descripcion_lb = Label103
        array_textbox(57).textbox = tb58
        array_textbox(57).descripcion = "Peatonales"
        array_textbox(57).capitulo = "FIRMES Y PAVIMENTOS"
        array_textbox(57).capitulo_lb = Label110
        array_textbox(57).descripcion_lb = Label109
        array_textbox(58).textbox = tb59
        array_textbox(58).descripcion = "Viales"
        array_textbox(58).capitulo = "FIRMES Y PAVIMENTOS"
        array_textbox(58).capitulo_lb = Label110
        array_textbox(58).descripcion_lb = Label108
        array_textbox(59).textbox = tb60
        array_textbox(59).descripcion = "Mobiliario urbano"
        array_textbox(59).capitulo = "SEÑALIZACIÓN Y EQUIPAMIENTOS"
        array_textbox(59).capitulo_lb = Label76
        array_textbox(59).descripcion_lb = Label75
        array_textbox(60).textbox = tb61
        array_textbox(60).descripcion = "Señalización y balizamiento"
        array_textbox(60).capitulo = "SEÑALIZACIÓN Y EQUIPAMIENTOS"
        array_textbox(60).capitulo_lb = Label76
        array_textbox(60).descripcion_lb = Label74
        array_textbox(61).textbox = tb62
        array_textbox(61).descripcion = "Control de calidad"
        array_textbox(61).capitulo = "CONTROL DE CALIDAD Y SEGURIDAD Y SALUD"
        array_textbox(61).capitulo_lb = Label125
        array_textbox(61).descripcion_lb = Label122
        array_textbox(62).textbox = tb63
        array_textbox(62).descripcion = "Seguridad y salud"
        array_textbox(62).capitulo = "CONTROL DE CALIDAD Y SEGURIDAD Y SALUD"
        array_textbox(62).capitulo_lb = Label125
        array_textbox(62).descripcion_lb = Label123


    End Sub
    ''' <summary>
    ''' Filters keystrokes for every numeric box. Digits, backspace, comma and period pass. Any
    ''' other key, such as "a" or "-", is swallowed by setting Handled, so negative values cannot be
    ''' typed.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    tb34.KeyPress, tb42.KeyPress, tb36.KeyPress, tb43.KeyPress, tb41.KeyPress, tb40.KeyPress, tb39.KeyPress, tb38.KeyPress, _
    tb37.KeyPress, tb35.KeyPress, tb33.KeyPress, tb32.KeyPress, tb16.KeyPress, tb31.KeyPress, tb30.KeyPress, tb29.KeyPress, _
    tb28.KeyPress, tb27.KeyPress, tb26.KeyPress, tb25.KeyPress, tb24.KeyPress, tb23.KeyPress, tb22.KeyPress, tb21.KeyPress, tb20.KeyPress, _
    tb19.KeyPress, tb18.KeyPress, tb17.KeyPress, tb15.KeyPress, tb14.KeyPress, tb13.KeyPress, tb12.KeyPress, tb11.KeyPress, _
    tb10.KeyPress, tb9.KeyPress, tb7.KeyPress, tb8.KeyPress, tb5.KeyPress, tb6.KeyPress, tb3.KeyPress, tb4.KeyPress, _
    tb2.KeyPress, tb1.KeyPress, tb61.KeyPress, tb60.KeyPress, tb59.KeyPress, tb58.KeyPress, tb57.KeyPress, tb56.KeyPress, _
    tb55.KeyPress, tb54.KeyPress, tb53.KeyPress, tb52.KeyPress, tb51.KeyPress, tb50.KeyPress, tb49.KeyPress, tb48.KeyPress, _
    tb47.KeyPress, tb46.KeyPress, tb45.KeyPress, tb44.KeyPress, tb_iva_.KeyPress, tb_iva.KeyPress, tb_gg.KeyPress, _
    tb_bi.KeyPress, tb63.KeyPress, tb62.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If e.KeyChar <> CChar(Microsoft.VisualBasic.vbBack) And e.KeyChar <> "," And CStr(e.KeyChar) <> "." And e.KeyChar <> Chr(13) Then
                e.Handled = True
            Else
                ' Enter is consumed and moves focus forward in tab order. The flags are forward
                ' True, tabStopOnly False, nested True and wrap True, so focus can land on
                ' controls without TabStop and wraps from the last control back to the first.
                If e.KeyChar = Chr(13) Then
                    e.Handled = True
                    Me.SelectNextControl(sender, True, False, True, True)
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Adds up entries 0 to 42 through get_valor, so empty or unreadable boxes count as 0. The sum
    ''' is shown with a plain ToString, with no fixed number of decimals.
    ''' </summary>
    Private Sub calcula_valor_edif()
        Dim valor As Double = 0
        For a As Integer = 0 To 42
            valor += get_valor(array_textbox(a).textbox)
        Next
        lb_edif.Text = valor.ToString
    End Sub
    ''' <summary>
    ''' Same pattern as calcula_valor_edif, over entries 43 to 60 only. Entries 61 and 62 are left
    ''' out here because calcula_valor_cc_ss handles them.
    ''' </summary>
    Private Sub calcula_valor_urb()
        Dim valor As Double = 0
        For a As Integer = 43 To 60
            valor += get_valor(array_textbox(a).textbox)
        Next
        lb_urb.Text = valor.ToString
    End Sub
    ''' <summary>
    ''' Reads tb62 and tb63 straight through obten_doble instead of get_valor, so a period in these
    ''' two boxes is not turned into a comma before conversion.
    ''' </summary>
    Private Sub calcula_valor_cc_ss()
        Dim valor As Double = 0
        valor += obten_doble(tb62.Text)
        valor += obten_doble(tb63.Text)
        Label_Total_cc_ss.Text = valor.ToString
    End Sub
    ''' <summary>
    ''' Reads a textbox as a number. It rewrites any period in the box to a comma and then converts
    ''' with obten_doble. An empty box, or any exception raised along the way, gives 0.
    ''' </summary>
    Private Function get_valor(ByVal tb As System.Windows.Forms.TextBox) As Double
        Try


            If tb.Text <> "" Then
                ' Every period is replaced, not just the first: "1.2.3" becomes "1,2,3" before
                ' conversion.
                If tb.Text.IndexOf(".") > -1 Then
                    If tb.Text.IndexOf(".") = 0 Then
                        ' A leading period gets a zero in front, so ".5" is stored back as "0,5".
                        ' Writing Text raises TextChanged again, so cambiaTextbox runs once more,
                        ' but the second pass finds no period and does not rewrite the text.
                        tb.Text = "0" & Replace(tb.Text, ".", ",")
                    Else
                        tb.Text = Replace(tb.Text, ".", ",")
                    End If
                    Return obten_doble(tb.Text)
                Else
                    Return obten_doble(tb.Text)
                End If
            Else
                Return 0
            End If

        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Recalculates after any numeric box changes. The subtotal to refresh is chosen by the name of
    ''' the box's direct parent, so a box nested inside another container on a panel matches no case
    ''' and only calcula_PEC runs.
    ''' </summary>
    Private Sub cambiaTextbox(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    tb34.TextChanged, tb42.TextChanged, tb36.TextChanged, tb43.TextChanged, tb41.TextChanged, tb40.TextChanged, _
    tb39.TextChanged, tb38.TextChanged, tb37.TextChanged, tb35.TextChanged, tb33.TextChanged, tb32.TextChanged, _
    tb16.TextChanged, tb31.TextChanged, tb30.TextChanged, tb29.TextChanged, tb28.TextChanged, tb27.TextChanged, _
    tb26.TextChanged, tb25.TextChanged, tb24.TextChanged, tb23.TextChanged, tb22.TextChanged, tb21.TextChanged, _
    tb20.TextChanged, tb19.TextChanged, tb18.TextChanged, tb17.TextChanged, tb15.TextChanged, tb14.TextChanged, _
    tb13.TextChanged, tb12.TextChanged, tb11.TextChanged, tb10.TextChanged, tb9.TextChanged, tb7.TextChanged, _
    tb8.TextChanged, tb5.TextChanged, tb6.TextChanged, tb3.TextChanged, tb4.TextChanged, tb2.TextChanged, _
    tb1.TextChanged, tb61.TextChanged, tb60.TextChanged, tb59.TextChanged, tb58.TextChanged, tb57.TextChanged, _
    tb56.TextChanged, tb55.TextChanged, tb54.TextChanged, tb53.TextChanged, tb52.TextChanged, tb51.TextChanged, _
    tb50.TextChanged, tb49.TextChanged, tb48.TextChanged, tb47.TextChanged, tb46.TextChanged, tb45.TextChanged, _
    tb44.TextChanged, tb_iva_.TextChanged, tb_iva.TextChanged, tb_gg.TextChanged, tb_bi.TextChanged, _
    tb63.TextChanged, tb62.TextChanged

        ' Moves the caret to the end. get_valor rewrites the Text property while the user is
        ' typing, and without this step the caret would not stay after the last character.
        sender.SelectionStart = sender.Text.Length
        ' Before loading finishes, text changes do nothing here. Once cargado is True, every edit
        ' triggers a recalculation.
        If cargado Then
            Select Case sender.parent.name
                Case "Pnl_01"
                    Call calcula_valor_edif()
                Case "Pnl_02"
                    Call calcula_valor_urb()
                ' Boxes on Pnl_04 have no subtotal of their own, so only calcula_PEC runs for
                ' them.
                Case "Pnl_04"

                Case "Pnl_03"
                    Call calcula_valor_cc_ss()
            End Select
            ' Runs on every edit after loading, after the subtotal for the edited panel has been
            ' refreshed.
            Call calcula_PEC()
        End If
    End Sub
    ''' <summary>
    ''' The body is empty, so losing focus on these boxes changes nothing. Totals are refreshed on
    ''' each text change instead.
    ''' </summary>
    Private Sub tb1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    tb34.LostFocus, tb42.LostFocus, tb36.LostFocus, tb43.LostFocus, tb41.LostFocus, tb40.LostFocus, tb39.LostFocus, _
    tb38.LostFocus, tb37.LostFocus, tb35.LostFocus, tb33.LostFocus, tb32.LostFocus, tb16.LostFocus, tb31.LostFocus, _
    tb30.LostFocus, tb29.LostFocus, tb28.LostFocus, tb27.LostFocus, tb26.LostFocus, tb25.LostFocus, tb24.LostFocus, _
    tb23.LostFocus, tb22.LostFocus, tb21.LostFocus, tb20.LostFocus, tb19.LostFocus, tb18.LostFocus, tb17.LostFocus, _
    tb15.LostFocus, tb14.LostFocus, tb13.LostFocus, tb12.LostFocus, tb11.LostFocus, tb10.LostFocus, tb9.LostFocus, _
    tb7.LostFocus, tb8.LostFocus, tb5.LostFocus, tb6.LostFocus, tb3.LostFocus, tb4.LostFocus, tb2.LostFocus, _
    tb1.LostFocus, tb61.LostFocus, tb60.LostFocus, tb59.LostFocus, tb58.LostFocus, tb57.LostFocus, tb56.LostFocus, _
    tb55.LostFocus, tb54.LostFocus, tb53.LostFocus, tb52.LostFocus, tb51.LostFocus, tb50.LostFocus, tb49.LostFocus, _
    tb48.LostFocus, tb47.LostFocus, tb46.LostFocus, tb45.LostFocus, tb44.LostFocus, tb_iva_.LostFocus

    End Sub
End Class
