' Runs a twelve-panel input form that checks housing figures against fixed limits and flags any
' field that fails. Users move between panels with the previous/next links or by clicking a step
' on the progress bar. Each move hides every panel and shows the one at panel_actual. On load, the
' form fills the panel, textbox and warning arrays and then attaches change handlers recursively.
' Those handlers set modificado, and the textbox and radio handlers re-run the limit checks. The
' load order matters because the handlers read the Tag values and warning arrays set up first, and
' modificado is cleared last.
Imports controles
Imports Tipos_Datos


Partial Public Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Steps back one panel, stopping at the first. PosicionActual is 1-based, so it is always
    ''' panel_actual + 1, and it is re-assigned even when no move happens.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        ' At panel 0 the index stays put, so the visible panel does not change.
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Steps forward one panel, stopping at paneles.Length - 1 (panel 11 once the Load handler has
    ''' filled all twelve slots).
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        ' The upper bound keeps panel_actual a valid index into paneles.
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub


    ''' <summary>
    ''' Turns the click's x position into a step index by splitting the bar width evenly across
    ''' PasosTotales. For example, a 240-pixel bar with 12 steps gives 20 pixels per step, so a
    ''' click at x=45 gives 2.25, which selects panel 2 and shows position 3.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim location_x As Integer = sender.location.x 'posición de la barra de progresos
        Dim size_x As Integer = sender.size.width 'ancho de la barra de progresos
        Dim pasos As Integer = progressCaracteristicas.PasosTotales
        Dim width_step As Double
        Dim width_barra As Double

        'calculo la cantidad de píxeles que corresponden a cada paso
        width_barra = System.Math.Round(CDbl(size_x) / pasos)

        ' e.X is relative to the bar, so no offset is applied. Because '/' is floating-point
        ' division, the fractional part survives until the Floor below.
        width_step = e.X / CLng(width_barra)
        ' Rounding can leave a strip at the right edge beyond the last step. With a 245-pixel bar
        ' and 12 steps, the width rounds to 20, so a click at x=242 gives 12.1 and is ignored,
        ' leaving the current panel shown.
        If width_step < progressCaracteristicas.PasosTotales And width_step >= 0 Then
            panel_actual = CInt(System.Math.Floor(width_step))

            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Walks a control collection and attaches the change handler that matches each input control's
    ''' exact runtime type. Matching is on the lower-cased full type name, so subclasses of these
    ''' controls are not matched.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Windows.Forms.Control.ControlCollection)
        For i = 0 To coleccion_controles.Count - 1
            Select Case LCase(coleccion_controles(i).GetType.ToString)
                Case "system.windows.forms.checkbox"
                    Dim actual As CheckBox
                    actual = coleccion_controles(i)
                    AddHandler actual.CheckedChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.textbox"
                    Dim actual As TextBox
                    actual = coleccion_controles(i)
                    AddHandler actual.TextChanged, AddressOf evento_tbmodificado
                ' Only plain Panel containers are searched recursively. Controls inside any other
                ' container type get no handler.
                Case "system.windows.forms.panel"
                    asigna_eventos(coleccion_controles(i).Controls)
                Case "system.windows.forms.combobox"
                    Dim actual As ComboBox
                    actual = coleccion_controles(i)
                    AddHandler actual.TextChanged, AddressOf evento_cbmodificado
                Case "system.windows.forms.datetimepicker"
                    Dim actual As DateTimePicker
                    actual = coleccion_controles(i)
                    AddHandler actual.ValueChanged, AddressOf evento_datemodificado
                Case "controles.control_radio_flat"
                    Dim actual As control_radio_flat
                    actual = coleccion_controles(i)
                    AddHandler actual.CheckedChanged, AddressOf evento_rdmodificado
                ' Both events go to the same handler, so one check or uncheck can set modificado
                ' more than once, which is harmless because it only ever sets True.
                Case "system.windows.forms.checkedlistbox"
                    Dim actual As CheckedListBox
                    actual = coleccion_controles(i)
                    AddHandler actual.SelectedValueChanged, AddressOf ck_ListBox_modificado
                    AddHandler actual.ItemCheck, AddressOf ck_ListBox_modificado

            End Select
        Next
    End Sub

    ''' <summary>
    ''' Records that the user changed a checkbox, so the form knows there are unsaved edits.
    ''' </summary>
    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True

    End Sub
    Private Sub evento_cbmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    Private Sub evento_datemodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Re-checks the radio pair whose position in array_radio is given by the sender's Tag. This
    ''' Tag is used directly as a 0-based index, unlike the 1-based Tag that the textbox handler
    ''' reads.
    ''' </summary>
    Private Sub evento_rdmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
        Dim indice As Integer = sender.tag
        Dim bool_si, bool_no As Boolean

        bool_si = array_radio(indice).rd_si.Checked
        bool_no = array_radio(indice).rd_no.Checked

        ' Both radios in a pair raise CheckedChanged when the choice flips. Acting only for the
        ' one that became checked makes the check and the warning update run once per change.
        If sender.checked Then

            'compruebo si el valor cumple con la normativa
            array_radio(indice).bool_cumple = comparar_normativa_rd(array_radio(indice).rd_si.Checked, array_radio(indice).rd_no.Checked, array_radio(indice).opcion)


            'en caso de que no cumpla le muestro una advertencia
            If array_radio(indice).bool_cumple Then
                advertencias_rb(indice).Visible = False
            Else
                advertencias_rb(indice).Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns whether the yes/no choice matches the expected answer in normativa. With "SI", the
    ''' result is True only when rd_si is checked; with "NO", only when rd_no is checked. For any
    ''' other value of normativa, no branch runs and the function returns Nothing.
    ''' </summary>
    Private Function comparar_normativa_rd(ByVal rd_si As Boolean, ByVal rd_no As Boolean, ByVal normativa As String)
        'le paso dos condiciones, el valor del proyecto y devuelve si se cumple o no la normativa
        Dim bool_cumple As Object
        Select Case normativa
            Case "SI"
                If rd_si Then
                    bool_cumple = True
                Else
                    bool_cumple = False
                End If
            Case "NO"
                If rd_no Then
                    bool_cumple = True
                Else
                    bool_cumple = False
                End If


        End Select

        ' The return value is an Object, so the caller receives True, False or Nothing.
        Return bool_cumple
    End Function
    ''' <summary>
    ''' Validates a numeric textbox when its text changes and shows or hides its warning icon. The
    ''' textbox is found through its Tag, which cargar_textbox sets to the 1-based array position.
    ''' </summary>
    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
        ' Tag "1" maps to array_textbox(0), so cargar_textbox must have run before this handler
        ' can fire.
        Dim indice As Integer = CInt(sender.tag) - 1
        If array_textbox(indice).textbox.Text <> "" Then
            ' Dots are swapped for commas before parsing with the current culture, so "2.5" and
            ' "2,5" are read the same way when the comma is the decimal separator.
            Dim tb_temp As String = Replace(array_textbox(indice).textbox.Text, ".", ",")

            'parte para comparar con la normativa el valor de los textbox

            Try
                ' The parse only tests whether the text is a number. Its result is not used; the
                ' value is converted again below.
                Dim valor As Double = Double.Parse(tb_temp)
            Catch ex As Exception
                ' Non-numeric text, such as pasted letters that bypass the KeyPress filter, is
                ' reverted to the previous text and the warning is left as it was.
                array_textbox(indice).textbox.Undo()
                Exit Sub
            End Try


            'compruebo si el valor cumple con la normativa
            If array_textbox(indice).valor_normativa > 0 Then

                ' The entry at index 19 (tb_hab_33) is never compared. The limit check also skips
                ' entries whose limit is 0 (indices 2 and 3). In both cases the warning keeps its
                ' current visibility.
                If indice <> 19 Then

                    ' For example, index 0 has limit 3 with ">=", so "2,8" gives 2.8 >= 3 = False
                    ' and the warning is shown.
                    array_textbox(indice).bool_cumple = comparar_con_normativa(CDbl(Replace(array_textbox(indice).textbox.Text, ".", ",")), array_textbox(indice).valor_normativa, array_textbox(indice).operacion)


                    'en caso de que no cumpla le muestro una advertencia
                    If array_textbox(indice).bool_cumple Then

                        advertencias_tb(indice).Visible = False

                    Else
                        advertencias_tb(indice).Visible = True

                    End If
                End If

            End If
        Else
            ' Clearing a field always hides its warning, whatever the limit, so an empty field is
            ' never flagged.
            advertencias_tb(indice).Visible = False


        End If

    End Sub

    ''' <summary>
    ''' Applies the comparison operator stored for the field, with the project value on the left.
    ''' For example, index 1 uses "&gt;" against 26, so 26 fails and 26.5 passes.
    ''' </summary>
    Private Function comparar_con_normativa(ByVal valor_proyecto As Double, ByVal valor_normativa As Double, ByVal comparativa As String) As Boolean
        'le paso dos condiciones, el valor del proyecto y devuelve si se cumple o no la normativa
        Dim bool_cumple As Boolean
        ' Only ">=", "<=", ">" and "<" are recognised. Any other string leaves bool_cumple at its
        ' default False, so the field would be flagged.
        Select Case comparativa
            Case ">="
                If valor_proyecto >= valor_normativa Then
                    bool_cumple = True

                Else
                    bool_cumple = False

                End If
            Case "<="
                If valor_proyecto <= valor_normativa Then
                    bool_cumple = True

                Else
                    bool_cumple = False

                End If

            Case ">"
                If valor_proyecto > valor_normativa Then
                    bool_cumple = True

                Else
                    bool_cumple = False

                End If
            Case "<"
                If valor_proyecto < valor_normativa Then
                    bool_cumple = True

                Else
                    bool_cumple = False

                End If
        End Select
        Return bool_cumple
    End Function
    Private Sub ck_ListBox_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        'Actualiza si el expediente ha sido modificado o no cuando se marca/desmarca una magnitud
        modificado = True
    End Sub

    ''' <summary>
    ''' Limits typed input to digits, Backspace, Enter and a single decimal separator. Enter moves
    ''' focus instead of being typed.
    ''' </summary>
    Private Sub tb_num_factura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'le pongo como condición que solo pueda introducir números
        If Not Char.IsDigit(e.KeyChar) Then
            'el handle a true no permite que se escriba nada en el formulario, al ponerlo como condicion
            If e.KeyChar <> Convert.ToChar(Keys.Back) And CStr(e.KeyChar) <> "," And CStr(e.KeyChar) <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            Else
                ' Enter is swallowed so the textbox does not receive it. Focus then moves to the
                ' next control in tab order, searching nested containers and wrapping around at
                ' the end.
                If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                    e.Handled = True
                    SelectNextControl(sender, True, False, True, True)
                End If
                ' A second separator is rejected if the text already contains either "." or ",".
                ' This keeps at most one separator in typed text, which the TextChanged handler
                ' later normalises to a comma.
                If CStr(e.KeyChar) = "." Or CStr(e.KeyChar) = "," Then
                    If CType(sender, TextBox).Text.IndexOf(".") >= 0 Or CType(sender, TextBox).Text.IndexOf(",") >= 0 Then
                        e.Handled = True
                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the form's working arrays in a fixed order. The panels come first, then compliance
    ''' defaults, the textbox and radio tables, and the warning icons. Change handlers are attached
    ''' only after these, and cargar_valores runs last.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_habitabilidad_viviendas_galicia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        paneles(0) = Panel1
        paneles(1) = Panel2
        paneles(2) = Panel3
        paneles(3) = Panel4
        paneles(4) = Panel5
        paneles(5) = Panel6
        paneles(6) = Panel7
        paneles(7) = Panel8
        paneles(8) = Panel9
        paneles(9) = Panel10
        paneles(10) = Panel11
        paneles(11) = Panel12

        'inicializo el valor de bool_cumple
        For i = 0 To array_textbox.Length - 1
            ' Every field starts as compliant, so no field counts as failing before it has been
            ' checked.
            array_textbox(i).bool_cumple = True
        Next

        'inicializo el valor de bool_cumple
        For i = 0 To array_radio.Length - 1
            array_radio(i).bool_cumple = True
        Next
        'solo visualizo el primer panel
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        ' Only the first panel is visible at start. This matches panel_actual when its initial
        ' value is 0.
        paneles(0).Visible = True
        ' cargar_textbox sets the Tags that evento_tbmodificado reads, and cargar_advertencias
        ' fills the warning arrays it toggles. Both therefore run before asigna_eventos connects
        ' the handlers.
        cargar_textbox()
        cargar_rb()
        cargar_advertencias()
        asigna_eventos(Me.Controls)
        cargar_valores()


        ' Loading values after the handlers are attached can raise change events that set
        ' modificado. Clearing it at the end means a freshly opened form does not count as
        ' modified.
        modificado = False
    End Sub

    ''' <summary>
    ''' Fills the warning-icon arrays so that each icon's index matches its field's index.
    ''' advertencias_tb(i) belongs to array_textbox(i), and advertencias_rb(i) to array_radio(i).
    ''' </summary>
    Private Sub cargar_advertencias()
        'Panes de caracteristicas genrales
        advertencias_tb(0) = advertencia_tb1
        ' The 48 textbox warnings at indices 0 to 47 line up one-to-one with the 48 entries set in
        ' cargar_textbox.
        advertencias_tb(1) = advertencia_tb2
        advertencias_tb(2) = advertencia_tb3
        advertencias_tb(3) = advertencia_tb4
        advertencias_tb(4) = advertencia_tb5
        advertencias_tb(5) = advertencia_tb6
        advertencias_tb(6) = advertencia_tb7
        advertencias_tb(7) = advertencia_tb8
        advertencias_tb(8) = advertencia_tb9
        advertencias_tb(9) = advertencia_tb10
        advertencias_tb(10) = advertencia_tb11
        advertencias_tb(11) = advertencia_tb12
        advertencias_tb(12) = advertencia_tb13
        advertencias_tb(13) = advertencia_tb14
        advertencias_tb(14) = advertencia_tb15
        advertencias_tb(15) = advertencia_tb16
        advertencias_tb(16) = advertencia_tb17
        advertencias_tb(17) = advertencia_tb18
        advertencias_tb(18) = advertencia_tb19
        advertencias_tb(19) = advertencia_tb20
        advertencias_tb(20) = advertencia_tb21
        advertencias_tb(21) = advertencia_tb22
        advertencias_tb(22) = advertencia_tb23
        advertencias_tb(23) = advertencia_tb24
        advertencias_tb(24) = advertencia_tb25
        advertencias_tb(25) = advertencia_tb26
        advertencias_tb(26) = advertencia_tb27
        advertencias_tb(27) = advertencia_tb28
        advertencias_tb(28) = advertencia_tb29
        advertencias_tb(29) = advertencia_tb30
        advertencias_tb(30) = advertencia_tb31
        advertencias_tb(31) = advertencia_tb32
        advertencias_tb(32) = advertencia_tb33
        advertencias_tb(33) = advertencia_tb34
        advertencias_tb(34) = advertencia_tb35
        advertencias_tb(35) = advertencia_tb36
        advertencias_tb(36) = advertencia_tb37
        advertencias_tb(37) = advertencia_tb38
        advertencias_tb(38) = advertencia_tb39
        advertencias_tb(39) = advertencia_tb40
        advertencias_tb(40) = advertencia_tb41
        advertencias_tb(41) = advertencia_tb42
        advertencias_tb(42) = advertencia_tb43
        advertencias_tb(43) = advertencia_tb44
        advertencias_tb(44) = advertencia_tb45
        advertencias_tb(45) = advertencia_tb46
        advertencias_tb(46) = advertencia_tb47
        advertencias_tb(47) = advertencia_tb48


        'Pestaña Exigencias de la vivienda
        'Parámetros de confort 
        advertencias_rb(0) = advertencia_rb1
        ' There are 47 radio warnings, at indices 0 to 46. The Tag of each radio control must fall
        ' in this range for evento_rdmodificado to find its icon.
        advertencias_rb(1) = advertencia_rb2
        advertencias_rb(2) = advertencia_rb3
        advertencias_rb(3) = advertencia_rb4
        advertencias_rb(4) = advertencia_rb5
        advertencias_rb(5) = advertencia_rb6
        advertencias_rb(6) = advertencia_rb7
        advertencias_rb(7) = advertencia_rb8
        advertencias_rb(8) = advertencia_rb9
        advertencias_rb(9) = advertencia_rb10
        advertencias_rb(10) = advertencia_rb11
        advertencias_rb(11) = advertencia_rb12
        advertencias_rb(12) = advertencia_rb13
        advertencias_rb(13) = advertencia_rb14
        advertencias_rb(14) = advertencia_rb15
        advertencias_rb(15) = advertencia_rb16
        advertencias_rb(16) = advertencia_rb17
        advertencias_rb(17) = advertencia_rb18
        advertencias_rb(18) = advertencia_rb19
        advertencias_rb(19) = advertencia_rb20
        advertencias_rb(20) = advertencia_rb21
        advertencias_rb(21) = advertencia_rb22
        advertencias_rb(22) = advertencia_rb23
        advertencias_rb(23) = advertencia_rb24
        advertencias_rb(24) = advertencia_rb25
        advertencias_rb(25) = advertencia_rb26
        advertencias_rb(26) = advertencia_rb27
        advertencias_rb(27) = advertencia_rb28
        advertencias_rb(28) = advertencia_rb29
        advertencias_rb(29) = advertencia_rb30
        advertencias_rb(30) = advertencia_rb31
        advertencias_rb(31) = advertencia_rb32
        advertencias_rb(32) = advertencia_rb33
        advertencias_rb(33) = advertencia_rb34
        advertencias_rb(34) = advertencia_rb35
        advertencias_rb(35) = advertencia_rb36
        advertencias_rb(36) = advertencia_rb37
        advertencias_rb(37) = advertencia_rb38
        advertencias_rb(38) = advertencia_rb39
        advertencias_rb(39) = advertencia_rb40
        advertencias_rb(40) = advertencia_rb41
        advertencias_rb(41) = advertencia_rb42
        advertencias_rb(42) = advertencia_rb43
        advertencias_rb(43) = advertencia_rb44
        advertencias_rb(44) = advertencia_rb45
        advertencias_rb(45) = advertencia_rb46
        advertencias_rb(46) = advertencia_rb47


        ' Every warning icon gets the same tooltip text. Whether it shows depends only on the
        ' icon's Visible state, which the check handlers control.
        For i = 0 To advertencias_rb.Length - 1
            tooltip_adv.SetToolTip(advertencias_rb(i), "No cumple las condiciones de habitabilidad")
        Next

        For i = 0 To advertencias_tb.Length - 1
            tooltip_adv.SetToolTip(advertencias_tb(i), "No cumple las condiciones de habitabilidad")
        Next
    End Sub
    ''' <summary>
    ''' Builds the table of checked textboxes. Each entry holds the control, its limit and its
    ''' comparison operator, all at the same index. The control-name numbers skip values, so only
    ''' the array position links a textbox to its limit and its warning.
    ''' </summary>
    Private Sub cargar_textbox()

        ' The order here fixes each textbox's index, which is also its Tag minus 1 and the index
        ' of its warning icon. Reordering these lines would pair controls with the wrong limits.
        array_textbox(0).textbox = tb_hab_1
        array_textbox(1).textbox = tb_hab_2
        array_textbox(2).textbox = tb_hab_8
        array_textbox(3).textbox = tb_hab_9
        array_textbox(4).textbox = tb_hab_10
        array_textbox(5).textbox = tb_hab_11
        array_textbox(6).textbox = tb_hab_13
        array_textbox(7).textbox = tb_hab_14
        array_textbox(8).textbox = tb_hab_15
        array_textbox(9).textbox = tb_hab_16
        array_textbox(10).textbox = tb_hab_17
        array_textbox(11).textbox = tb_hab_18
        array_textbox(12).textbox = tb_hab_19
        array_textbox(13).textbox = tb_hab_20
        array_textbox(14).textbox = tb_hab_21
        array_textbox(15).textbox = tb_hab_22
        array_textbox(16).textbox = tb_hab_24
        array_textbox(17).textbox = tb_hab_25
        array_textbox(18).textbox = tb_hab_26
        array_textbox(19).textbox = tb_hab_33
        array_textbox(20).textbox = tb_hab_35
        array_textbox(21).textbox = tb_hab_36
        array_textbox(22).textbox = tb_hab_41
        array_textbox(23).textbox = tb_hab_47
        array_textbox(24).textbox = tb_hab_53
        array_textbox(25).textbox = tb_hab_55
        array_textbox(26).textbox = tb_hab_56
        array_textbox(27).textbox = tb_hab_57
        array_textbox(28).textbox = tb_hab_58
        array_textbox(29).textbox = tb_hab_59
        array_textbox(30).textbox = tb_hab_61
        array_textbox(31).textbox = tb_hab_62
        array_textbox(32).textbox = tb_hab_63
        array_textbox(33).textbox = tb_hab_65
        array_textbox(34).textbox = tb_hab_68
        array_textbox(35).textbox = tb_hab_69
        array_textbox(36).textbox = tb_hab_70
        array_textbox(37).textbox = tb_hab_71
        array_textbox(38).textbox = tb_hab_75
        array_textbox(39).textbox = tb_hab_77
        array_textbox(40).textbox = tb_hab_79
        array_textbox(41).textbox = tb_hab_81
        array_textbox(42).textbox = tb_hab_90
        array_textbox(43).textbox = tb_hab_91
        array_textbox(44).textbox = tb_hab_92
        array_textbox(45).textbox = tb_hab_95
        array_textbox(46).textbox = tb_hab_96
        array_textbox(47).textbox = tb_hab_98
        'valores específicos de la normativa a comprobar
        array_textbox(0).valor_normativa = 3
        ' Limits are plain numbers compared after decimal parsing. An entry with a limit of 0,
        ' such as indices 2 and 3, is never checked by evento_tbmodificado.
        array_textbox(1).valor_normativa = 26
        array_textbox(2).valor_normativa = 0
        array_textbox(3).valor_normativa = 0
        array_textbox(4).valor_normativa = 3
        array_textbox(5).valor_normativa = 2.5
        array_textbox(6).valor_normativa = 6
        array_textbox(7).valor_normativa = 2
        array_textbox(8).valor_normativa = 10
        array_textbox(9).valor_normativa = 2.5
        array_textbox(10).valor_normativa = 2
        array_textbox(11).valor_normativa = 1
        array_textbox(12).valor_normativa = 0.85
        array_textbox(13).valor_normativa = 1.1
        array_textbox(14).valor_normativa = 2.5
        array_textbox(15).valor_normativa = 2.2
        array_textbox(16).valor_normativa = 1.5
        array_textbox(17).valor_normativa = 7.5
        array_textbox(18).valor_normativa = 7.5
        array_textbox(19).valor_normativa = 20
        array_textbox(20).valor_normativa = 3



        array_textbox(21).valor_normativa = 2
        array_textbox(22).valor_normativa = 1.5
        array_textbox(23).valor_normativa = 1.5
        array_textbox(24).valor_normativa = 1.2
        array_textbox(25).valor_normativa = 18
        array_textbox(26).valor_normativa = 27
        array_textbox(27).valor_normativa = 1
        array_textbox(28).valor_normativa = 2.2
        array_textbox(29).valor_normativa = 16
        array_textbox(30).valor_normativa = 1.2
        array_textbox(31).valor_normativa = 25
        array_textbox(32).valor_normativa = 1.2
        array_textbox(33).valor_normativa = 25
        array_textbox(34).valor_normativa = 0.95
        array_textbox(35).valor_normativa = 12
        array_textbox(36).valor_normativa = 0.6
        array_textbox(37).valor_normativa = 1
        array_textbox(38).valor_normativa = 1.1
        array_textbox(39).valor_normativa = 2
        array_textbox(40).valor_normativa = 2
        array_textbox(41).valor_normativa = 3
        array_textbox(42).valor_normativa = 50
        array_textbox(43).valor_normativa = 200
        array_textbox(44).valor_normativa = 20
        array_textbox(45).valor_normativa = 0.5
        array_textbox(46).valor_normativa = 0.7
        array_textbox(47).valor_normativa = 20


        'las comparativas de los valores del proyecto con los de la normativa
        array_textbox(0).operacion = ">="
        ' ">" is strict, so a value equal to the limit fails. Only indices 1 and 11 use it. The
        ' "<=" entries set a maximum instead of a minimum.
        array_textbox(1).operacion = ">"
        array_textbox(2).operacion = ">="
        array_textbox(3).operacion = ">="
        array_textbox(4).operacion = ">="
        array_textbox(5).operacion = ">="
        array_textbox(6).operacion = ">="
        array_textbox(7).operacion = ">="
        array_textbox(8).operacion = ">="
        array_textbox(9).operacion = ">="
        array_textbox(10).operacion = ">="
        array_textbox(11).operacion = ">"
        array_textbox(12).operacion = ">="
        array_textbox(13).operacion = ">="
        array_textbox(14).operacion = ">="
        array_textbox(15).operacion = ">="
        array_textbox(16).operacion = ">="
        array_textbox(17).operacion = "<="
        array_textbox(18).operacion = ">="
        array_textbox(19).operacion = ">="
        array_textbox(20).operacion = "<="
        array_textbox(21).operacion = "<="
        array_textbox(22).operacion = "<="
        array_textbox(23).operacion = ">="
        array_textbox(24).operacion = ">="
        array_textbox(25).operacion = "<="
        array_textbox(26).operacion = ">="
        array_textbox(27).operacion = ">="
        array_textbox(28).operacion = ">="
        array_textbox(29).operacion = "<="
        array_textbox(30).operacion = ">="
        array_textbox(31).operacion = ">="
        array_textbox(32).operacion = ">="
        array_textbox(33).operacion = ">="
        array_textbox(34).operacion = ">="
        array_textbox(35).operacion = "<="
        array_textbox(36).operacion = ">="
        array_textbox(37).operacion = ">="
        array_textbox(38).operacion = ">="
        array_textbox(39).operacion = ">="
        array_textbox(40).operacion = ">="
        array_textbox(41).operacion = ">="
        array_textbox(42).operacion = ">="
        array_textbox(43).operacion = ">="
        array_textbox(44).operacion = ">="
        array_textbox(45).operacion = ">="
        array_textbox(46).operacion = ">="
        array_textbox(47).operacion = ">="


        'le meto los tag a los textbox
        For i = 0 To array_textbox.Length - 1
            ' The Tag is stored as a 1-based string, and evento_tbmodificado converts it back with
            ' CInt(...) - 1.
            array_textbox(i).textbox.Tag = (i + 1).ToString
            array_textbox(i).textbox.TextAlign = HorizontalAlignment.Center
            ' Index 19 gets no keystroke filter, which matches its exclusion from the limit check
            ' in evento_tbmodificado. Its text is still parse-checked on change.
            If i <> 19 Then
                AddHandler array_textbox(i).textbox.KeyPress, AddressOf tb_num_factura_KeyPress
            End If
        Next

    End Sub
End Class
