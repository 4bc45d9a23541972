' Lays out the form's comparison panels and works out a rating from them. The label columns of up
' to three options are stacked and sized, and per-row checkboxes and combos choose which rows take
' part. Checking a row enables it and makes it bold through MuestraOcultaComparacionEdificio. Any
' check or combo change reruns compruebaCondicion_edificio, which matches each combo's text
' against the visible option columns and sets _opcion and Calificacion_simplificada. Row fonts are
' counted in _fuentesFilas so that a replaced font is disposed once no label uses it.
Imports acceso_datos.Tablas
Imports acceso_datos.TiposDatos
Imports proyecto_basico.funciones
Imports proyecto_basico.forms_comunes
Imports proyecto_basico.controles
Imports formulario_resx.Controles
Imports System.Windows.Forms
Partial Public Class frm_LE_Certificacion_Edificio_Terminado
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Stacks the labels of one option column under its title and hides the empty ones, then sizes
    ''' the combo panel beside it. The second Select applies the number of visible options and
    ''' overrides the combo panel's Left set in the first. A panel whose name matches none of the
    ''' three cases is only made visible.
    ''' </summary>
    Private Sub ColocaLabelsPAnel_viv(ByVal oPanel As Panel, ByVal numeroOpciones As Integer)
        ' salto counts the labels from index 1 that have text, and only the panel1_opcion1 case
        ' uses it.
        Dim salto As Integer = 0 'salto de linea
        With oPanel
            .Visible = True
            Dim arriba, i As Integer
            Select Case LCase(.Name)
                Case "panel1_opcion1"
                    ' Worked example: a title with Top 20 and Height 30 puts label 0 at 50. With
                    ' labels 17 high, label 1 goes to 66 and label 2 to 82, so each label overlaps
                    ' the one above by one pixel.
                    arriba = lb_Panel1_opcion1_titulo.Top + lb_Panel1_opcion1_titulo.Height
                    lbPanel1(0).Top = arriba
                    For i = 1 To lbPanel1.Length - 1
                        If lbPanel1(i).Text <> "" Then
                            ' arriba only advances at visible labels, so a hidden label leaves no
                            ' gap. The step uses the height of label i-1 whether or not that label
                            ' is shown.
                            arriba = arriba + lbPanel1(i - 1).Height - 1
                            salto = salto + 1
                            Select Case i
                                ' Rows 8 and 11 get one extra pixel, so the one-pixel overlap is
                                ' dropped at those two boundaries.
                                Case 8
                                    arriba += 1
                                Case 11
                                    arriba += 1
                            End Select
                            lbPanel1(i).Top = arriba
                            lbPanel1(i).Visible = True
                        Else
                            lbPanel1(i).Visible = False
                        End If
                    Next
                    ' All three refrigeration rows are shown and the combo panel is made 416 high
                    ' only when exactly 13 labels after the first have text. Otherwise
                    ' refrigViv(True) collapses them to one row and the panel is 356 high.
                    If salto = 13 Then
                        refrigViv(False)
                        Panel_combos_proyecto_viv.Height = 416
                    Else
                        refrigViv(True)
                        Panel_combos_proyecto_viv.Height = 356
                    End If
                    Me.Panel1_vivienda.Left = 80
                    Me.Panel_combos_proyecto_viv.Left = Me.Panel1_opcion1.Left + Me.Panel1_opcion1.Width - 1
                    Me.Panel_combos_proyecto_viv.Width = 128
                ' Same stacking as option 1 but without the salto count, so the refrigeration rows
                ' keep their last layout and the combo panel is always 416 high.
                Case "panel1_opcion2"
                    arriba = lb_Panel1_opcion2_titulo.Top + lb_Panel1_opcion2_titulo.Height
                    lbPanel2(0).Top = arriba
                    For i = 1 To lbPanel2.Length - 1
                        If lbPanel2(i).Text <> "" Then
                            arriba = arriba + lbPanel2(i - 1).Height - 1
                            Select Case i
                                Case 8
                                    arriba += 1
                                Case 11
                                    arriba += 1
                            End Select
                            lbPanel2(i).Top = arriba
                            lbPanel2(i).Visible = True
                        Else
                            lbPanel2(i).Visible = False
                        End If
                    Next
                    Me.Panel1_vivienda.Left = 32
                    Me.Panel_combos_proyecto_viv.Height = 416
                    Me.Panel_combos_proyecto_viv.Left = Me.Panel1_opcion2.Left + Me.Panel1_opcion2.Width - 1
                    Me.Panel_combos_proyecto_viv.Width = 128
                ' Same stacking again; here the combo panel is narrowed to 84 instead of 128.
                Case "panel1_opcion3"
                    arriba = lb_Panel1_opcion3_titulo.Top + lb_Panel1_opcion3_titulo.Height
                    lbPanel3(0).Top = arriba
                    For i = 1 To lbPanel3.Length - 1
                        If lbPanel3(i).Text <> "" Then
                            arriba = arriba + lbPanel3(i - 1).Height - 1
                            Select Case i
                                Case 8
                                    arriba += 1
                                Case 11
                                    arriba += 1
                            End Select
                            lbPanel3(i).Top = arriba
                            lbPanel3(i).Visible = True
                        Else
                            lbPanel3(i).Visible = False
                        End If
                    Next
                    Me.Panel1_vivienda.Left = 10
                    Me.Panel_combos_proyecto_viv.Height = 416
                    Me.Panel_combos_proyecto_viv.Left = Me.Panel1_opcion3.Left + Me.Panel1_opcion3.Width - 1
                    Me.Panel_combos_proyecto_viv.Width = 84
            End Select
        End With
        'Colocar caracteristica opcion1
        Select Case numeroOpciones
            ' The class title is 146 wide for one option, otherwise the sum of the visible panels'
            ' widths less 2 or 4. In cases 2 and 3 it reads panel 1's width before
            ' ancheaPanel1_viv resizes it in this call.
            Case 1
                lb_Titulo_claseD.Width = 146
                Panel1_opcion2.Visible = False
                Panel1_opcion3.Visible = False
                ' With one option, panel 1 and its labels are widened to 146; with two or three
                ' they are narrowed to 100.
                ancheaPanel1_viv(True)
                Panel1_opcion1.Visible = True
                Panel1_opcion2.Visible = False
                Panel1_opcion3.Visible = False
                ' Anchors the combo panel one pixel over the right edge of the last visible option
                ' panel.
                Me.Panel_combos_proyecto_viv.Left = Me.Panel1_opcion1.Left + Me.Panel1_opcion1.Width - 1
            Case 2
                lb_Titulo_claseD.Width = Panel1_opcion1.Width + Panel1_opcion2.Width - 2
                Panel1_opcion3.Visible = False
                ancheaPanel1_viv(False)
                Panel1_opcion1.Visible = True
                Panel1_opcion2.Visible = True
                Panel1_opcion3.Visible = False
                Me.Panel_combos_proyecto_viv.Left = Me.Panel1_opcion2.Left + Me.Panel1_opcion2.Width - 1
            Case 3
                lb_Titulo_claseD.Width = Panel1_opcion1.Width + Panel1_opcion2.Width + Panel1_opcion3.Width - 4
                ancheaPanel1_viv(False)
                Panel1_opcion1.Visible = True
                Panel1_opcion2.Visible = True
                Panel1_opcion3.Visible = True
                Me.Panel_combos_proyecto_viv.Left = Me.Panel1_opcion3.Left + Me.Panel1_opcion3.Width - 1
        End Select
        ' Keeps the project title directly above the combo panel, at whatever Left and Width the
        ' chosen case gave it.
        Me.lb_Titulo_Proyecto_viv.Left = Me.Panel_combos_proyecto_viv.Left
        Me.lb_Titulo_Proyecto_viv.Width = Me.Panel_combos_proyecto_viv.Width
    End Sub
    ''' <summary>
    ''' True shows a single refrigeration row and pulls the ACS rows up into the freed slots. False
    ''' shows all three rows and stacks the ACS rows below the third, each overlapping the previous
    ''' one by one pixel.
    ''' </summary>
    Private Sub refrigViv(ByVal UnicaOpcion As Boolean)
        If UnicaOpcion Then
            Me.lb_viv_refrigeracion1.Visible = True
            Me.lb_viv_refrigeracion2.Visible = False
            Me.lb_viv_refrigeracion3.Visible = False
            Me.lb_viv_refrigeracion_titulo.Height = Me.lb_viv_refrigeracion1.Height
            ' Targets are read from the Top of the now hidden refrigeration rows 2 and 3, so those
            ' labels must already sit where the ACS rows should go.
            Me.lb_viv_acs1.Top = Me.lb_viv_refrigeracion2.Top + 1
            Me.lb_viv_acs2.Top = Me.lb_viv_refrigeracion3.Top + 1
            Me.lb_viv_acs3.Top = Me.lb_viv_acs2.Top + Me.lb_viv_acs2.Height - 1
            Me.lb_viv_acs_titulo.Top = Me.lb_viv_acs1.Top
        Else
            Me.lb_viv_refrigeracion1.Visible = True
            Me.lb_viv_refrigeracion2.Visible = True
            Me.lb_viv_refrigeracion3.Visible = True
            ' Three row heights less two pixels, which accounts for the two one-pixel overlaps
            ' between them.
            Me.lb_viv_refrigeracion_titulo.Height = Me.lb_viv_refrigeracion1.Height + Me.lb_viv_refrigeracion2.Height + lb_viv_refrigeracion3.Height - 2
            Me.lb_viv_acs1.Top = Me.lb_viv_refrigeracion3.Top + Me.lb_viv_refrigeracion3.Height
            Me.lb_viv_acs2.Top = Me.lb_viv_acs1.Top + Me.lb_viv_acs1.Height - 1
            Me.lb_viv_acs3.Top = Me.lb_viv_acs2.Top + Me.lb_viv_acs2.Height - 1
            ' Only the ACS title's Top follows acs1; its height is left unchanged in both
            ' branches.
            Me.lb_viv_acs_titulo.Top = Me.lb_viv_acs1.Top
        End If
    End Sub
    ''' <summary>
    ''' Panel 1, its title and every label in lbPanel1 are given one width, 146 or 100, together so
    ''' the column stays aligned.
    ''' </summary>
    Private Sub ancheaPanel1_viv(ByVal anchear As Boolean)
        Dim i As Integer = 0
        If anchear Then
            Me.Panel1_opcion1.Width = 146
            Me.lb_Panel1_opcion1_titulo.Width = 146
            For i = 0 To lbPanel1.Length - 1
                lbPanel1(i).Width = 146
            Next
        Else
            Me.Panel1_opcion1.Width = 100
            Me.lb_Panel1_opcion1_titulo.Width = 100
            For i = 0 To lbPanel1.Length - 1
                lbPanel1(i).Width = 100
            Next
        End If
    End Sub

    ''' <summary>
    ''' Entry 0 of lbPanel4 is the header, so label i pairs with checkbox i-1 and name label i-1.
    ''' Each check sits 4 pixels below its row's top in form coordinates and 20 pixels left of its
    ''' name label. Every call adds another CheckedChanged subscription per checkbox.
    ''' </summary>
    Private Sub ColocaChecksEdificios()
        Dim i As Integer
        For i = 1 To lbPanel4.Length - 1
            Me.checks_edificio(i - 1).Top = Me.Panel1_opcion1_edif.Top + lbPanel4(i).Top + 4
            Me.checks_edificio(i - 1).Left = Me.lbNombreElementos_Edif(i - 1).Left - 20
            Me.checks_edificio(i - 1).BringToFront()
            AddHandler checks_edificio(i - 1).CheckedChanged, AddressOf cambiaCheck_edificio
        Next
    End Sub
    ''' <summary>
    ''' Only wires SelectedIndexChanged for the combos and brings their panel to the front. Every
    ''' call adds another subscription per combo.
    ''' </summary>
    Private Sub ColocaCombosEdificios()
        Dim i As Integer
        For i = 1 To lbPanel4.Length - 1
            AddHandler combos_edificio(i - 1).SelectedIndexChanged, AddressOf combo_edificio_SelectedIndexChanged
        Next
        Me.Panel_combos_proyecto_edif.BringToFront()
        Me.Panel_combos_proyecto_edif.Visible = True
    End Sub
    ''' <summary>
    ''' Greys out rows 0 to 15 and hides their combos. lbPanel4, 5 and 6 therefore need at least 17
    ''' entries, and the name label and combo arrays at least 16.
    ''' </summary>
    Private Sub InicializaValorChecks_edificios()
        MuestraOcultaComparacionEdificio(0, False)
        MuestraOcultaComparacionEdificio(1, False)
        MuestraOcultaComparacionEdificio(2, False)
        MuestraOcultaComparacionEdificio(3, False)
        MuestraOcultaComparacionEdificio(4, False)
        MuestraOcultaComparacionEdificio(5, False)
        MuestraOcultaComparacionEdificio(6, False)
        MuestraOcultaComparacionEdificio(7, False)
        MuestraOcultaComparacionEdificio(8, False)
        MuestraOcultaComparacionEdificio(9, False)
        MuestraOcultaComparacionEdificio(10, False)
        MuestraOcultaComparacionEdificio(11, False)
        MuestraOcultaComparacionEdificio(12, False)
        MuestraOcultaComparacionEdificio(13, False)
        MuestraOcultaComparacionEdificio(14, False)
        MuestraOcultaComparacionEdificio(15, False)
    End Sub
    ''' <summary>
    ''' sender is late-bound: it must expose Checked, and its Tag must convert to the zero-based row
    ''' index passed on. The rating is recomputed after every toggle.
    ''' </summary>
    Private Sub cambiaCheck_edificio(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.Checked Then
            MuestraOcultaComparacionEdificio(sender.Tag, True)
        Else
            MuestraOcultaComparacionEdificio(sender.Tag, False)
        End If
        compruebaCondicion_edificio()
    End Sub

    ''' <summary>
    ''' Fonts built for the rows, one entry per label that uses them.
    ''' </summary>
    Private _fuentesFilas As New System.Collections.Generic.List(Of Font)

    ''' <summary>
    ''' Gives a label a font and disposes the label's previous font once it was tracked here and no
    ''' other label still holds it. Fonts never added to the list, such as designer or inherited
    ''' ones, are never disposed here.
    ''' </summary>
    Private Sub AsignaFuente(ByVal etiqueta As Control, ByVal fuente As Font)
        Dim anterior As Font = etiqueta.Font
        etiqueta.Font = fuente
        ' Fonts are compared by reference: Font.Equals matches any font of the same name, size
        ' and style, such as the ambient font the form and its combos still use.
        If etiqueta.Font IsNot fuente Then Return
        ' The list keeps one entry per label using a font, so a font shared by four labels appears
        ' four times.
        _fuentesFilas.Add(fuente)
        ' Worked example: a bold row holds font F on its four labels, which gives four entries.
        ' Hiding the row assigns R, and the first label removes one F, leaving three, with no
        ' dispose. At the fourth label the last F is removed and F is disposed.
        Dim i As Integer = _fuentesFilas.FindIndex(Function(x) x Is anterior)
        If i > -1 Then
            _fuentesFilas.RemoveAt(i)
            If Not _fuentesFilas.Exists(Function(x) x Is anterior) Then anterior.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' indice is a zero-based row. lbPanel4, 5 and 6 are read at indice + 1 because their entry 0
    ''' is the header; the name labels, checks and combos use indice directly.
    ''' </summary>
    Private Sub MuestraOcultaComparacionEdificio(ByVal indice As Integer, ByVal boolValor As Boolean)
        ' The row's current font is read first, and the new Font is built from its family and size
        ' before AsignaFuente can dispose it.
        Dim lbFont As Font = Me.lbPanel4(indice + 1).Font
        If boolValor Then
            Me.lbPanel4(indice + 1).Enabled = True
            Me.lbPanel5(indice + 1).Enabled = True
            Me.lbPanel6(indice + 1).Enabled = True
            Me.lbNombreElementos_Edif(indice).Enabled = True
            ' A row whose checkbox is hidden keeps its combo hidden even when enabled.
            If Me.checks_edificio(indice).Visible = True Then
                Me.combos_edificio(indice).Visible = True
            End If
            Me.lbPanel4(indice + 1).ForeColor = Color.Black
            Me.lbPanel5(indice + 1).ForeColor = Color.Black
            Me.lbPanel6(indice + 1).ForeColor = Color.Black
            Me.lbNombreElementos_Edif(indice).ForeColor = Color.Black
            ' One font instance is shared by the row's four labels, so AsignaFuente records it
            ' four times.
            Dim fuenteFila As New Font(lbFont, FontStyle.Bold)
            AsignaFuente(Me.lbPanel4(indice + 1), fuenteFila)
            AsignaFuente(Me.lbPanel5(indice + 1), fuenteFila)
            AsignaFuente(Me.lbPanel6(indice + 1), fuenteFila)
            AsignaFuente(Me.lbNombreElementos_Edif(indice), fuenteFila)
        Else
            Me.lbPanel4(indice + 1).Enabled = False
            Me.lbPanel5(indice + 1).Enabled = False
            Me.lbPanel6(indice + 1).Enabled = False
            Me.lbNombreElementos_Edif(indice).Enabled = False
            Me.combos_edificio(indice).Visible = False
            ' Disabled rows are drawn in a near-white grey, so they nearly vanish.
            Me.lbPanel4(indice + 1).ForeColor = Color.FromArgb(240, 240, 240)
            Me.lbPanel5(indice + 1).ForeColor = Color.FromArgb(240, 240, 240)
            Me.lbPanel6(indice + 1).ForeColor = Color.FromArgb(240, 240, 240)
            Me.lbNombreElementos_Edif(indice).ForeColor = Color.FromArgb(240, 240, 240)
            Dim fuenteFila As New Font(lbFont, FontStyle.Regular)
            AsignaFuente(Me.lbPanel4(indice + 1), fuenteFila)
            AsignaFuente(Me.lbPanel5(indice + 1), fuenteFila)
            AsignaFuente(Me.lbPanel6(indice + 1), fuenteFila)
            AsignaFuente(Me.lbNombreElementos_Edif(indice), fuenteFila)
        End If
    End Sub
    ''' <summary>
    ''' For each visible option column, walks the rows whose checkbox is both checked and visible
    ''' and compares the column's text with that row's combo text. A failing row ends that column's
    ''' loop with False. A column succeeds only if at least one row was compared and none failed.
    ''' </summary>
    Private Sub compruebaCondicion_edificio()
        Dim condicionD_edif As Boolean = False
        Dim condicionD_edif2 As Boolean = False
        Dim condicionD_edif3 As Boolean = False
        Dim condicionD_edif4 As Boolean = False
        Dim comboText, labelText As String
        Dim i_edif, j_edif, k_edif, l_edif, m_edif As Integer
        If Me.Panel1_opcion1_edif.Visible Then
            For i_edif = 1 To lbPanel4.Length - 1
                ' As named, comboText holds the option column's label text and labelText the
                ' combo's text, both lowercased with spaces removed; for example "G.N. Todas"
                ' becomes "g.n.todas".
                comboText = Replace(LCase(lbPanel4(i_edif).Text), " ", "")
                labelText = Replace(LCase(combos_edificio(i_edif - 1).Text), " ", "")
                If checks_edificio(i_edif - 1).Checked And checks_edificio(i_edif - 1).Visible Then 'hago la comparacion
                    If (comboText = "todos") Or (comboText = "todas") Then 'si en el texto pone todos....
                        condicionD_edif = True
                    Else
                        If Not (comboText = "-") Then
                            ' Strings.Replace gives Nothing for an empty input, so an empty column
                            ' label or empty combo text fails the row here.
                            If Not (comboText Is Nothing) And Not (labelText Is Nothing) Then
                                ' A column text containing "g.n.todas" accepts any combo text
                                ' containing "g.n.", and "liq/glp" on both sides also matches.
                                ' Anything else needs identical normalized text: "g.n.todas"
                                ' against "g.n.x" matches, while "abc" against "abd" fails.
                                If (comboText.IndexOf("g.n.todas") >= 0) And (labelText.IndexOf("g.n.") >= 0) Then
                                    condicionD_edif = True
                                ElseIf (comboText.IndexOf("liq/glp") >= 0) And (labelText.IndexOf("liq/glp") >= 0) Then
                                    condicionD_edif = True
                                ElseIf comboText = labelText Then
                                    condicionD_edif = True
                                Else
                                    condicionD_edif = False : Exit For
                                End If
                            Else
                                condicionD_edif = False : Exit For
                            End If
                        Else
                            condicionD_edif = False : Exit For
                        End If
                    End If
                Else 'no hago la comparacion y sigo, miro el siguiente
                End If
            Next
        End If
        ' Same test against lbPanel5. The loop is bounded by lbPanel4.Length, so lbPanel5 needs at
        ' least as many entries.
        If Me.Panel1_opcion2_edif.Visible Then
            For j_edif = 1 To lbPanel4.Length - 1
                comboText = Replace(LCase(lbPanel5(j_edif).Text), " ", "")
                labelText = Replace(LCase(combos_edificio(j_edif - 1).Text), " ", "")
                If checks_edificio(j_edif - 1).Checked And checks_edificio(j_edif - 1).Visible Then 'hago la comparacion
                    If (comboText = "todos") Or (comboText = "todas") Then 'si en el texto pone todos....
                        condicionD_edif2 = True
                    Else
                        If Not (comboText = "-") Then
                            If Not (comboText Is Nothing) And Not (labelText Is Nothing) Then
                                If (comboText.IndexOf("g.n.todas") >= 0) And (labelText.IndexOf("g.n.") >= 0) Then
                                    condicionD_edif2 = True
                                ElseIf (comboText.IndexOf("liq/glp") >= 0) And (labelText.IndexOf("liq/glp") >= 0) Then
                                    condicionD_edif2 = True
                                ElseIf comboText = labelText Then
                                    condicionD_edif2 = True
                                Else
                                    condicionD_edif2 = False : Exit For
                                End If
                            Else
                                condicionD_edif2 = False : Exit For
                            End If
                        Else
                            condicionD_edif2 = False : Exit For
                        End If
                    End If
                Else 'no hago la comparacion y sigo, miro el siguiente
                End If
            Next
        End If
        ' Same test against lbPanel6, also bounded by lbPanel4.Length.
        If Me.Panel1_opcion3_edif.Visible Then
            For k_edif = 1 To lbPanel4.Length - 1
                comboText = Replace(LCase(lbPanel6(k_edif).Text), " ", "")
                labelText = Replace(LCase(combos_edificio(k_edif - 1).Text), " ", "")
                If checks_edificio(k_edif - 1).Checked And checks_edificio(k_edif - 1).Visible Then 'hago la comparacion
                    If (comboText = "todos") Or (comboText = "todas") Then 'si en el texto pone todos....
                        condicionD_edif3 = True
                    Else
                        If Not (comboText = "-") Then
                            If Not (comboText Is Nothing) And Not (labelText Is Nothing) Then
                                If (comboText.IndexOf("g.n.todas") >= 0) And (labelText.IndexOf("g.n.") >= 0) Then
                                    condicionD_edif3 = True
                                ElseIf (comboText.IndexOf("liq/glp") >= 0) And (labelText.IndexOf("liq/glp") >= 0) Then
                                    condicionD_edif3 = True
                                ElseIf comboText = labelText Then
                                    condicionD_edif3 = True
                                Else
                                    condicionD_edif3 = False : Exit For
                                End If
                            Else
                                condicionD_edif3 = False : Exit For
                            End If
                        Else
                            condicionD_edif3 = False : Exit For
                        End If
                    End If
                Else 'no hago la comparacion y sigo, miro el siguiente
                End If
            Next
        End If
        'fin primer combo
        If condicionD_edif Then
            ' _opcion takes the first successful column in the order 1, 2, 3; if none succeeds it
            ' keeps its previous value.
            _opcion = 1
        ElseIf condicionD_edif2 Then
            _opcion = 2
        ElseIf condicionD_edif3 Then
            _opcion = 3
        End If
        ' Any successful column gives "D". None gives "E", which includes the case where no row is
        ' checked.
        If condicionD_edif Or condicionD_edif2 Or condicionD_edif3 Then
            Me.Calificacion_simplificada = "D"
        Else
            Me.Calificacion_simplificada = "E"
        End If
    End Sub

    ''' <summary>
    ''' Rechecks the rating whenever any of the sixteen ccf_edif combos changes selection.
    ''' </summary>
    Private Sub combo_edificio_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_edif_10.SelectedIndexChanged, ccf_edif_9.SelectedIndexChanged, ccf_edif_8.SelectedIndexChanged, ccf_edif_7.SelectedIndexChanged, ccf_edif_6.SelectedIndexChanged, ccf_edif_5.SelectedIndexChanged, ccf_edif_4.SelectedIndexChanged, ccf_edif_3.SelectedIndexChanged, ccf_edif_2.SelectedIndexChanged, ccf_edif_1.SelectedIndexChanged, ccf_edif_13.SelectedIndexChanged, ccf_edif_12.SelectedIndexChanged, ccf_edif_11.SelectedIndexChanged, ccf_edif_16.SelectedIndexChanged, ccf_edif_15.SelectedIndexChanged, ccf_edif_14.SelectedIndexChanged
        compruebaCondicion_edificio()
    End Sub
End Class
