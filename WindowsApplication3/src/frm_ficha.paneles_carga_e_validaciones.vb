' Drives a multi-page form whose pages live in the shared array paneles, with panel_actual as the
' index of the visible one, and keeps the step bar progressCaracteristicas, its 1-based
' PosicionActual and the prev/next links in step with that index. Panels can be inserted after a
' given panel or removed at run time, and each change resets PasosTotales to the new array length.
' Twelve groups of closures are held in Array_listas, each a name list, a parallel Kc list and two
' to five area boxes. Add and delete links keep the two lists the same length, shift the area
' values, cap entries at the box count, and show a warning picture when a Kc goes above the
' group's limit in array_valoresKc. Load must fill paneles(0) and Array_listas before any of this
' runs.
Imports documentos_tortafen.elemento_HE_0
Imports funciones

Partial Public Class frm_ficha
    Inherits formulario_resx.form_resx
#Region "  paneles    "
    '#####################################################
    '################     PANELES      ###################
    '#####################################################

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        ' Stops at the first panel; the progress bar and links are still refreshed below, so a
        ' click at the edge just re-syncs them.
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            Dim i As Integer
            ' Hides every panel before showing the new one, so only one page is ever visible
            ' whatever was shown before.
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' PosicionActual is 1-based while panel_actual is 0-based, hence the +1.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        ' Upper bound comes from the current array length, which changes when Poner_Panel or
        ' Quitar_Panel runs.
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Maps a click on the step bar to a panel by splitting the bar's width into PasosTotales equal
    ''' segments.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        'calculamos o ancho
        Dim progressWidth As Integer = sender.size.width
        'calculamos o número de pasos
        Dim maxFaseNumber As Integer = progressCaracteristicas.PasosTotales
        'calculamos o numero de fase no que pulsou
        Dim faseSeleccionada As Integer = Math.Floor(e.X / (CDbl(progressWidth) / CDbl(maxFaseNumber)))
        'comprobamos que non pulse fóra de parámetros
        If faseSeleccionada < progressCaracteristicas.PasosTotales And faseSeleccionada >= 0 And Not faseSeleccionada = panel_actual Then
            panel_actual = faseSeleccionada

            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub
    ''' <summary>
    ''' Recomputes every navigation control from the bar state, so each path that moves panel_actual
    ''' or changes the panel count calls it last.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        ' Next is hidden on the last step and Previous on the first; with a single step both are
        ' hidden.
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
        'comrpobar a barra de progreso
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False

            Lbl_camuflouge.BringToFront()
            Lbl_camuflouge.Visible = True

        Else
            progressCaracteristicas.Visible = True
            Lbl_camuflouge.SendToBack()
            Lbl_camuflouge.Visible = False
        End If
        ' valores_texto is read one step behind the panel index: panel 0 shows an empty caption
        ' and panel 2 shows valores_texto(1).
        If panel_actual > 0 Then
            WinLabel30.Text = valores_texto(panel_actual - 1)
        Else
            WinLabel30.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Inserts panel p right after p_anterior. Nothing happens if p is already in paneles or
    ''' p_anterior is not, so a repeated call adds no duplicate.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        'poñemos panel
        Dim n_panel As Integer
        n_panel = Array.IndexOf(paneles, p)

        Dim n_panel_anterior As Integer
        n_panel_anterior = Array.IndexOf(paneles, p_anterior)

        If n_panel = -1 And n_panel_anterior > -1 Then
            Dim long_array As Integer
            Dim x As Integer
            long_array = paneles.Length
            ' Grows the array by one slot; with Preserve the existing references stay in place.
            ReDim Preserve paneles(long_array)


            ' Shifts the tail one slot right, walking from the end so no entry is overwritten
            ' before it is copied. Example: [A,B,C] with p_anterior at 0 becomes [A,B,B,C] after
            ' the loop, and [A,P,B,C] once p is written.
            For x = long_array To (n_panel_anterior + 2) Step -1
                paneles(x) = paneles(x - 1)
            Next
            ' The new panel is made visible but sent behind the others, so the page on screen does
            ' not change.
            p.SendToBack()
            p.Visible = True
            paneles(n_panel_anterior + 1) = p


            ' The step count follows the array length, and the navigation refresh below
            ' re-evaluates the links and hides or shows the bar.
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()

        End If

    End Sub
    ''' <summary>
    ''' Removes panel p from paneles and closes the gap; a panel not in the array is ignored.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        'quitamos panel
        Dim n_panel As Integer
        n_panel = Array.IndexOf(paneles, p)
        If n_panel > -1 Then

            ' Hidden first, because once dropped from the array no navigation path will ever hide
            ' it again.
            paneles(n_panel).Visible = False

            Dim long_array As Integer
            Dim x As Integer
            long_array = paneles.Length


            ' Shifts later entries one slot left over the removed one. Example: [A,P,B,C] removing
            ' index 1 gives [A,B,C,C], and the resize below drops the last copy.
            For x = n_panel To (long_array - 2)
                paneles(x) = paneles(x + 1)
            Next

            ' ReDim takes the upper bound, so length-2 leaves one element fewer; removing the only
            ' panel leaves an empty array.
            ReDim Preserve paneles(long_array - 2)


            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()

        End If

    End Sub
#End Region
#Region "  funciones de carga   "
    '#####################################################
    '################   FUNCIONES DE CARGA      ##########
    '#####################################################
    Public Overrides Sub recargar_formulario()
        ' Indexes valores_texto with the same one-step offset used in
        ' comprobar_lb_siguiente_y_anterior.
        If panel_actual > 0 Then
            ' Panel 0 has no entry in valores_texto, so its caption stays blank.
            WinLabel30.Text = valores_texto(panel_actual - 1)
        Else
            WinLabel30.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Load order matters: paneles(0) and Array_listas must be set before the hide loop,
    ''' carga_valores and the navigation refresh use them.
    ''' </summary>
    Private Sub frm_ficha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only slot 0 is filled here; further slots come from Poner_Panel.
        paneles(0) = Panel0

        ' Loads control values from the database table named after the form plus "_controis",
        ' through the oConn_P connection.
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")

        ' Binds the twelve closure groups before anything reads Array_listas.
        carga_listbox()

        WinRadioButton1.Checked = True


        'Cadaun dos paneis o fixamos como invisibles agás o primeiro que o puxemos visible
        Dim i As Integer
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        Dim x As Integer
        ' Sets a limit of 5 for each of the twelve groups; comprueba_alerta compares every Kc in a
        ' group with its entry here.
        For x = 0 To 11
            array_valoresKc(x) = 5
        Next

        paneles(0).Visible = True
        panel_actual = 0
        paneles(0).BringToFront()

        ' Both temperature strings are cleared before carga_valores runs.
        sTemperatura_ext = ""
        sTemperatura_grados_ext = ""
        carga_valores()

        'que a primeira vez non saque alertas
        comprobar_lb_siguiente_y_anterior()

        'Texto information, TextControl  = REF  Documento para Carga en el TextControl
        Dim array_controles_texo(0) As controles.TextControl_01
        array_controles_texo(0) = TextControl_011
        ' The text file folder is built from the project path, "07 BD", "Textos" and the form
        ' name, joined with the platform's path separator.
        funciones.funciones.Cargar_TextControis(array_controles_texo, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        ' Cleared last so that any flag raised by the loading steps above does not count as a user
        ' change.
        modificado = False
    End Sub

#End Region
#Region "validaciones"
    ''' <summary>
    ''' Each delete link removes the selected closure from its group and then updates that group's
    ''' area boxes and warning picture.
    ''' </summary>
    Private Sub WinLinkLabels_delete_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WinLinkLabel2.LinkClicked, WinLinkLabel4.LinkClicked, WinLinkLabel6.LinkClicked, WinLinkLabel12.LinkClicked, WinLinkLabel14.LinkClicked, WinLinkLabel16.LinkClicked, WinLinkLabel18.LinkClicked, WinLinkLabel20.LinkClicked, WinLinkLabel22.LinkClicked, WinLinkLabel24.LinkClicked, WinLinkLabel26.LinkClicked, WinLinkLabel28.LinkClicked
        '###COMPROBAR ALERTA
        '###SE O VALOR KC ESTA FORA DE PARAMETROS DE IMAXE CAMBIA A IMAXE DO TEXTO EXPLICATIVO
        '###PARA PASAR DA IMAXE DO PERIMETRO Á IMAXE DO PAVIMENTO
        '###CONTROLAR DE QUE LISTBOX SE TRATA
        'LISTBOX1
        'LISTBOX4
        'array_valoresKc(0)
        'Pict_1
        Dim item_seleccionado As Integer
        ' Dispatches on the control name; each case uses the same group index as Array_listas and
        ' array_valoresKc, which is why the label numbers do not run in order.
        Select Case sender.name
            Case "WinLinkLabel2"
                item_seleccionado = WinListBox1.SelectedIndex
                ' SelectedIndex is -1 when nothing is selected; the lists stay as they are, and
                ' poner_textbox and comprueba_alerta then change nothing.
                If item_seleccionado <> -1 Then
                    ' The name list and the Kc list are removed at the same index so the two stay
                    ' parallel; comprueba_alerta reads them by a shared index.
                    WinListBox1.Items.Remove(WinListBox1.Items.Item(item_seleccionado))
                    WinListBox4.Items.Remove(WinListBox4.Items.Item(item_seleccionado))
                    ' A slot has been freed, so the add link that the add handler may have
                    ' disabled at full capacity is enabled again.
                    WinLinkLabel1.Enabled = True
                    modificado = True
                End If
                ' Moves the area values after the removed position up one box, so they stay in
                ' line with the remaining closures.
                poner_textbox(item_seleccionado, WinTextBox1, WinTextBox2, WinTextBox3, Nothing, Nothing)
                comprueba_alerta(WinListBox1, WinListBox4, array_valoresKc(0), Pict_1)
            Case "WinLinkLabel4"
                item_seleccionado = WinListBox2.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox2.Items.Remove(WinListBox2.Items.Item(item_seleccionado))
                    WinListBox5.Items.Remove(WinListBox5.Items.Item(item_seleccionado))
                    WinLinkLabel3.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox4, WinTextBox5, WinTextBox6, WinTextBox22, Nothing)
                comprueba_alerta(WinListBox2, WinListBox5, array_valoresKc(1), Pict_2)
            Case "WinLinkLabel6"
                item_seleccionado = WinListBox3.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox3.Items.Remove(WinListBox3.Items.Item(item_seleccionado))
                    WinListBox6.Items.Remove(WinListBox6.Items.Item(item_seleccionado))
                    WinLinkLabel5.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox7, WinTextBox8, WinTextBox9, Nothing, Nothing)
                comprueba_alerta(WinListBox3, WinListBox6, array_valoresKc(2), Pict_3)
            Case "WinLinkLabel16"
                item_seleccionado = WinListBox12.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox12.Items.Remove(WinListBox12.Items.Item(item_seleccionado))
                    WinListBox9.Items.Remove(WinListBox9.Items.Item(item_seleccionado))
                    WinLinkLabel17.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox18, WinTextBox17, WinTextBox16, WinTextBox19, WinTextBox20)
                comprueba_alerta(WinListBox12, WinListBox9, array_valoresKc(3), Pict_4)
            Case "WinLinkLabel14"
                item_seleccionado = WinListBox11.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox11.Items.Remove(WinListBox11.Items.Item(item_seleccionado))
                    WinListBox8.Items.Remove(WinListBox8.Items.Item(item_seleccionado))
                    WinLinkLabel15.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox15, WinTextBox14, WinTextBox13, WinTextBox21, Nothing)
                comprueba_alerta(WinListBox11, WinListBox8, array_valoresKc(4), Pict_5)
            Case "WinLinkLabel12"
                item_seleccionado = WinListBox10.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox10.Items.Remove(WinListBox10.Items.Item(item_seleccionado))
                    WinListBox7.Items.Remove(WinListBox7.Items.Item(item_seleccionado))
                    WinLinkLabel13.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox12, WinTextBox11, WinTextBox10, Nothing, Nothing)
                comprueba_alerta(WinListBox10, WinListBox7, array_valoresKc(5), Pict_6)
            Case "WinLinkLabel22"
                item_seleccionado = WinListBox18.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox18.Items.Remove(WinListBox18.Items.Item(item_seleccionado))
                    WinListBox15.Items.Remove(WinListBox15.Items.Item(item_seleccionado))
                    WinLinkLabel23.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox23, WinTextBox24, Nothing, Nothing, Nothing)
                comprueba_alerta(WinListBox18, WinListBox15, array_valoresKc(6), Pict_7)
            Case "WinLinkLabel20"
                item_seleccionado = WinListBox17.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox17.Items.Remove(WinListBox17.Items.Item(item_seleccionado))
                    WinListBox14.Items.Remove(WinListBox14.Items.Item(item_seleccionado))
                    WinLinkLabel21.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox25, WinTextBox26, Nothing, Nothing, Nothing)
                comprueba_alerta(WinListBox17, WinListBox14, array_valoresKc(7), Pict_8)
            Case "WinLinkLabel18"
                item_seleccionado = WinListBox16.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox16.Items.Remove(WinListBox16.Items.Item(item_seleccionado))
                    WinListBox13.Items.Remove(WinListBox13.Items.Item(item_seleccionado))
                    WinLinkLabel19.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox27, WinTextBox28, WinTextBox29, WinTextBox30, Nothing)
                comprueba_alerta(WinListBox16, WinListBox13, array_valoresKc(8), Pict_9)
            Case "WinLinkLabel28"
                item_seleccionado = WinListBox24.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox24.Items.Remove(WinListBox24.Items.Item(item_seleccionado))
                    WinListBox21.Items.Remove(WinListBox21.Items.Item(item_seleccionado))
                    WinLinkLabel29.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox31, WinTextBox32, Nothing, Nothing, Nothing)
                comprueba_alerta(WinListBox24, WinListBox21, array_valoresKc(9), Pict_10)
            Case "WinLinkLabel26"
                item_seleccionado = WinListBox23.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox23.Items.Remove(WinListBox23.Items.Item(item_seleccionado))
                    WinListBox20.Items.Remove(WinListBox20.Items.Item(item_seleccionado))
                    WinLinkLabel27.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox33, WinTextBox34, WinTextBox35, Nothing, Nothing)
                comprueba_alerta(WinListBox23, WinListBox20, array_valoresKc(10), Pict_11)
            Case "WinLinkLabel24"
                item_seleccionado = WinListBox22.SelectedIndex
                If item_seleccionado <> -1 Then
                    WinListBox22.Items.Remove(WinListBox22.Items.Item(item_seleccionado))
                    WinListBox19.Items.Remove(WinListBox19.Items.Item(item_seleccionado))
                    WinLinkLabel25.Enabled = True
                    modificado = True
                End If
                poner_textbox(item_seleccionado, WinTextBox36, WinTextBox37, Nothing, Nothing, Nothing)
                comprueba_alerta(WinListBox22, WinListBox19, array_valoresKc(11), Pict_12)
        End Select
    End Sub


    ''' <summary>
    ''' Shows the image when any companion value exceeds the limit. A limit of 0 turns the check off
    ''' and hides the image. Example: a limit of 5 with values 3 and 6 shows it.
    ''' </summary>
    ''' <summary>
    ''' "Añadir" of each closure group: a closure picked or made in frm_anadir_cerr joins the group's
    ''' list with its Kc. A group holds as many closures as it has area boxes.
    ''' </summary>
    Private Sub WinLinkLabels_add_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WinLinkLabel1.LinkClicked, WinLinkLabel3.LinkClicked, WinLinkLabel5.LinkClicked, WinLinkLabel13.LinkClicked, WinLinkLabel15.LinkClicked, WinLinkLabel17.LinkClicked, WinLinkLabel19.LinkClicked, WinLinkLabel21.LinkClicked, WinLinkLabel23.LinkClicked, WinLinkLabel25.LinkClicked, WinLinkLabel27.LinkClicked, WinLinkLabel29.LinkClicked
        ' Both arrays follow the Array_listas group order, so the index of the clicked link is
        ' also the group index for the picture and the limit.
        Dim engadir() As LinkLabel = {WinLinkLabel1, WinLinkLabel3, WinLinkLabel5, WinLinkLabel17, WinLinkLabel15, WinLinkLabel13, WinLinkLabel23, WinLinkLabel21, WinLinkLabel19, WinLinkLabel29, WinLinkLabel27, WinLinkLabel25}
        Dim avisos() As PictureBox = {Pict_1, Pict_2, Pict_3, Pict_4, Pict_5, Pict_6, Pict_7, Pict_8, Pict_9, Pict_10, Pict_11, Pict_12}
        Dim grupo As Integer = Array.IndexOf(engadir, sender)
        Dim escolla As New frm_anadir_cerr
        escolla.add_dir_idiomas(dir_idiomas)
        escolla.cargar_idioma(idioma())
        ' A cancelled dialog leaves the group unchanged and does not set modificado.
        If escolla.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        With Array_listas(grupo)
            .lista.Items.Add(escolla.snombre)
            ' The Kc is added at the same position as the name, keeping the two lists parallel.
            .lista_kc.Items.Add(escolla.Kc)
            Dim caixas As Integer = 0
            ' Counts the non-empty box slots of the group, which is its capacity. Example: group 0
            ' has three boxes, so the third closure disables its add link.
            For Each caixa As TextBox In New TextBox() {.box1, .box2, .box3, .box4, .box5}
                If caixa IsNot Nothing Then caixas += 1
            Next
            If .lista.Items.Count >= caixas Then engadir(grupo).Enabled = False
            comprueba_alerta(.lista, .lista_kc, array_valoresKc(grupo), avisos(grupo))
        End With
        modificado = True
    End Sub

    ''' <summary>
    ''' lista1 sets the loop length and lista2 supplies the values, so both lists must hold the same
    ''' number of items.
    ''' </summary>
    Private Sub comprueba_alerta(ByVal lista1 As ListBox, ByVal lista2 As ListBox, ByVal valor As Double, ByVal imagen As PictureBox)
        Dim boleano_alerta As Boolean
        Dim i As Integer
        If valor <> 0 Then
            For i = 0 To lista1.Items.Count - 1
                ' Strictly greater: with a limit of 5, Kc values of 4 and 5 leave the picture
                ' hidden.
                If lista2.Items.Item(i) > valor Then
                    boleano_alerta = True
                End If
            Next
        End If
        ' The flag starts False, so an empty list or a limit of 0 hides the picture.
        imagen.Visible = boleano_alerta
    End Sub

    '#####################################################
    '################ ELEMENTO MIEMBROS  ###################
    '#####################################################

    Private Sub frm_ficha_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Draws a 2-pixel blue horizontal line across the form at y=550, from x=40 to x=720, on
        ' each paint; the pen is released by Using and the Graphics object by the explicit
        ' Dispose.
        Using myPen As New Pen(Drawing.Color.Blue, 2)
            Dim formGraphics As Graphics
            formGraphics = Me.CreateGraphics()

            formGraphics.DrawLine(myPen, 40, 550, 720, 550)
            formGraphics.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' numero is the position just removed from the group's list. Each box from that position on
    ''' takes the next box's value, and the last box in the chain is set to 0. Boxes left as Nothing
    ''' end the chain. Example: three boxes holding 10, 20, 30 with position 0 removed become 20,
    ''' 30, 0.
    ''' </summary>
    Private Sub poner_textbox(ByVal numero As Integer, ByVal control1 As TextBox, ByVal control2 As TextBox, ByVal control3 As TextBox, ByVal control4 As TextBox, ByVal control5 As TextBox)
        'poñemos textbox
        Select Case numero
            ' Position 0 copies box 2 into box 1 and then goes down the same chain as position 1.
            Case 0
                control1.Text = control2.Text
                If control3 Is Nothing Then
                    ' Assigning the integer 0 to Text stores the string "0".
                    control2.Text = 0
                Else
                    control2.Text = control3.Text
                    If control4 Is Nothing Then
                        control3.Text = 0
                    Else
                        control3.Text = control4.Text
                        If control5 Is Nothing Then
                            control4.Text = 0
                        Else
                            control4.Text = control5.Text
                            control5.Text = 0
                        End If
                    End If
                End If
            Case 1
                If control3 Is Nothing Then
                    control2.Text = 0
                Else
                    control2.Text = control3.Text
                    If control4 Is Nothing Then
                        control3.Text = 0
                    Else
                        control3.Text = control4.Text
                        If control5 Is Nothing Then
                            control4.Text = 0
                        Else
                            control4.Text = control5.Text
                            control5.Text = 0
                        End If
                    End If
                End If
            Case 2
                If control4 Is Nothing Then
                    control3.Text = 0
                Else
                    control3.Text = control4.Text
                    If control5 Is Nothing Then
                        control4.Text = 0
                    Else
                        control4.Text = control5.Text
                        control5.Text = 0
                    End If
                End If
            ' Position 3 has a fourth box only in groups with four or five boxes; without one
            ' there is nothing to shift.
            Case 3
                If control4 IsNot Nothing Then
                    If control5 Is Nothing Then
                        control4.Text = 0
                    Else
                        control4.Text = control5.Text
                        control5.Text = 0
                    End If
                End If
            ' Position 4 exists only in a five-box group; its last box is just cleared.
            Case 4
                ' Any other numero, including -1 when nothing was selected, matches no case and
                ' leaves the boxes as they are.
                If control5 IsNot Nothing Then
                    control5.Text = 0
                End If
        End Select

    End Sub


    ''' <summary>
    ''' Only the three area boxes of group 0 are validated; each passes its zero-based slot
    ''' position.
    ''' </summary>
    Private Sub WinTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinTextBox3.TextChanged, WinTextBox2.TextChanged, WinTextBox1.TextChanged
        Select Case sender.name
            Case "WinTextBox1"
                validar_wintextbox(WinTextBox1, WinListBox1, 0)
            Case "WinTextBox2"
                validar_wintextbox(WinTextBox2, WinListBox1, 1)
            Case "WinTextBox3"
                validar_wintextbox(WinTextBox3, WinListBox1, 2)
        End Select
    End Sub
    ''' <summary>
    ''' Forces a box back to "0" when its text is not a number or when its slot has no closure in
    ''' the list.
    ''' </summary>
    Private Sub validar_wintextbox(ByVal control As TextBox, ByVal lista As ListBox, ByVal indice As Integer)
        Dim numero_array As Integer
        Dim numero As Double
        Try
            ' Double.Parse follows the current culture's number format; any parse failure resets
            ' the box and stops here.
            numero = Double.Parse(control.Text)
        Catch ex As Exception
            control.Text = 0
            Exit Sub
        End Try
        numero_array = lista.Items.Count
        ' A slot is valid only if the list has an item at that index. Example: with two closures,
        ' the box for index 2 fails 1 < 2 and is reset to 0.
        If (numero_array - 1) < indice Then
            control.Text = 0
        End If
    End Sub
#End Region
#Region "funciones propias"

#End Region
#Region "diarios de obra"

#End Region
#Region "translate"

#End Region
#Region "listas de controles"
    ''' <summary>
    ''' Binds the twelve closure groups: each gets its name list, its parallel Kc list and its area
    ''' boxes in slot order.
    ''' </summary>
    Private Sub carga_listbox()
        'Llenos
        'LISTBOX1
        'LISTBOX4
        'array_valoresKc(0)
        'Pict_1
#Region "array listas inicio"

        ' Group indices 0 to 11 must match the engadir and avisos arrays, array_valoresKc and the
        ' delete handler cases.
        Array_listas(0).lista = WinListBox1
        Array_listas(0).lista_kc = WinListBox4
        Array_listas(0).box1 = WinTextBox1
        Array_listas(0).box2 = WinTextBox2
        Array_listas(0).box3 = WinTextBox3

        'huecos
        Array_listas(1).lista = WinListBox2
        Array_listas(1).lista_kc = WinListBox5
        Array_listas(1).box1 = WinTextBox4
        Array_listas(1).box2 = WinTextBox5
        Array_listas(1).box3 = WinTextBox6
        Array_listas(1).box4 = WinTextBox22

        'puentes
        Array_listas(2).lista = WinListBox3
        Array_listas(2).lista_kc = WinListBox6
        Array_listas(2).box1 = WinTextBox7
        Array_listas(2).box2 = WinTextBox8
        Array_listas(2).box3 = WinTextBox9

        'ventanas
        Array_listas(3).lista = WinListBox12
        Array_listas(3).lista_kc = WinListBox9
        Array_listas(3).box1 = WinTextBox18
        Array_listas(3).box2 = WinTextBox17
        Array_listas(3).box3 = WinTextBox16
        Array_listas(3).box4 = WinTextBox19
        Array_listas(3).box5 = WinTextBox20

        'muro cortina
        Array_listas(4).lista = WinListBox11
        Array_listas(4).lista_kc = WinListBox8
        Array_listas(4).box1 = WinTextBox15
        Array_listas(4).box2 = WinTextBox14
        Array_listas(4).box3 = WinTextBox13
        Array_listas(4).box4 = WinTextBox21

        'cubierta
        Array_listas(5).lista = WinListBox10
        Array_listas(5).lista_kc = WinListBox7
        Array_listas(5).box1 = WinTextBox12
        Array_listas(5).box2 = WinTextBox11
        Array_listas(5).box3 = WinTextBox10

        'lucernario
        Array_listas(6).lista = WinListBox18
        Array_listas(6).lista_kc = WinListBox15
        Array_listas(6).box1 = WinTextBox23
        Array_listas(6).box2 = WinTextBox24

        'conducto ventilacion
        Array_listas(7).lista = WinListBox17
        Array_listas(7).lista_kc = WinListBox14
        Array_listas(7).box1 = WinTextBox25
        Array_listas(7).box2 = WinTextBox26

        'pared en contacto con el terreno
        Array_listas(8).lista = WinListBox16
        Array_listas(8).lista_kc = WinListBox13
        Array_listas(8).box1 = WinTextBox27
        Array_listas(8).box2 = WinTextBox28
        Array_listas(8).box3 = WinTextBox29
        Array_listas(8).box4 = WinTextBox30

        'cubierta contacto con el terreno
        Array_listas(9).lista = WinListBox24
        Array_listas(9).lista_kc = WinListBox21
        Array_listas(9).box1 = WinTextBox31
        Array_listas(9).box2 = WinTextBox32

        'muro cortina
        Array_listas(10).lista = WinListBox23
        Array_listas(10).lista_kc = WinListBox20
        Array_listas(10).box1 = WinTextBox33
        Array_listas(10).box2 = WinTextBox34
        Array_listas(10).box3 = WinTextBox35

        'Solera
        Array_listas(11).lista = WinListBox22
        Array_listas(11).lista_kc = WinListBox19
        Array_listas(11).box1 = WinTextBox36
        Array_listas(11).box2 = WinTextBox37
#End Region
    End Sub

#End Region

End Class
