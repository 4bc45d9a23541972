' Lays out and evaluates a side-by-side comparison on the certification form between up to three
' rating columns (the label arrays lbPanel1, lbPanel2 and lbPanel3) and a column of project combo
' boxes, one row per element. Row checkboxes switch a row between an active, bold, black state and
' a greyed, disabled state. Each check or combo change re-runs a row-by-row comparison that sets
' _opcion and Calificacion_simplificada. ColocaLabelsPAnel_viv stacks the labels and sizes the
' panels. The checkbox and combo handlers are attached at run time by the Coloca routines, so
' those must run before the user interacts. The building section repeats the row and checkbox part
' of this pattern with lbPanel4.
#Region "Imports"

Imports System.Drawing.Printing
Imports Proyecto_Basico

Imports CTE

Imports Tipos_proyecto_Obras
Imports Tipos_comunidad_autonoma
Imports Tipos_USO
Imports Tipos_letras

Imports Tipos_zona_climatica

Imports objeto_CEE_Area_Envolvente_e_Instalaciones

#End Region

Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx

    ' seccion visualizacion e instalaciones interiores edificio

#Region "Viviendas"

    ''' <summary>
    ''' Element 0 of lbPanel1 is the column header, so label i lines up with checkbox and name label
    ''' i - 1. The checkbox goes 20 px left of the name label and 4 px below the top of the label's
    ''' row, measured from the top of Panel1_opcion1. A handler is attached on every call, so
    ''' calling this twice makes each change run cambiaCheck_vivienda twice.
    ''' </summary>
    Private Sub ColocaChecksViviendas()
        Dim i As Integer

        For i = 1 To lbPanel1.Length - 1
            With checks_vivienda(i - 1)
                .Top = Panel1_opcion1.Top + lbPanel1(i).Top + 4
                .Left = lbNombreElementos_Viv(i - 1).Left - 20
                .BringToFront()
            End With
            AddHandler checks_vivienda(i - 1).CheckedChanged, AddressOf cambiaCheck_vivienda
        Next
    End Sub

    ''' <summary>
    ''' Each combo's Top is taken from label i's Top shifted up by 68 px (+2, then -70). Only the
    ''' vertical position is set here; the horizontal placement comes from the containing panel.
    ''' </summary>
    Private Sub ColocaCombosViviendas()
        Dim i As Integer

        For i = 1 To lbPanel1.Length - 1
            With combos_vivienda(i - 1)
                .Top = lbPanel1(i).Top + 2 - 70
                AddHandler combos_vivienda(i - 1).SelectedIndexChanged, AddressOf combo_vivienda_SelectedIndexChanged
            End With
        Next i
    End Sub
    ''' <summary>
    ''' Greys out all 13 rows (indices 0 to 12). The label arrays therefore need at least 14
    ''' elements and the checkbox, combo and name arrays at least 13.
    ''' </summary>
    Private Sub InicializaValorChecks_vivienda()
        MuestraOcultaComparacionVivienda(0, False)
        MuestraOcultaComparacionVivienda(1, False)
        MuestraOcultaComparacionVivienda(2, False)
        MuestraOcultaComparacionVivienda(3, False)
        MuestraOcultaComparacionVivienda(4, False)
        MuestraOcultaComparacionVivienda(5, False)
        MuestraOcultaComparacionVivienda(6, False)
        MuestraOcultaComparacionVivienda(7, False)
        MuestraOcultaComparacionVivienda(8, False)
        MuestraOcultaComparacionVivienda(9, False)
        MuestraOcultaComparacionVivienda(10, False)
        MuestraOcultaComparacionVivienda(11, False)
        MuestraOcultaComparacionVivienda(12, False)
    End Sub
    ''' <summary>
    ''' sender is late-bound: Checked and Tag are resolved at run time, and Tag must hold the
    ''' zero-based row index matching the checkbox's position in checks_vivienda. The comparison is
    ''' recomputed after every toggle, so the rating always reflects the current set of checked
    ''' rows.
    ''' </summary>
    Private Sub cambiaCheck_vivienda(ByVal sender As Object, ByVal e As System.EventArgs)
        'si ha cambiado a check vivienda, se valida
        If sender.Checked Then
            MuestraOcultaComparacionVivienda(sender.Tag, True)
        Else
            MuestraOcultaComparacionVivienda(sender.Tag, False)
        End If
        compruebaCondicion_vivienda()
    End Sub
    ''' <summary>
    ''' indice is zero-based for the name labels and combos, but offset by +1 in the three column
    ''' arrays because their element 0 is the header. The new Font is built from lbPanel1's current
    ''' font and applied to all four labels, which keeps the style of the row consistent. When
    ''' greying out, the text colour (240,240,240) is almost invisible on a light background.
    ''' </summary>
    Private Sub MuestraOcultaComparacionVivienda(ByVal indice As Integer, ByVal boolValor As Boolean)
        Dim objFont As Font
        If boolValor Then
            objFont = lbPanel1(indice + 1).Font

            lbPanel1(indice + 1).Enabled = True
            lbPanel2(indice + 1).Enabled = True
            lbPanel3(indice + 1).Enabled = True

            lbNombreElementos_Viv(indice).Enabled = True

            lbPanel1(indice + 1).ForeColor = Color.Black
            lbPanel2(indice + 1).ForeColor = Color.Black
            lbPanel3(indice + 1).ForeColor = Color.Black

            lbNombreElementos_Viv(indice).ForeColor = Color.Black

            lbPanel1(indice + 1).Font = New Font(objFont, FontStyle.Bold)
            lbPanel2(indice + 1).Font = New Font(objFont, FontStyle.Bold)
            lbPanel3(indice + 1).Font = New Font(objFont, FontStyle.Bold)
            lbNombreElementos_Viv(indice).Font = New Font(objFont, FontStyle.Bold)

            ' The combo appears only when its checkbox is visible, so rows whose checkbox is
            ' hidden never get a combo even when activated.
            If checks_vivienda(indice).Visible Then
                combos_vivienda(indice).Visible = True
            End If
        Else
            objFont = lbPanel1(indice + 1).Font

            lbPanel1(indice + 1).Enabled = False
            lbPanel2(indice + 1).Enabled = False
            lbPanel3(indice + 1).Enabled = False

            lbNombreElementos_Viv(indice).Enabled = False
            'oculta los combobox
            combos_vivienda(indice).Visible = False

            lbPanel1(indice + 1).ForeColor = Color.FromArgb(240, 240, 240)
            lbPanel2(indice + 1).ForeColor = Color.FromArgb(240, 240, 240)
            lbPanel3(indice + 1).ForeColor = Color.FromArgb(240, 240, 240)

            lbNombreElementos_Viv(indice).ForeColor = Color.FromArgb(240, 240, 240)
            lbPanel1(indice + 1).Font = New Font(objFont, FontStyle.Regular)
            lbPanel2(indice + 1).Font = New Font(objFont, FontStyle.Regular)
            lbPanel3(indice + 1).Font = New Font(objFont, FontStyle.Regular)
            lbNombreElementos_Viv(indice).Font = New Font(objFont, FontStyle.Regular)

        End If
    End Sub

    ''' <summary>
    ''' Runs the same test for each visible rating column. A column passes when at least one
    ''' visible, checked row matches and none fails; unchecked or hidden rows are ignored. If no row
    ''' is checked, every flag stays False and the result is "E".
    ''' </summary>
    Private Sub compruebaCondicion_vivienda()
        Dim bo1 As Boolean = False ' refrigeracion
        Dim bo2 As Boolean = False ' acs
        Dim bo3 As Boolean = False ' iluminacion
        Dim bo4 As Boolean = False ' clase d
        Dim cadena_calificacion As String
        Dim cadena_certificado As String
        Dim i As Integer

        If Panel1_opcion1.Visible Then
            For i = 1 To lbPanel1.Length - 1

                ' Both texts are lowercased and all spaces are removed before comparing. For
                ' example, "G.N. Todas" becomes "g.n.todas", and a combo showing "G.N. X" becomes
                ' "g.n.x".
                cadena_calificacion = Replace(LCase(lbPanel1(i).Text), " ", "")
                cadena_certificado = Replace(LCase(combos_vivienda(i - 1).Text), " ", "")

                If checks_vivienda(i - 1).Checked And checks_vivienda(i - 1).Visible Then
                    If cadena_calificacion = "todos" Or cadena_calificacion = "todas" Then
                        bo1 = True
                    Else
                        ' A "-" cell fails the column outright and ends the loop, so bo1 stays
                        ' False regardless of earlier matches.
                        If cadena_calificacion = "-" Then
                            bo1 = False
                            Exit For
                        End If

                        If Not cadena_calificacion Is Nothing And Not cadena_certificado Is Nothing Then
                            ' Partial matches come before the exact comparison. A "g.n.todas" cell
                            ' accepts any combo containing "g.n.", so "g.n.todas" against "g.n.x"
                            ' passes. A cell containing "liq/glp" passes when the combo also
                            ' contains "liq/glp".
                            If (cadena_calificacion.IndexOf("g.n.todas") >= 0 And cadena_certificado.IndexOf("g.n.") >= 0) Then
                                bo1 = True
                            ElseIf (cadena_calificacion.IndexOf("liq/glp") >= 0 And cadena_certificado.IndexOf("liq/glp") >= 0) Then
                                bo1 = True

                            ElseIf (cadena_calificacion = cadena_certificado) Then
                                bo1 = True
                            Else
                                'las cadenas son diferentes
                                bo1 = False
                                Exit For
                            End If
                        Else
                            'si alguna cadena es nula
                            bo1 = False
                            Exit For
                        End If
                    End If
                End If
            Next i
        End If

        If Panel1_opcion2.Visible Then
            For i = 1 To lbPanel1.Length - 1

                ' The same test runs against the second column's labels, still pairing them with
                ' the shared combos_vivienda.
                cadena_calificacion = Replace(LCase(lbPanel2(i).Text), " ", "")
                cadena_certificado = Replace(LCase(combos_vivienda(i - 1).Text), " ", "")

                If checks_vivienda(i - 1).Checked And checks_vivienda(i - 1).Visible Then

                    If cadena_calificacion = "todos" Or cadena_calificacion = "todas" Then
                        bo2 = True
                    Else
                        If cadena_calificacion = "-" Then
                            bo2 = False
                            Exit For
                        End If

                        If Not cadena_calificacion Is Nothing And Not cadena_certificado Is Nothing Then

                            If (cadena_calificacion.IndexOf("g.n.todas") >= 0 And cadena_certificado.IndexOf("g.n.") >= 0) Then
                                bo2 = True
                            ElseIf (cadena_calificacion.IndexOf("liq/glp") >= 0 And cadena_certificado.IndexOf("liq/glp") >= 0) Then
                                bo2 = True
                            ElseIf (cadena_calificacion = cadena_certificado) Then
                                bo2 = True
                            Else
                                'las cadenas son diferentes
                                bo2 = False
                                Exit For
                            End If
                        Else
                            'si alguna cadena es nula
                            bo2 = False
                            Exit For
                        End If
                    End If
                End If
            Next i
        End If
        If Panel1_opcion3.Visible Then
            For i = 1 To lbPanel1.Length - 1

                ' The same test runs against the third column, again sharing the one combo column.
                cadena_calificacion = Replace(LCase(lbPanel3(i).Text), " ", "")
                cadena_certificado = Replace(LCase(combos_vivienda(i - 1).Text), " ", "")

                If checks_vivienda(i - 1).Checked And checks_vivienda(i - 1).Visible Then

                    If cadena_calificacion = "todos" Or cadena_calificacion = "todas" Then
                        bo3 = True
                    Else
                        If cadena_calificacion = "-" Then
                            bo3 = False
                            Exit For
                        End If

                        If Not cadena_calificacion Is Nothing And Not cadena_certificado Is Nothing Then

                            If (cadena_calificacion.IndexOf("g.n.todas") >= 0 And cadena_certificado.IndexOf("g.n.") >= 0) Then
                                bo3 = True
                            ElseIf (cadena_calificacion.IndexOf("liq/glp") >= 0 And cadena_certificado.IndexOf("liq/glp") >= 0) Then
                                bo3 = True
                            ElseIf (cadena_calificacion = cadena_certificado) Then
                                bo3 = True
                            Else
                                'las cadenas son diferentes
                                bo3 = False
                                Exit For
                            End If
                        Else
                            'si alguna cadena es nula
                            bo3 = False
                            Exit For
                        End If
                    End If

                End If
            Next i
        End If
        ' When several columns pass, the lowest-numbered one wins. If none pass, _opcion keeps
        ' whatever value it had from an earlier call.
        If bo1 Then
            _opcion = 1 'refrige

        ElseIf bo2 Then
            _opcion = 2 ' acs

        ElseIf bo3 Then
            _opcion = 3 '	iluminacion
        End If
        ' Any single passing column is enough for "D"; otherwise the result is "E".
        If bo1 Or bo2 Or bo3 Then
            Calificacion_simplificada = "D"
        Else
            Calificacion_simplificada = "E"
        End If
    End Sub

    ''' <summary>
    ''' Re-evaluates on every combo selection change. ColocaCombosViviendas also attaches this
    ''' routine to the combos_vivienda elements at run time.
    ''' </summary>
    Private Sub combo_vivienda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_viv_1.SelectedIndexChanged, ccf_viv_3.SelectedIndexChanged, ccf_viv_11.SelectedIndexChanged, ccf_viv_10.SelectedIndexChanged, ccf_viv_9.SelectedIndexChanged, ccf_viv_8.SelectedIndexChanged, ccf_viv_7.SelectedIndexChanged, ccf_viv_6.SelectedIndexChanged, ccf_viv_5.SelectedIndexChanged, ccf_viv_4.SelectedIndexChanged, ccf_viv_2.SelectedIndexChanged, ccf_viv_13.SelectedIndexChanged, ccf_viv_12.SelectedIndexChanged
        compruebaCondicion_vivienda()
    End Sub

    ''' <summary>
    ''' Positions the labels of the panel passed in, then sets which of the three panels are visible
    ''' and how wide they are according to numeroOpciones. Values other than 1 to 3 leave panel
    ''' visibility unchanged.
    ''' </summary>
    Private Sub ColocaLabelsPAnel_viv(ByVal oPanel As Panel, ByVal numeroOpciones As Integer)

        oPanel.Visible = True
        Dim x As Integer = 0
        Dim i, j, k, l As Integer
        Dim topRel, topRel1, topRel2, topRel3, topRel_edificio As Integer

        Select Case LCase(oPanel.Name)
            Case "panel1_opcion1"

                topRel = lb_Panel1_opcion1_titulo.Top + lb_Panel1_opcion1_titulo.Height

                lbPanel1(0).Top = topRel
                For i = 1 To lbPanel1.Length - 1

                    If lbPanel1(i).Text <> "" Then

                        ' Each visible row starts one label height below the previous slot, less 1
                        ' px, so neighbouring borders overlap. A row with empty text adds no
                        ' offset of its own. With 20 px labels, rows 1 and 2 sit 19 px and 38 px
                        ' below the header.
                        topRel = topRel + lbPanel1(i - 1).Height - 1
                        x = x + 1
                        ' Before rows 8 and 11 the 1 px overlap is cancelled, which shifts those
                        ' rows and everything below them down by 1 px.
                        Select Case i
                            Case 8
                                topRel = topRel + 1
                            Case 11
                                topRel = topRel + 1
                        End Select
                        lbPanel1(i).Top = topRel
                        lbPanel1(i).Visible = True
                    Else
                        lbPanel1(i).Visible = False
                    End If
                Next
                ' x counts the non-empty rows of column 1. When all 13 are filled, the three
                ' refrigeration labels are shown and the combo panel grows to 416 px; otherwise a
                ' single refrigeration label is shown and the panel height is 356 px.
                If x = 13 Then
                    refrigViv(False)

                    Panel_combos_proyecto_viv.Height = 416

                Else
                    refrigViv(True)
                    Panel_combos_proyecto_viv.Height = 356

                End If
                Panel1_vivienda.Left = 80
                ' This Left is provisional: the numeroOpciones block below sets
                ' Panel_combos_proyecto_viv.Left again after the panel widths have changed.
                Panel_combos_proyecto_viv.Left = Panel1_opcion1.Left + Panel1_opcion1.Width - 1
                Panel_combos_proyecto_viv.Width = 128

            ' The second and third columns do not count their rows and always use a combo panel
            ' height of 416.
            Case "panel1_opcion2"

                topRel1 = lb_Panel1_opcion2_titulo.Top + lb_Panel1_opcion2_titulo.Height

                lbPanel2(0).Top = topRel1
                For j = 1 To lbPanel2.Length - 1

                    If lbPanel2(j).Text <> "" Then

                        topRel1 = topRel1 + lbPanel2(j - 1).Height - 1
                        Select Case j
                            Case 8
                                topRel1 = topRel1 + 1
                            Case 11
                                topRel1 = topRel1 + 1
                        End Select
                        lbPanel2(j).Top = topRel1
                        lbPanel2(j).Visible = True
                    Else
                        lbPanel2(j).Visible = False
                    End If
                Next

                Panel1_vivienda.Left = 32
                Panel_combos_proyecto_viv.Height = 416
                Panel_combos_proyecto_viv.Left = Panel1_opcion2.Left + Panel1_opcion2.Width - 1
                Panel_combos_proyecto_viv.Width = 128

            Case "panel1_opcion3"

                topRel2 = lb_Panel1_opcion3_titulo.Top + lb_Panel1_opcion3_titulo.Height

                lbPanel3(0).Top = topRel2
                For k = 1 To lbPanel3.Length - 1

                    If lbPanel3(k).Text <> "" Then

                        topRel2 = topRel2 + lbPanel3(k - 1).Height - 1
                        Select Case k
                            Case 8
                                topRel2 = topRel2 + 1
                            Case 11
                                topRel2 = topRel2 + 1
                        End Select
                        lbPanel3(k).Top = topRel2
                        lbPanel3(k).Visible = True
                    Else
                        lbPanel3(k).Visible = False
                    End If
                Next

                Panel1_vivienda.Left = 10
                Panel_combos_proyecto_viv.Height = 416
                Panel_combos_proyecto_viv.Left = Panel1_opcion3.Left + Panel1_opcion3.Width - 1

                Panel_combos_proyecto_viv.Width = 84
        End Select

        ' The title width spans the visible panels, minus 1 px for each shared border: 2 px with
        ' two panels and 4 px with three.
        Select Case numeroOpciones
            Case 1
                lb_Titulo_claseD.Width = 146
                Panel1_opcion2.Visible = False
                Panel1_opcion3.Visible = False
                ' Column 1 is widened to 146 px only when it is the sole visible option; otherwise
                ' it is narrowed to 100 px.
                ancheaPanel1_viv(True)
                Panel1_opcion1.Visible = True
                Panel1_opcion2.Visible = False
                Panel1_opcion3.Visible = False
                ' The combo panel is placed against the right edge of the last visible panel,
                ' overlapping it by 1 px, and the project title below follows that position and
                ' width.
                Panel_combos_proyecto_viv.Left = Panel1_opcion1.Left + Panel1_opcion1.Width - 1

            Case 2
                lb_Titulo_claseD.Width = Panel1_opcion1.Width + Panel1_opcion2.Width - 2

                Panel1_opcion3.Visible = False
                ancheaPanel1_viv(False)
                Panel1_opcion1.Visible = True
                Panel1_opcion2.Visible = True
                Panel1_opcion3.Visible = False
                Panel_combos_proyecto_viv.Left = Panel1_opcion2.Left + Panel1_opcion2.Width - 1


            Case 3
                lb_Titulo_claseD.Width = Panel1_opcion1.Width + Panel1_opcion2.Width + Panel1_opcion3.Width - 4
                ancheaPanel1_viv(False)
                Panel1_opcion1.Visible = True
                Panel1_opcion2.Visible = True
                Panel1_opcion3.Visible = True

                Panel_combos_proyecto_viv.Left = Panel1_opcion3.Left + Panel1_opcion3.Width - 1
        End Select
        lb_Titulo_Proyecto_viv.Left = Panel_combos_proyecto_viv.Left
        lb_Titulo_Proyecto_viv.Width = Panel_combos_proyecto_viv.Width

    End Sub
    ''' <summary>
    ''' With a single option, only the first refrigeration label is shown, and the ACS labels move
    ''' up into the slots of the hidden second and third labels. The first two ACS labels sit 1 px
    ''' lower than those slots.
    ''' </summary>
    Private Sub refrigViv(ByVal UnicaOpcion As Boolean)
        If UnicaOpcion Then
            lb_viv_refrigeracion1.Visible = True
            lb_viv_refrigeracion2.Visible = False
            lb_viv_refrigeracion3.Visible = False
            lb_viv_refrigeracion_titulo.Height = lb_viv_refrigeracion1.Height
            lb_viv_acs1.Top = lb_viv_refrigeracion2.Top + 1
            lb_viv_acs2.Top = lb_viv_refrigeracion3.Top + 1
            lb_viv_acs3.Top = lb_viv_acs2.Top + lb_viv_acs2.Height - 1
            lb_viv_acs_titulo.Top = lb_viv_acs1.Top
        Else
            lb_viv_refrigeracion1.Visible = True
            lb_viv_refrigeracion2.Visible = True
            lb_viv_refrigeracion3.Visible = True
            ' The title spans the three stacked labels minus their two 1 px overlaps. For example,
            ' with 20 px labels the title is 58 px high.
            lb_viv_refrigeracion_titulo.Height = lb_viv_refrigeracion1.Height + lb_viv_refrigeracion2.Height + lb_viv_refrigeracion3.Height - 2
            lb_viv_acs1.Top = lb_viv_refrigeracion3.Top + lb_viv_refrigeracion3.Height
            lb_viv_acs2.Top = lb_viv_acs1.Top + lb_viv_acs1.Height - 1
            lb_viv_acs3.Top = lb_viv_acs2.Top + lb_viv_acs2.Height - 1
            lb_viv_acs_titulo.Top = lb_viv_acs1.Top
        End If


    End Sub
    ''' <summary>
    ''' The header (element 0) and every row of lbPanel1 get the same width as the panel, so the
    ''' cells stay aligned with the panel's edge.
    ''' </summary>
    Private Sub ancheaPanel1_viv(ByVal anchear As Boolean)
        Dim i As Integer = 0
        If anchear Then
            Panel1_opcion1.Width = 146
            lb_Panel1_opcion1_titulo.Width = 146

            For i = 0 To lbPanel1.Length - 1

                lbPanel1(i).Width = 146
            Next
        Else
            Panel1_opcion1.Width = 100
            lb_Panel1_opcion1_titulo.Width = 100

            For i = 0 To lbPanel1.Length - 1

                lbPanel1(i).Width = 100
            Next
        End If
    End Sub
#End Region

#Region "Edificios"

    ''' <summary>
    ''' This mirrors ColocaChecksViviendas for the building rows, using lbPanel4 and
    ''' Panel1_opcion1_edif as the vertical reference. Here too a handler is added on every call.
    ''' </summary>
    Private Sub ColocaChecksEdificios()
        Dim i As Integer

        For i = 1 To lbPanel4.Length - 1

            With checks_edificio(i - 1)
                .Top = Panel1_opcion1_edif.Top + lbPanel4(i).Top + 4
                .Left = lbNombreElementos_Edif(i - 1).Left - 20
                .BringToFront()
            End With
            AddHandler checks_edificio(i - 1).CheckedChanged, AddressOf cambiaCheck_edificio
        Next

    End Sub
    ''' <summary>
    ''' Unlike the dwelling version, only the handlers are attached here; combo positions are left
    ''' as they are. The panel is then brought in front of overlapping controls and shown.
    ''' </summary>
    Private Sub ColocaCombosEdificios()
        Dim i As Integer

        For i = 1 To lbPanel4.Length - 1

            AddHandler combos_edificio(i - 1).SelectedIndexChanged, AddressOf combo_edificio_SelectedIndexChanged
        Next i
        Panel_combos_proyecto_edif.BringToFront()
        Panel_combos_proyecto_edif.Visible = True
    End Sub
    ''' <summary>
    ''' Greys out 16 building rows (indices 0 to 15), so the building arrays need at least that many
    ''' entries.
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
    ''' As in the dwelling handler, Tag must carry the zero-based row index. After the row has been
    ''' shown or hidden, the building comparison is recomputed.
    ''' </summary>
    Private Sub cambiaCheck_edificio(ByVal sender As Object, ByVal e As System.EventArgs)
        'si ha cambiado a check edificio, se valida
        If sender.Checked Then
            MuestraOcultaComparacionEdificio(sender.Tag, True)
        Else
            MuestraOcultaComparacionEdificio(sender.Tag, False)
        End If

        compruebaCondicion_edificio()


    End Sub
#End Region

End Class
