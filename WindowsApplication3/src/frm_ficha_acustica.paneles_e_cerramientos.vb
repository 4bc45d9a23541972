' Drives a step-by-step acoustic sheet form made of a stack of panels, which the user moves
' through with previous/next links or by clicking a step bar, and of nine groups of parallel list
' boxes that hold closures with their insulation in dBA. The navigation handlers share
' panel_actual and the paneles array, and each one ends by calling
' comprobar_lb_siguiente_y_anterior to bring the links, the bar and the caption in line.
' Poner_Panel and Quitar_Panel grow or shrink paneles while the form runs. The add and remove
' handlers edit one row across all list boxes of a group through listas_ficha, work out insulation
' with the mass law or calcula_Ag, and then run comprueba_alerta against the group's threshold in
' array_valores_dBA. Load binds the list slots and thresholds before stored values arrive, and
' generar_rtf writes the document, optionally inserting rich texts into it.
Imports formulario_resx.Idiomas
Imports formulario_resx.form_resx
Imports System.IO
Imports funciones.funciones
Imports funciones.Clase_paneis_estaticos
Imports controles
Imports CrearMemoria
Imports Utilidades.Utilidades.fich_plant


Partial Public Class frm_ficha_acustica
    Inherits formulario_resx.form_resx

#Region "Variables formulario"

#End Region


