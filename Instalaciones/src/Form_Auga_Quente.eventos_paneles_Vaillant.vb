' Handles the events of a multi-step hot-water installation form: paging between step panels,
' editing a list of appliance rows, choosing a heat generator and filling its model list, saving,
' previewing and help. Every step panel sits in paneles and panel_actual picks the one that is
' shown; the next and previous links and clicks on the progress bar all change it and then sync
' the bar. Each appliance row is an entry of ArrayAparatos whose three controls live in
' Panel_aparatos, and the control tags carry row indexes back to the handlers. The change-tracking
' walkers attach cambia_algo so that any edit sets modificado, which closing the form checks to
' decide whether to save.
Imports funciones.funciones
Imports Tipos_de_datos
Imports funciones.windows
Imports formulario_resx
Imports controles
Partial Public Class Form_Auga_Quente
    Inherits form_resx

    ''' <summary>
    ''' Deletes an appliance row. The array is shrunk from the end, and a middle row is removed by
    ''' shifting the text of later rows up one place. With 4 rows and row 1 selected, rows 2 and 3
    ''' are copied into 1 and 2, row 3's controls are disposed, and 3 rows remain.
    ''' </summary>
    Private Sub Link_eliminar_aparato_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_aparato.LinkClicked
        Dim i As Integer
        Dim [long] As Integer
        [long] = ArrayAparatos.Length

        ' With no valid selection, the last row is the one removed.
        If aparato_seleccionado < 0 Or aparato_seleccionado > ArrayAparatos.Length - 1 Then
            ' Deleting only when there are more than 2 rows means the list never drops below 2
            ' rows.
            If [long] > 2 Then

                ' The controls are removed from the panel before they are disposed, so the panel
                ' keeps no reference to disposed controls.
                Me.Panel_aparatos.Controls.Remove(ArrayAparatos(ArrayAparatos.Length - 1).aparato)
                Me.Panel_aparatos.Controls.Remove(ArrayAparatos(ArrayAparatos.Length - 1).caudal)
                Me.Panel_aparatos.Controls.Remove(ArrayAparatos(ArrayAparatos.Length - 1).ubicacion)
                ArrayAparatos(ArrayAparatos.Length - 1).aparato.Dispose()
                ArrayAparatos(ArrayAparatos.Length - 1).caudal.Dispose()
                ArrayAparatos(ArrayAparatos.Length - 1).ubicacion.Dispose()
                ' ReDim takes an upper bound, so long - 2 leaves long - 1 elements. The last row's
                ' controls were disposed above, so Preserve only keeps the live rows.
                ReDim Preserve ArrayAparatos([long] - 2)

            End If
        Else
            If [long] > 2 Then

                ' Only the Text moves between rows; the control objects stay in their slots, so
                ' tags and handlers on the surviving controls keep their row indexes.
                For i = aparato_seleccionado + 1 To ArrayAparatos.Length - 1
                    ArrayAparatos(i - 1).aparato.Text = ArrayAparatos(i).aparato.Text
                    ArrayAparatos(i - 1).caudal.Text = ArrayAparatos(i).caudal.Text
                    ArrayAparatos(i - 1).ubicacion.Text = ArrayAparatos(i).ubicacion.Text
                Next

                Me.Panel_aparatos.Controls.Remove(ArrayAparatos(ArrayAparatos.Length - 1).aparato)
                Me.Panel_aparatos.Controls.Remove(ArrayAparatos(ArrayAparatos.Length - 1).caudal)
                Me.Panel_aparatos.Controls.Remove(ArrayAparatos(ArrayAparatos.Length - 1).ubicacion)
                ArrayAparatos(ArrayAparatos.Length - 1).aparato.Dispose()
                ArrayAparatos(ArrayAparatos.Length - 1).caudal.Dispose()
                ArrayAparatos(ArrayAparatos.Length - 1).ubicacion.Dispose()
                ReDim Preserve ArrayAparatos([long] - 2)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves forward one step. At the last panel it does nothing except refresh the bar.
    ''' </summary>
    Private Sub WinLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WinLinkLabel2.LinkClicked
        Dim i As Integer
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1

            ' Every panel is hidden first, so exactly one panel is visible after the change.
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If

        ' PosicionActual is 1-based while panel_actual is 0-based, so panel 0 is shown as position
        ' 1.
        Me.progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub

    ''' <summary>
    ''' Moves back one step. It stops at panel 0, and otherwise it mirrors the forward link.
    ''' </summary>
    Private Sub WinLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WinLinkLabel1.LinkClicked
        Dim i As Integer
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1

            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If

        Me.progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub

    ''' <summary>
    ''' Jumps straight to the step under the mouse on the progress bar. Only the bar's width is used
    ''' to find the step; the location read into posicion_click takes no part in the result.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim posicion_click As Integer
        Dim tamañobarra As Integer
        Dim medidas As Integer
        Dim longitud_pasos, nEle_pasos As Double

        posicion_click = sender.location.x

        tamañobarra = sender.size.width


        medidas = progressCaracteristicas.PasosTotales

        ' Step width is the bar's width, split evenly over the steps. With a
        ' width of 600 and 4 steps, that is Round(600 / 4) = 150. A step width of 0
        ' makes the integer division below throw.
        longitud_pasos = System.Math.Round(tamañobarra / medidas)

        ' Integer division of the click's X by the step width gives a 0-based step. With a width
        ' of 150, a click at X = 300 gives step 2.
        nEle_pasos = e.X \ longitud_pasos

        ' Keeps only steps that exist. With width 600 and 4 steps, a click at X = 599 gives 599 \
        ' 150 = 3 and is accepted; a result of 4 or more is ignored.
        If nEle_pasos < progressCaracteristicas.PasosTotales And nEle_pasos >= 0 Then


            ' nEle_pasos already holds a whole number from the integer division, so assigning it
            ' to the integer index loses nothing.
            panel_actual = nEle_pasos

            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True

        End If
        ' The bar is refreshed even when the click was ignored, so it snaps back to the current
        ' step.
        progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub

    ''' <summary>
    ''' Saves the data and then records state 2. The close handler records state 1, so this button
    ''' is what marks the form as finished.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Walks a panel's controls recursively and hooks cambia_algo onto text and check changes. A
    ''' match needs the exact full type name, compared in lower case, so a subclass under another
    ''' name is skipped unless listed, as the custom flat radio is here.
    ''' </summary>
    Private Sub evento_paneles(ByVal panel As Panel)
        ' Walking the same panel twice adds the handler twice. That is harmless because
        ' cambia_algo only sets a flag.
        For Each c As Control In panel.Controls
            Select Case LCase(c.GetType.ToString)

                Case "system.windows.forms.groupbox"

                    eventos_groupbox(c)

                Case "system.windows.forms.panel"

                    eventos_paneles(c)

                Case "system.windows.forms.panel"

                    evento_paneles(c)

                Case "system.windows.forms.textbox"

                    AddHandler c.TextChanged, AddressOf cambia_algo

                Case "system.windows.forms.radiobutton", "controles.control_radio_flat"

                    Dim dato As RadioButton
                    dato = CType(c, RadioButton)
                    AddHandler dato.CheckedChanged, AddressOf cambia_algo

                Case "system.windows.forms.checkbox"

                    Dim dato As CheckBox
                    dato = CType(c, CheckBox)
                    AddHandler dato.CheckedChanged, AddressOf cambia_algo

            End Select
        Next

    End Sub

    ''' <summary>
    ''' Same walk as evento_paneles. Nested panels found by any of the walkers come through here.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Panel)
        For Each c As Control In panel.Controls

            Select Case LCase(c.GetType.ToString)

                Case "system.windows.forms.groupbox"

                    eventos_groupbox(c)

                Case "system.windows.forms.panel"

                    eventos_paneles(c)

                Case "system.windows.forms.panel"

                    evento_paneles(c)

                Case "system.windows.forms.textbox"

                    AddHandler c.TextChanged, AddressOf cambia_algo

                Case "system.windows.forms.radiobutton", "controles.control_radio_flat"

                    Dim dato As RadioButton
                    dato = CType(c, RadioButton)
                    AddHandler dato.CheckedChanged, AddressOf cambia_algo

                Case "system.windows.forms.checkbox"

                    Dim dato As CheckBox
                    dato = CType(c, CheckBox)
                    AddHandler dato.CheckedChanged, AddressOf cambia_algo

            End Select
        Next

    End Sub

    ''' <summary>
    ''' Group-box version of the walk. It lists only the plain RadioButton type name, so a custom
    ''' flat radio inside a group box gets no handler.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        For Each c As Control In groupbox.Controls
            Select Case LCase(c.GetType.ToString)

                Case "system.windows.forms.groupbox"

                    eventos_groupbox(c)

                Case "system.windows.forms.panel"

                    eventos_paneles(c)
                Case "system.windows.forms.panel"

                    evento_paneles(c)

                Case "system.windows.forms.textbox"

                    AddHandler c.TextChanged, AddressOf cambia_algo


                Case "system.windows.forms.radiobutton"

                    Dim dato As RadioButton
                    dato = CType(c, RadioButton)
                    AddHandler dato.CheckedChanged, AddressOf cambia_algo

                Case "system.windows.forms.checkbox"

                    Dim dato As CheckBox
                    dato = CType(c, CheckBox)
                    AddHandler dato.CheckedChanged, AddressOf cambia_algo

            End Select
        Next

    End Sub

    ''' <summary>
    ''' Marks the form as having unsaved edits. The Closing handler reads this flag.
    ''' </summary>
    Private Sub cambia_algo(ByVal sender As System.Object, ByVal e As System.EventArgs)

        modificado = True
    End Sub

    ''' <summary>
    ''' Records state 1 for this form and language over the project connection, then tells listeners
    ''' through evento_estado. It runs only from Closing, after a save of modified data.
    ''' </summary>
    Private Sub grabar_estado()
        Global.funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, Me.oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub

    ''' <summary>
    ''' Same as grabar_estado but records state 2. It is reached from Button1 once the data has been
    ''' saved.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        Global.funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stores the chosen room in an appliance row. The combo's Tag holds the row index, and the
    ''' combo's item order must match ArrayLocales, because SelectedIndex is used directly as an
    ''' index into it.
    ''' </summary>
    Private Sub cambio_local(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfila_combo As Integer

        If Not sender.tag Is Nothing Then
            nfila_combo = CInt(sender.tag)
            ' An empty selection is stored as -1, so a row with no room carries -1 rather than a
            ' real id.
            If sender.selectedindex = -1 Then
                ArrayAparatos(nfila_combo).id_local = -1
            Else
                ArrayAparatos(nfila_combo).id_local = ArrayLocales(sender.SelectedIndex).id
            End If
        End If

    End Sub

    ''' <summary>
    ''' Makes the row whose control was clicked the current one for deletion, then redraws the
    ''' highlight. Every row is first reset to the regular font and pale border, and then only the
    ''' chosen row is made bold with a dark border.
    ''' </summary>
    Private Sub ActualizaAparatoActual(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not sender.tag Is Nothing Then
            Dim index As Integer
            index = CInt(sender.tag)
            aparato_seleccionado = index

            ' Static locals are built on the first call and reused after that, so repeated clicks
            ' do not create new Font objects.
            Static fuente_actual As New Font("Tahoma", 9)
            Static fuente_negrita As New Font("Tahoma", 9, FontStyle.Bold)
            Dim i As Integer
            For i = 0 To ArrayAparatos.Length - 1
                ArrayAparatos(i).aparato.Font = fuente_actual
                ArrayAparatos(i).caudal.Font = fuente_actual

                ArrayAparatos(i).ubicacion.BorderColor = Color.FromArgb(226, 236, 242)
            Next
            ArrayAparatos(index).ubicacion.BorderColor = Color.FromArgb(92, 120, 143)
            ArrayAparatos(index).aparato.Font = fuente_negrita
            ArrayAparatos(index).caudal.Font = fuente_negrita
        End If

    End Sub

    Private Sub dejafoco(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim comb As New control_combo_flat
        comb.SelectionLength = 0

    End Sub

    ''' <summary>
    ''' Opens the manufacturer's website in the default browser.
    ''' </summary>
    Private Sub lnk_vaillant_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk_vaillant.LinkClicked

        Process.Start("http://www.vaillant.es")
    End Sub

    ''' <summary>
    ''' Choosing this option shows its details panel and puts the boiler panel into step slot 2, so
    ''' paging reaches the boiler panel from then on.
    ''' </summary>
    Private Sub radio_Vaillant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_Vaillant.CheckedChanged

        If radio_Vaillant.Checked Then
            pnl_des_datos_vaillant.mostrar_des()
            ' The third step slot now shows the boiler panel. radio_outro puts Panel2 back in that
            ' slot.
            paneles(2) = pnl_caldeiras_vaillant

        Else
            ' Unchecking only hides the details panel; paneles(2) is left alone here.
            pnl_des_datos_vaillant.ocultar_des()
        End If

    End Sub

    ''' <summary>
    ''' Gives step slot 2 back to Panel2 and hides the boiler panel so that it no longer shows.
    ''' </summary>
    Private Sub radio_outro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_outro.CheckedChanged

        If radio_outro.Checked Then
            paneles(2) = Panel2
            pnl_caldeiras_vaillant.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the eight generator detail panels in tag order, so tag n maps to index n - 1. The
    ''' array must already hold at least 8 slots.
    ''' </summary>
    Private Sub cargar_paneis_Vaillant()

        paneis_datos_xeradores_vaillant(0) = pnl_tipo_xerador_1
        paneis_datos_xeradores_vaillant(1) = pnl_tipo_xerador_2
        paneis_datos_xeradores_vaillant(2) = pnl_tipo_xerador_3
        paneis_datos_xeradores_vaillant(3) = pnl_tipo_xerador_4
        paneis_datos_xeradores_vaillant(4) = pnl_tipo_xerador_5
        paneis_datos_xeradores_vaillant(5) = pnl_tipo_xerador_6
        paneis_datos_xeradores_vaillant(6) = pnl_tipo_xerador_7
        paneis_datos_xeradores_vaillant(7) = pnl_tipo_xerador_8

        Dim i As Integer
        ' Each panel is parked at the same spot with zero width and height, which leaves it
        ' collapsed until mostrar_des is called on it.
        For i = 0 To paneis_datos_xeradores_vaillant.Length - 1
            paneis_datos_xeradores_vaillant(i).Left = 400
            paneis_datos_xeradores_vaillant(i).Top = 32
            paneis_datos_xeradores_vaillant(i).Height = 0
            paneis_datos_xeradores_vaillant(i).Width = 0
        Next
    End Sub

    ''' <summary>
    ''' Shared handler for the eight generator-type radios. The radio's Tag from 1 to 8 chooses the
    ''' detail panel and the model query, and it is also stored as the current type. Tag 3, for
    ''' example, shows panel index 2 and runs case 3.
    ''' </summary>
    Private Sub radio_calentadores_agua_a_gas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_Acumulador_de_ACS_indirecto.CheckedChanged, _
                radio_calentadores_agua_a_gas.CheckedChanged, _
                radio_caldeira_gas_elec_mixta_acumulacion.CheckedChanged, _
                radio_caldeira_gas_elec_mixta.CheckedChanged, _
                radio_caldeira_gas_elec_condensacion.CheckedChanged, _
                radio_acumulador_agua_gas.CheckedChanged, _
                radio_sistema_solar.CheckedChanged, _
                radio_caldeira_pe_quemador_atmosferico.CheckedChanged
        ' CheckedChanged fires both on checking and on unchecking, so the radio that lost its
        ' check hides its own panel in the Else branch.
        If CBool(sender.Checked) Then

            paneis_datos_xeradores_vaillant(CInt(sender.tag) - 1).mostrar_des()
            tipo_caldera_vaillant = CInt(sender.tag)
            cargarCombosModelos(tipo_caldera_vaillant)

            ' Type 8 also checks the solar sub-options, so the solar panel can open when one of
            ' them is already set.
            If sender.tag = 8 Then
                comprobar_solar()
            End If
        Else
            paneis_datos_xeradores_vaillant(CInt(sender.tag) - 1).ocultar_des()
        End If
    End Sub

    ''' <summary>
    ''' For a generator type, builds the model query, picks the combo to fill and sets
    ''' Caldeira_mixta. For types 3 to 6 it also rebuilds ControlesValoresVaillant as pairs of a
    ''' control and a kind, where "t" or "r" appear to separate text values from radio choices.
    ''' </summary>
    Private Sub cargarCombosModelos(ByVal caso As Integer)
        Dim comb As control_combo_flat
        Dim Acd As New Acceso_datos.Acceso_datos
        Acd.conexion = oConexion_Vaillant
        Dim Ds As DataSet
        Dim sql As String = ""


        Select Case caso
            Case 1
                sql = "Select  * from Xeradores_de_calor_Vaillant where Gama in ('mini','performance','standard') and Destinado_a IN ('MIXTA','ACS') order by gama"
                comb = ccf_modelo_1
                Caldeira_mixta = False
            ' Case 2 leaves sql empty, so no query runs. That type's combo is filled by the copper
            ' and steel tank handlers instead.
            Case 2

                Caldeira_mixta = False

            Case 3
                sql = "Select  * from Xeradores_de_calor_Vaillant where Gama in ('ecoTEC') and Destinado_a IN ('MIXTA','ACS') order by gama"
                comb = ccb_modelo_3
                Caldeira_mixta = True
                ' ReDim takes the upper bound, so (3) makes 4 slots, one for each control listed
                ' below. Likewise (5) makes 6 and (12) makes 13.
                ReDim ControlesValoresVaillant(3)

                ControlesValoresVaillant(0).ctr = ccb_modelo_3
                ControlesValoresVaillant(1).ctr = radio_ubicacion_local_3
                ControlesValoresVaillant(2).ctr = radio_ubicacion_otros_3
                ControlesValoresVaillant(3).ctr = tb_otros_ubicacion_3

                ControlesValoresVaillant(0).tipo = "t"
                ControlesValoresVaillant(1).tipo = "r"
                ControlesValoresVaillant(2).tipo = "r"
                ControlesValoresVaillant(3).tipo = "t"
            Case 4
                sql = "Select  * from Xeradores_de_calor_Vaillant where Gama in ('aquaBLOCK') and Destinado_a IN ('MIXTA','ACS') order by gama"
                comb = ccb_modelo_4

                Caldeira_mixta = True
                ReDim ControlesValoresVaillant(5)

                ControlesValoresVaillant(0).ctr = ccb_modelo_4
                ControlesValoresVaillant(1).ctr = radio_combustible_gasnatural_4
                ControlesValoresVaillant(2).ctr = radio_combustible_GLP_4
                ControlesValoresVaillant(3).ctr = radio_ubicacion_local_4
                ControlesValoresVaillant(4).ctr = radio_ubicacion_otros_4
                ControlesValoresVaillant(5).ctr = tb_otros_ubicacion_4

                ControlesValoresVaillant(0).tipo = "t"
                ControlesValoresVaillant(1).tipo = "r"
                ControlesValoresVaillant(2).tipo = "r"
                ControlesValoresVaillant(3).tipo = "r"
                ControlesValoresVaillant(4).tipo = "r"
                ControlesValoresVaillant(5).tipo = "t"

            Case 5
                sql = "Select  * from Xeradores_de_calor_Vaillant where Gama in ('maxplus','maxpro') and Destinado_a IN ('MIXTA','ACS') order by gama"
                comb = ccb_modelo_5

                Caldeira_mixta = True
                ReDim ControlesValoresVaillant(3)

                ControlesValoresVaillant(0).ctr = ccb_modelo_5
                ControlesValoresVaillant(1).ctr = radio_ubicacion_local_5
                ControlesValoresVaillant(2).ctr = radio_ubicacion_otros_5
                ControlesValoresVaillant(3).ctr = tb_otros_ubicacion_5

                ControlesValoresVaillant(0).tipo = "t"
                ControlesValoresVaillant(1).tipo = "r"
                ControlesValoresVaillant(2).tipo = "r"
                ControlesValoresVaillant(3).tipo = "t"
            Case 6
                sql = "Select  * from Xeradores_de_calor_Vaillant where Gama in ('atmoVIT','turboVIT') and Destinado_a IN ('MIXTA','ACS') order by gama"
                comb = ccb_modelo_6

                Caldeira_mixta = True
                ReDim ControlesValoresVaillant(12)

                ControlesValoresVaillant(0).ctr = ccb_modelo_6
                ControlesValoresVaillant(1).ctr = radio_combustible_butano_6
                ControlesValoresVaillant(2).ctr = radio_combustible_propano_6
                ControlesValoresVaillant(3).ctr = radio_combustible_gasnatural_6
                ControlesValoresVaillant(4).ctr = radio_ubicacion_local_6
                ControlesValoresVaillant(5).ctr = radio_ubicacion_otros_6
                ControlesValoresVaillant(6).ctr = radio_otra_ubicacion_local2_1
                ControlesValoresVaillant(7).ctr = radio_otra_ubicacion_local2_2
                ControlesValoresVaillant(8).ctr = radio_otra_ubicacion_local2_3
                ControlesValoresVaillant(9).ctr = radio_otra_ubicacion_local2_4
                ControlesValoresVaillant(10).ctr = radio_otra_ubicacion_local2_5
                ControlesValoresVaillant(11).ctr = tb_otros_ubicacion_6
                ControlesValoresVaillant(12).ctr = tb_otros_ventilacion_6

                ControlesValoresVaillant(0).tipo = "t"
                ControlesValoresVaillant(1).tipo = "r"
                ControlesValoresVaillant(2).tipo = "r"
                ControlesValoresVaillant(3).tipo = "r"
                ControlesValoresVaillant(4).tipo = "r"
                ControlesValoresVaillant(5).tipo = "r"
                ControlesValoresVaillant(6).tipo = "r"
                ControlesValoresVaillant(7).tipo = "r"
                ControlesValoresVaillant(8).tipo = "r"
                ControlesValoresVaillant(9).tipo = "r"
                ControlesValoresVaillant(10).tipo = "r"
                ControlesValoresVaillant(11).tipo = "t"
                ControlesValoresVaillant(12).tipo = "t"


            Case 7
                sql = "Select  * from Xeradores_de_calor_Vaillant where Gama in ('atmoSTOR') and Destinado_a IN ('MIXTA','ACS') order by gama"
                comb = ccb_modelo_7
                Caldeira_mixta = False

            ' Type 8 has no model query, so the combo and ControlesValoresVaillant are left
            ' unchanged.
            Case 8
                Caldeira_mixta = False
        End Select


        ' An empty sql, as for cases 2 and 8, skips the database entirely, so comb is only read
        ' when a case has set it.
        If sql <> "" Then
            Ds = Acd.ejecuta_consulta(sql, Me.error_txt)

            Dim i As Integer
            ' An empty error_txt after the query means success. On failure the combo keeps its old
            ' items.
            If Me.error_txt = "" Then
                If Not comb Is Nothing Then
                    ' The combo is cleared before the refill, so switching types several times
                    ' does not pile up duplicate models.
                    comb.Items.Clear()
                    For i = 0 To Ds.Tables(0).Rows.Count - 1

                        comb.items.Add(Ds.Tables(0).Rows(i)("Modelo"))


                    Next
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the solar detail panel only when one of the four solar options is already checked.
    ''' Otherwise the panel is left as it was.
    ''' </summary>
    Private Sub comprobar_solar()
        If radio_sistema_solar_1.Checked Or radio_sistema_solar_2.Checked Or radio_sistema_solar_3.Checked Or radio_sistema_solar_4.Checked Then
            pnl_tipo_xerador_8_solar.mostrar_des()
        End If
    End Sub

    ''' <summary>
    ''' Reloads combo 2 with the models of one tank range. It runs on both check and uncheck, so
    ''' each switch between the copper and steel radios clears and reloads the list.
    ''' </summary>
    Private Sub radio_acumulador_indirecto_cobre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_acumulador_indirecto_cobre.CheckedChanged
        Dim Acd As New Acceso_datos.Acceso_datos
        Acd.conexion = oConexion_Vaillant
        Dim Ds As DataSet
        Dim sql As String = ""

        ccf_modelo_2.Items.Clear()

        sql = "Select  * from Xeradores_de_calor_Vaillant where Gama in ('VAC') and Destinado_a IN ('MIXTA','ACS') order by gama"

        Ds = Acd.ejecuta_consulta(sql, Me.error_txt)

        Dim i As Integer
        If Me.error_txt = "" Then
            For i = 0 To Ds.Tables(0).Rows.Count - 1

                ccf_modelo_2.items.Add(Ds.Tables(0).Rows(i)("Modelo"))


            Next
            ' Selects the first model after a successful load. A result with no rows leaves no
            ' item at index 0.
            ccf_modelo_2.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Same as the copper handler but for the other range, and it refills the same combo.
    ''' </summary>
    Private Sub radio_acumulador_indirecto_acero_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_acumulador_indirecto_acero.CheckedChanged
        Dim Acd As New Acceso_datos.Acceso_datos
        Acd.conexion = oConexion_Vaillant
        Dim Ds As DataSet
        Dim sql As String = ""
        ccf_modelo_2.Items.Clear()

        sql = "Select  * from Xeradores_de_calor_Vaillant where Gama in ('uniSTOR') and Destinado_a IN ('MIXTA','ACS') order by gama"

        Ds = Acd.ejecuta_consulta(sql, Me.error_txt)

        Dim i As Integer
        If Me.error_txt = "" Then

            For i = 0 To Ds.Tables(0).Rows.Count - 1

                ccf_modelo_2.items.Add(Ds.Tables(0).Rows(i)("Modelo"))

            Next

            ccf_modelo_2.SelectedIndex = 0

        End If
    End Sub


    ''' <summary>
    ''' Saves on close only when some hooked control changed, and records state 1 after the data has
    ''' been saved.
    ''' </summary>
    Private Sub Form_Auga_Quente_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the RTF document and opens it in a new viewer. Any earlier viewer is closed
    ''' first, so only one stays open.
    ''' </summary>
    Private Sub Buttonvisualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonvisualizar.Click
        generar_rtf()
        If Not form_visualizadorRTF Is Nothing Then
            form_visualizadorRTF.Close()
        End If
        form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        ' The path is built from the project root, then the document folder, then a separator,
        ' then the file name with "_gen.rtf" appended.
        form_visualizadorRTF.fichero = ruta_proyecto & Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        ' The viewer opens as an MDI child of this form's parent, at this form's position.
        form_visualizadorRTF.MdiParent = Me.ParentForm
        form_visualizadorRTF.Left = Me.Left
        form_visualizadorRTF.Top = Me.Top
        form_visualizadorRTF.Show()
    End Sub

    Private Sub Lbl_axuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_axuda.Click
        ' Places the help dialog at the label's top-left in screen coordinates, 28 pixels lower so
        ' that it sits just below the label, and shows it as a modal dialog.
        form_axuda_caudales.Left = Lbl_axuda.PointToScreen(New Point(0, 0)).X
        form_axuda_caudales.Top = Lbl_axuda.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda_caudales.ShowDialog()
    End Sub
End Class