#Region "manejadores eventos"

    ''' <summary>
    ''' Steps back one panel. On the first panel nothing moves, but the links and the bar are still
    ''' brought in line. Hiding every panel before showing the target leaves exactly one panel of
    ''' paneles visible.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked

        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' PosicionActual counts from 1 while panel_actual is a 0-based index into paneles, hence
        ' the +1.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked

        ' The upper bound is paneles.Length - 1, so on the last panel the click only brings the
        ' controls in line.
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim sizeObtenido As Integer
        Dim totalBarra As Integer
        Dim pasoObtenido As Integer
        ' sender is Object, so size.width is resolved by late binding on the clicked bar.
        sizeObtenido = CInt(sender.size.width)
        totalBarra = progressCaracteristicas.PasosTotales

        ' The bar width is split into PasosTotales equal segments and the click X picks one of
        ' them. Example: a width of 500 with 5 steps gives segments of 100, and a click at X=250
        ' yields Floor(2.5)=2, so panel index 2 shows and PosicionActual becomes 3.
        pasoObtenido = CInt(Math.Floor(e.X / (sizeObtenido / totalBarra)))
        ' Indexes outside the segments are ignored. Clicking the step already shown only brings
        ' the controls in line.
        If pasoObtenido < progressCaracteristicas.PasosTotales And pasoObtenido >= 0 Then
            If pasoObtenido <> panel_actual Then
                panel_actual = pasoObtenido
                For i = 0 To paneles.Length - 1
                    paneles(i).Visible = False
                Next
                paneles(panel_actual).Visible = True
                paneles(panel_actual).BringToFront()
            End If
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Link, bar and caption visibility come only from PosicionActual, PasosTotales and
    ''' panel_actual, so every navigation path must set PosicionActual before calling this.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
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

        ' With one step or none the bar is hidden, since there is nothing to choose.
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If

        ' The caption index is panel_actual - 1: panel 1 shows valores_texto(0), and the first
        ' panel has no caption.
        If panel_actual > 0 Then
            Label7.Text = valores_texto(panel_actual - 1)
        Else
            Label7.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Inserts p into paneles right after p_anterior. It does nothing when p is already present or
    ''' p_anterior is absent, so repeated calls never duplicate a panel.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim j As Integer
        Dim i As Integer
        j = Array.IndexOf(paneles, p)
        i = Array.IndexOf(paneles, p_anterior)
        'si el panel a añadir no se encuentra en la lista y si se encuentra el panel anterior
        If j = -1 And i > -1 Then
            Dim auxiliar As Integer
            auxiliar = paneles.Length
            ' ReDim with the old length as upper bound grows the array by one slot, which is left
            ' empty at the end.
            ReDim Preserve paneles(auxiliar)
            ' Shifts the tail right, from the end down to i+2, to free slot i+1. Example: [A,B,C]
            ' with X after A (i=0) becomes [A,B,C,empty], then [A,B,B,C], and X fills slot 1 to
            ' give [A,X,B,C]. When p_anterior is last, the loop runs zero times.
            For z = auxiliar To i + 2 Step -1
                paneles(z) = paneles(z - 1)
            Next
            ' The new panel is made visible but sent behind, so the panel in front stays on top.
            p.SendToBack()
            p.Visible = True
            paneles(i + 1) = p
            ' The bar's step count always follows the array length after a change.
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' Removes p from paneles and hides it; when p is not in the array nothing changes.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim j As Integer
        j = Array.IndexOf(paneles, p)
        If j > -1 Then
            paneles(j).Visible = False
            Dim auxiliar As Integer
            auxiliar = paneles.Length

            ' Shifts the entries left over the removed slot, then ReDim drops the now duplicated
            ' last entry. Example: removing X (j=1) from [A,X,B,C] gives [A,B,C,C], then [A,B,C].
            For z = j To auxiliar - 2
                paneles(z) = paneles(z + 1)
            Next
            ReDim Preserve paneles(auxiliar - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Global insulation of a facade that mixes a blind part and a window. Each dB value becomes a
    ''' factor 10^(R/10), each area is divided by its factor, and the result goes back to decibels.
    ''' Example: 8 m² at 40 and 2 m² at 20 give 10·log10(10 / (0.0008 + 0.02)) = 10·log10(480.8) ≈
    ''' 26.8, so the weaker window dominates. The add handler only calls this with positive
    ''' surfaces.
    ''' </summary>
    Private Function calcula_Ag(ByVal sup_ciega As Double, ByVal sup_ventana As Double, ByVal ais_ciega As Double, ByVal ais_ventana As Double) As Double

        Dim ais_ciega_ponderado As Double
        Dim ais_ventana_ponderado As Double
        Dim Ag_ciega As Double

        ais_ciega_ponderado = Math.Pow(10, (ais_ciega / 10))
        ais_ventana_ponderado = Math.Pow(10, (ais_ventana / 10))

        Ag_ciega = 10 * Math.Log10(((sup_ciega + sup_ventana) / ((sup_ciega / ais_ciega_ponderado) + (sup_ventana / ais_ventana_ponderado))))

        calcula_Ag = Ag_ciega

    End Function

#Region "Cerramientos"
    Private Sub WinLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WinLinkLabel2.LinkClicked, WinLinkLabel4.LinkClicked, WinLinkLabel6.LinkClicked, WinLinkLabel8.LinkClicked, WinLinkLabel10.LinkClicked, WinLinkLabel14.LinkClicked, WinLinkLabel18.LinkClicked, WinLinkLabel20.LinkClicked, WinLinkLabel22.LinkClicked

        ' The sender's name picks the group. The row at the selected index of the group's first
        ' list box is removed from every parallel list of that group, so the rows stay aligned.
        Select Case sender.name()

            Case "WinLinkLabel2"
                icerramiento = ListBox1.SelectedIndex
                ' With nothing selected (-1), no row is removed, but the alert is still rechecked
                ' and the form is still marked modified below.
                If icerramiento <> -1 Then
                    ListBox1.Items.Remove(ListBox1.Items.Item(icerramiento))
                    ListBox3.Items.Remove(ListBox3.Items.Item(icerramiento))
                    ListBox5.Items.Remove(ListBox5.Items.Item(icerramiento))
                    LBox_id1.Items.Remove(LBox_id1.Items.Item(icerramiento))
                    ' Re-enables the add link of the same group.
                    WinLinkLabel1.Enabled = True
                End If
                ' Only this group catches errors from the alert check and shows them in a message.
                Try
                    comprueba_alerta(ListBox1, ListBox5, array_valores_dBA(0), Pictb_Vertical1)
                Catch ex As Exception
                    mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
                End Try


            Case "WinLinkLabel4"
                icerramiento = ListBox2.SelectedIndex
                If icerramiento <> -1 Then
                    ListBox2.Items.Remove(ListBox2.Items.Item(icerramiento))
                    ListBox4.Items.Remove(ListBox4.Items.Item(icerramiento))
                    ListBox6.Items.Remove(ListBox6.Items.Item(icerramiento))
                    LBox_id2.Items.Remove(LBox_id2.Items.Item(icerramiento))
                    WinLinkLabel3.Enabled = True
                End If
                comprueba_alerta(ListBox2, ListBox6, array_valores_dBA(1), Pictb_Vertical2)

            Case "WinLinkLabel6"
                icerramiento = ListBox7.SelectedIndex
                If icerramiento <> -1 Then
                    ListBox7.Items.Remove(ListBox7.Items.Item(icerramiento))
                    ListBox8.Items.Remove(ListBox8.Items.Item(icerramiento))
                    ListBox9.Items.Remove(ListBox9.Items.Item(icerramiento))
                    LBox_id3.Items.Remove(LBox_id3.Items.Item(icerramiento))
                    WinLinkLabel5.Enabled = True
                End If
                comprueba_alerta(ListBox7, ListBox9, array_valores_dBA(2), Pictb_Vertical3)

            Case "WinLinkLabel8"
                icerramiento = ListBox10.SelectedIndex
                If icerramiento <> -1 Then
                    ListBox10.Items.Remove(ListBox10.Items.Item(icerramiento))
                    ListBox11.Items.Remove(ListBox11.Items.Item(icerramiento))
                    ListBox12.Items.Remove(ListBox12.Items.Item(icerramiento))
                    LBox_id4.Items.Remove(LBox_id4.Items.Item(icerramiento))
                    WinLinkLabel7.Enabled = True
                End If
                comprueba_alerta(ListBox10, ListBox12, array_valores_dBA(3), Pictb_Vertical4)

            Case "WinLinkLabel10"
                icerramiento = ListBox13.SelectedIndex
                If icerramiento <> -1 Then
                    ListBox13.Items.Remove(ListBox13.Items.Item(icerramiento))
                    ListBox14.Items.Remove(ListBox14.Items.Item(icerramiento))
                    ListBox15.Items.Remove(ListBox15.Items.Item(icerramiento))
                    LBox_id5.Items.Remove(LBox_id5.Items.Item(icerramiento))
                    WinLinkLabel9.Enabled = True
                End If
                comprueba_alerta(ListBox13, ListBox15, array_valores_dBA(4), Pictb_Vertical5)

            Case "WinLinkLabel14"
                icerramiento = ListBox16.SelectedIndex
                ' A facade row spans eleven list boxes, the same ones bound to listas_ficha(5) in
                ' valores_listas, and each must lose the same index.
                If icerramiento <> -1 Then
                    ListBox16.Items.Remove(ListBox16.Items.Item(icerramiento))
                    ListBox17.Items.Remove(ListBox17.Items.Item(icerramiento))
                    ListBox18.Items.Remove(ListBox18.Items.Item(icerramiento))

                    ListBox20.Items.Remove(ListBox20.Items.Item(icerramiento))
                    ListBox21.Items.Remove(ListBox21.Items.Item(icerramiento))

                    ListBox31.Items.Remove(ListBox31.Items.Item(icerramiento))
                    ListBox32.Items.Remove(ListBox32.Items.Item(icerramiento))

                    ListBox_ag_fachadas.Items.Remove(ListBox_ag_fachadas.Items.Item(icerramiento))
                    LBox_idciega.Items.Remove(LBox_idciega.Items.Item(icerramiento))
                    LBox_idventana.Items.Remove(LBox_idventana.Items.Item(icerramiento))
                    ListBox_sup_fachada.Items.Remove(ListBox_sup_fachada.Items.Item(icerramiento))
                    ListBox_aislamiento_fachada.Items.Remove(ListBox_aislamiento_fachada.Items.Item(icerramiento))
                    WinLinkLabel13.Enabled = True
                End If
                ' For facades the alert is tested on the global insulation column, not on the
                ' blind part.
                comprueba_alerta(ListBox16, ListBox_ag_fachadas, array_valores_dBA(5), Pictb_Fachada1)

            Case "WinLinkLabel18"

                icerramiento = ListBox22.SelectedIndex
                If icerramiento <> -1 Then
                    ListBox22.Items.Remove(ListBox22.Items.Item(icerramiento))
                    ListBox23.Items.Remove(ListBox23.Items.Item(icerramiento))
                    ListBox24.Items.Remove(ListBox24.Items.Item(icerramiento))
                    LBox_id6.Items.Remove(LBox_id6.Items.Item(icerramiento))
                    WinLinkLabel17.Enabled = True
                End If
                comprueba_alerta(ListBox22, ListBox24, array_valores_dBA(6), Pictb_Horizontal1)


            Case "WinLinkLabel20"

                icerramiento = ListBox25.SelectedIndex
                If icerramiento <> -1 Then
                    ListBox25.Items.Remove(ListBox25.Items.Item(icerramiento))
                    ListBox26.Items.Remove(ListBox26.Items.Item(icerramiento))
                    ListBox27.Items.Remove(ListBox27.Items.Item(icerramiento))
                    LBox_id7.Items.Remove(LBox_id7.Items.Item(icerramiento))
                    WinLinkLabel19.Enabled = True
                End If
                comprueba_alerta(ListBox25, ListBox27, array_valores_dBA(7), Pictb_Horizontal2)

            Case "WinLinkLabel22"
                icerramiento = ListBox28.SelectedIndex
                If icerramiento <> -1 Then
                    ListBox28.Items.Remove(ListBox28.Items.Item(icerramiento))
                    ListBox29.Items.Remove(ListBox29.Items.Item(icerramiento))
                    ListBox30.Items.Remove(ListBox30.Items.Item(icerramiento))
                    LBox_id8.Items.Remove(LBox_id8.Items.Item(icerramiento))
                    WinLinkLabel21.Enabled = True
                End If
                comprueba_alerta(ListBox28, ListBox30, array_valores_dBA(8), Pictb_Horizontal3)

        End Select

        Modificado = True

    End Sub

    ''' <summary>
    ''' "Añadir" of each element group: a closure picked in frm_anadir_cerr joins the group with the
    ''' mass m in kg/m² the user gives and its insulation by the mass law of NBE-CA-88 (annex 3). A
    ''' facade row also takes a window closure, both surfaces and the glass thickness; its global
    ''' insulation Ag comes from calcula_Ag. A cancelled or non-positive value adds nothing.
    ''' </summary>
    Private Sub WinLinkLabels_engadir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WinLinkLabel1.LinkClicked, WinLinkLabel3.LinkClicked, WinLinkLabel5.LinkClicked, WinLinkLabel7.LinkClicked, WinLinkLabel9.LinkClicked, WinLinkLabel13.LinkClicked, WinLinkLabel17.LinkClicked, WinLinkLabel19.LinkClicked, WinLinkLabel21.LinkClicked
        ' The order of these two arrays gives the group index also used by listas_ficha and
        ' array_valores_dBA, with index 5 as the facade group. A new group must keep all four in
        ' the same order.
        Dim engadir() As LinkLabel = {WinLinkLabel1, WinLinkLabel3, WinLinkLabel5, WinLinkLabel7, WinLinkLabel9, WinLinkLabel13, WinLinkLabel17, WinLinkLabel19, WinLinkLabel21}
        Dim avisos() As PictureBox = {Pictb_Vertical1, Pictb_Vertical2, Pictb_Vertical3, Pictb_Vertical4, Pictb_Vertical5, Pictb_Fachada1, Pictb_Horizontal1, Pictb_Horizontal2, Pictb_Horizontal3}
        Dim grupo As Integer = Array.IndexOf(engadir, sender)
        Dim escolla As New frm_anadir_cerr
        escolla.add_dir_idiomas(dir_idiomas)
        escolla.cargar_idioma(idioma())
        If escolla.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        If grupo <> 5 Then
            ' The dialog's snombre becomes both the shown name and the id entry. Example: a mass
            ' of 200 gives 36.5·log10(200) - 41.5 ≈ 42.5, stored rounded to one decimal.
            Dim masa As Double = obten_doble(InputBox(Label1.Text, escolla.snombre))
            If masa <= 0 Then Exit Sub
            With listas_ficha(grupo)
                .lista1.Items.Add(escolla.snombre)
                .lista2.Items.Add(masa)
                .lista3.Items.Add(Math.Round(aislamento_pola_masa(masa), 1))
                .lista_id_cerr1.Items.Add(escolla.snombre)
                comprueba_alerta(.lista1, .lista3, array_valores_dBA(grupo), avisos(grupo))
            End With
        Else
            ' A facade asks for four values: blind surface and mass, then, after a second closure
            ' dialog, window surface and glass thickness. Cancelling the window dialog drops the
            ' values already typed.
            Dim sup_c As Double = obten_doble(InputBox(Label3.Text & ": " & Label9.Text, escolla.snombre))
            Dim masa_f As Double = obten_doble(InputBox(Label3.Text & ": " & Label6.Text, escolla.snombre))
            Dim ventana As New frm_anadir_cerr
            ventana.add_dir_idiomas(dir_idiomas)
            ventana.cargar_idioma(idioma())
            If ventana.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            Dim sup_v As Double = obten_doble(InputBox(Label4.Text & ": " & Label13.Text, ventana.snombre))
            Dim espesor As Double = obten_doble(InputBox(Label4.Text & ": " & Label15.Text, ventana.snombre))
            ' Any non-positive value stops before a list changes, which also keeps Log10 away from
            ' zero or negative input.
            If sup_c <= 0 Or masa_f <= 0 Or sup_v <= 0 Or espesor <= 0 Then Exit Sub
            Dim dba_c As Double = Math.Round(aislamento_pola_masa(masa_f), 1)
            ' Single glazing: R = 13.3 lg e + 14.5 dBA, e in mm.
            Dim dba_v As Double = Math.Round(13.3 * Math.Log10(espesor) + 14.5, 1)
            ' Example row: blind insulation 42.5 and 4 mm glass (13.3·0.602 + 14.5 ≈ 22.5) put 20
            ' in lista9. lista8 holds the total area, and lista10 holds Ag, worked out from the
            ' already rounded dBA values.
            With listas_ficha(5)
                .lista1.Items.Add(escolla.snombre)
                .lista2.Items.Add(sup_c)
                .lista3.Items.Add(masa_f)
                .lista4.Items.Add(dba_c)
                .lista5.Items.Add(sup_v)
                .lista6.Items.Add(espesor)
                .lista7.Items.Add(dba_v)
                .lista8.Items.Add(sup_c + sup_v)
                .lista9.Items.Add(Math.Round(dba_c - dba_v, 1))
                .lista10.Items.Add(Math.Round(calcula_Ag(sup_c, sup_v, dba_c, dba_v), 1))
                .lista_id_cerr1.Items.Add(escolla.snombre)
                .lista_id_cerr2.Items.Add(ventana.snombre)
                comprueba_alerta(.lista1, .lista10, array_valores_dBA(5), avisos(5))
            End With
        End If
        Modificado = True
    End Sub

    ''' <summary>
    ''' Airborne sound insulation in dBA of a closure of mass m kg/m² (NBE-CA-88, annex 3):
    ''' 16.6 lg m + 2 up to 150 kg/m², 36.5 lg m - 41.5 above.
    ''' </summary>
    Private Function aislamento_pola_masa(ByVal masa As Double) As Double
        ' Example: 100 kg/m² gives 16.6·2 + 2 = 35.2. A value of exactly 150 takes this first
        ' branch.
        If masa <= 150 Then Return 16.6 * Math.Log10(masa) + 2
        Return 36.5 * Math.Log10(masa) - 41.5
    End Function

    ''' <summary>
    ''' Shows the warning image when any value in lista2 is below valor. lista1 only gives the row
    ''' count, so both lists must be the same length. A threshold of 0 turns the check off, and an
    ''' empty group hides the image. Example: threshold 45 with rows 42.5 and 50 shows the warning.
    ''' Comparing list items with a Double relies on late binding.
    ''' </summary>
    Private Sub comprueba_alerta(ByVal lista1 As ListBox, ByVal lista2 As ListBox, ByVal valor As Double, ByVal imagen As PictureBox)
        Dim alerta_visible As Boolean
        If valor <> 0 Then
            For z = 0 To lista1.Items.Count - 1
                If lista2.Items.Item(z) < valor Then
                    alerta_visible = True
                End If
            Next
        End If
        imagen.Visible = alerta_visible
    End Sub
#End Region

    Private Sub frm_ficha_acustica_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first slot of paneles is bound to Panel0 before anything reads the array.
        paneles(0) = Panel0
        ' Control values are loaded from the table named after the form plus "_controis" through
        ' oConn_P.
        Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, MyBase.Name & "_controis")

        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        paneles(0).Visible = True
        panel_actual = 0

        paneles(0).BringToFront()

        ' Captions are built before comprobar_lb_siguiente_y_anterior reads them, and listas_ficha
        ' is bound before carga_valores and the handlers use it.
        valores_progressbar()
        valores_listas()

        Label7.Text = ""

        ' Thresholds by group index, in the same order as the engadir and avisos arrays. The
        ' facade threshold is checked against Ag.
        array_valores_dBA(0) = 30
        array_valores_dBA(1) = 35
        array_valores_dBA(2) = 45
        array_valores_dBA(3) = 45
        array_valores_dBA(4) = 55
        array_valores_dBA(5) = 30
        array_valores_dBA(6) = 45
        array_valores_dBA(7) = 45
        array_valores_dBA(8) = 55


        carga_valores()
        comprobar_lb_siguiente_y_anterior()

        Dim Lista_objetos(0) As TextControl_01

        Lista_objetos(0) = TextControl_011
        ' The rich text of TextControl_011 comes from the folder 07 BD/Textos/<form name> under
        ' the project path.
        Cargar_TextControis(Lista_objetos, ruta_proyecto & Path.DirectorySeparatorChar & "07 BD" & Path.DirectorySeparatorChar & "Textos" & Path.DirectorySeparatorChar & Me.Name)

        ' Cleared last, so that nothing done while loading leaves the form marked as modified.
        Modificado = False

    End Sub

    ''' <summary>
    ''' Binds the role slots of each group to its list boxes. lista1 gives the row names and
    ''' lista_id_cerr1 the closure ids. For the facade group the slots do not follow the designer
    ''' numbering: ListBox31 is blind surface and ListBox32 window surface.
    ''' </summary>
    Private Sub valores_listas()
        listas_ficha(0).lista1 = ListBox1
        listas_ficha(0).lista2 = ListBox3
        listas_ficha(0).lista3 = ListBox5
        listas_ficha(0).lista_id_cerr1 = LBox_id1

        listas_ficha(1).lista1 = ListBox2
        listas_ficha(1).lista2 = ListBox4
        listas_ficha(1).lista3 = ListBox6
        listas_ficha(1).lista_id_cerr1 = LBox_id2

        listas_ficha(2).lista1 = ListBox7
        listas_ficha(2).lista2 = ListBox8
        listas_ficha(2).lista3 = ListBox9
        listas_ficha(2).lista_id_cerr1 = LBox_id3

        listas_ficha(3).lista1 = ListBox10
        listas_ficha(3).lista2 = ListBox11
        listas_ficha(3).lista3 = ListBox12
        listas_ficha(3).lista_id_cerr1 = LBox_id4

        listas_ficha(4).lista1 = ListBox13
        listas_ficha(4).lista2 = ListBox14
        listas_ficha(4).lista3 = ListBox15
        listas_ficha(4).lista_id_cerr1 = LBox_id5

        listas_ficha(5).lista1 = ListBox16
        listas_ficha(5).lista2 = ListBox31
        listas_ficha(5).lista3 = ListBox17
        listas_ficha(5).lista4 = ListBox18
        listas_ficha(5).lista5 = ListBox32
        listas_ficha(5).lista6 = ListBox20
        listas_ficha(5).lista7 = ListBox21
        listas_ficha(5).lista8 = ListBox_sup_fachada
        listas_ficha(5).lista9 = ListBox_aislamiento_fachada
        listas_ficha(5).lista10 = ListBox_ag_fachadas
        listas_ficha(5).lista_id_cerr1 = LBox_idciega
        listas_ficha(5).lista_id_cerr2 = LBox_idventana

        listas_ficha(6).lista1 = ListBox22
        listas_ficha(6).lista2 = ListBox23
        listas_ficha(6).lista3 = ListBox24
        listas_ficha(6).lista_id_cerr1 = LBox_id6

        listas_ficha(7).lista1 = ListBox25
        listas_ficha(7).lista2 = ListBox26
        listas_ficha(7).lista3 = ListBox27
        listas_ficha(7).lista_id_cerr1 = LBox_id7

        listas_ficha(8).lista1 = ListBox28
        listas_ficha(8).lista2 = ListBox29
        listas_ficha(8).lista3 = ListBox30
        listas_ficha(8).lista_id_cerr1 = LBox_id8
    End Sub

    Private Sub valores_progressbar()
        ' Captions for panels 1 to 5 come from messages 68–72, and Label7 reads them by
        ' panel_actual - 1.
        valores_texto(0) = mostrar_mensaje(68, False, MsgBoxStyle.Information, "")
        valores_texto(1) = mostrar_mensaje(69, False, MsgBoxStyle.Information, "")
        valores_texto(2) = mostrar_mensaje(70, False, MsgBoxStyle.Information, "")
        valores_texto(3) = mostrar_mensaje(71, False, MsgBoxStyle.Information, "")
        valores_texto(4) = mostrar_mensaje(72, False, MsgBoxStyle.Information, "")
    End Sub

    ''' <summary>
    ''' When Radio_01_texto is checked, the document is generated under the template name and the
    ''' texts are inserted into it. It is then renamed to the real document name. fichero is swapped
    ''' for Plantilla for the generation and restored at the end.
    ''' </summary>
    Private Sub generar_rtf()

        ' The file name and folder are looked up by Id_Form and language through oConn_CAT.
        fichero = get_fichero_rtf(Id_Form, idiomaToInt, oConn_CAT, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, oConn_CAT, "documentos")

        ' fichero_bueno is only assigned and only read under the same Radio_01_texto check.
        Dim fichero_bueno As String
        If Radio_01_texto.Checked = True Then
            fichero_bueno = fichero
            fichero = Plantilla
        End If

        ' montar_xml and genera_rtf use fichero as it stands, so the swap above must come first.
        montar_xml()
        genera_rtf()

        If Radio_01_texto.Checked = True Then
            ' path_completo is the final name and path_fichero the file generated under the
            ' template name. path_relativo omits the extension, which is passed separately.
            Dim path_completo As String = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero_bueno & extension
            Dim path_fichero As String = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & extension
            Dim path_relativo As String = ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero
            Dim campos(0) As String
            Dim textcontrols(0) As TextControl_01
            campos(0) = "mem_texto_rtf_mem"
            textcontrols(0) = TextControl_011
            ' Inserts the content of TextControl_011 into the field mem_texto_rtf_mem of the
            ' generated file.
            Insertar_textos_TXTextControl(campos, textcontrols, path_relativo, TextControl_invisible.TextControl, extension)

            ' File.Move throws when the target already exists, so any older document is deleted
            ' first.
            If File.Exists(path_completo) Then
                Try
                    File.Delete(path_completo)
                Catch ex As Exception

                End Try
            End If
            ' Errors from Delete are swallowed. A failed Move is shown to the user in a message,
            ' since the rename did not happen.
            Try
                File.Move(path_fichero, path_completo)
            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try

            ' fichero is restored whether or not the move succeeded.
            fichero = fichero_bueno
        End If
    End Sub

End Class
