' Drives the building-comparison and Panel 0 parts of the certification form. It stacks the label
' columns of up to three option panels, greys out or highlights each building row, and grades the
' building by comparing each checked row's combo text against the option columns. Grading sets the
' shared fields _opcion and Calificacion_simplificada, which the option checkbox handlers also
' write directly, so whichever of them runs last decides both values. The lbPanel4/5/6 arrays hold
' a header at index 0, so row i of a column pairs with combos_edificio(i - 1) and
' checks_edificio(i - 1). The Panel 0 radio handler adds or removes the certification panels, and
' xml_Panel00 turns the same radio answers into XML fragments taken from the language resources.
#Region " Imports "

Imports System.Xml
Imports OleDb
Imports Tipos_Datos.funciones

Imports Acceso_datos.Transacciones

Imports Idiomas
Imports Tipos_Datos.Idiomas
Imports Constantes_Tipos_Errores = Tipos_Datos.Constantes.Errores

Imports Tipos_Datos.CTE

#End Region

Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx

#Region " Constantes "

#End Region

#Region " Mostrar ocultar combos "


    ''' <summary>
    ''' indice is the zero-based building row used for combos_edificio, checks_edificio and
    ''' lbNombreElementos_Edif, while the option label arrays are read at indice + 1 because their
    ''' index 0 is the header row; for example, indice 0 touches lbPanel4(1), lbPanel5(1),
    ''' lbPanel6(1) and combos_edificio(0). True enables the row in black bold, and False disables
    ''' it, paints it a very light grey (240,240,240) and hides its combo.
    ''' </summary>
    Private Sub MuestraOcultaComparacionEdificio(ByVal indice As Integer, ByVal boolValor As Boolean)

        ' Every new font in both branches is built from lbPanel4's current font, so all four
        ' labels end up with lbPanel4's family and size, whatever their own font was.
        Dim f1 As Font
        If boolValor Then

            f1 = lbPanel4(indice + 1).Font

            lbPanel4(indice + 1).Enabled = True
            lbPanel5(indice + 1).Enabled = True
            lbPanel6(indice + 1).Enabled = True

            'labels de combo de edificio de la clase D
            lbNombreElementos_Edif(indice).Enabled = True


            lbPanel4(indice + 1).ForeColor = Color.Black
            lbPanel5(indice + 1).ForeColor = Color.Black
            lbPanel6(indice + 1).ForeColor = Color.Black

            lbNombreElementos_Edif(indice).ForeColor = Color.Black


            lbPanel4(indice + 1).Font = New Font(f1, FontStyle.Bold)
            lbPanel5(indice + 1).Font = New Font(f1, FontStyle.Bold)
            lbPanel6(indice + 1).Font = New Font(f1, FontStyle.Bold)

            'labels de combo de edificio de la clase D

            lbNombreElementos_Edif(indice).Font = New Font(f1, FontStyle.Bold)

            ' Enabling shows the combo only when its checkbox is already visible, and this method
            ' never changes the checkbox itself; the disable branch hides the combo whatever the
            ' checkbox state.
            If checks_edificio(indice).Visible Then

                combos_edificio(indice).Visible = True

            End If

        Else

            f1 = lbPanel4(indice + 1).Font

            lbPanel4(indice + 1).Enabled = False
            lbPanel5(indice + 1).Enabled = False
            lbPanel6(indice + 1).Enabled = False

            'labels de combo de edificio de la clase D
            lbNombreElementos_Edif(indice).Enabled = False
            combos_edificio(indice).Visible = False

            lbPanel4(indice + 1).ForeColor = Color.FromArgb(&HF0, &HF0, &HF0)
            lbPanel5(indice + 1).ForeColor = Color.FromArgb(&HF0, &HF0, &HF0)
            lbPanel6(indice + 1).ForeColor = Color.FromArgb(&HF0, &HF0, &HF0)

            lbNombreElementos_Edif(indice).ForeColor = Color.FromArgb(&HF0, &HF0, &HF0)

            lbPanel4(indice + 1).Font = New Font(f1, FontStyle.Regular)
            lbPanel5(indice + 1).Font = New Font(f1, FontStyle.Regular)
            lbPanel6(indice + 1).Font = New Font(f1, FontStyle.Regular)

            'labels de combo de edificio de la clase D
            lbNombreElementos_Edif(indice).Font = New Font(f1, FontStyle.Regular)

        End If

    End Sub

    ''' <summary>
    ''' Compruba cuál de las clases de edificio es la seleccioanda.
    ''' se va con la primera que encuetnre
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub compruebaCondicion_edificio()

        ' Each flag starts False and is only set by its own pass, so an option whose panel is
        ' hidden can never be chosen. The three passes are identical except for the label column
        ' they read (lbPanel4, lbPanel5, lbPanel6) and the flag they set.
        Dim cumplida_opcion1 As Boolean = False
        Dim cumplida_opcion2 As Boolean = False
        Dim cumplida_opcion3 As Boolean = False
        Dim cumplida_opcionD As Boolean = False

        Dim txtVivienda, txtProyecto As String
        Dim i1, i2, i3, iD As Integer

        'os voy a hacer falso, y vigilo cuál me hace verdadero a mi. Así
        'jodo la liebre si me cumplen dos cosas, 

        '------------------------------------------
        '  Primera opcion 
        '------------------------------------------
        If Panel1_opcion1_edif.Visible Then

            ' Starts at 1 to skip the header label, and all three passes use lbPanel4.Length as
            ' the bound, so lbPanel5, lbPanel6, combos_edificio and checks_edificio must have at
            ' least as many rows.
            For i1 = 1 To lbPanel4.Length - 1

                ' Both texts are lowercased and stripped of spaces before comparing, so "G.N.
                ' Todas" becomes "g.n.todas" and "Liq / GLP" becomes "liq/glp".
                txtProyecto = Replace(LCase(lbPanel4(i1).Text), " ", "")
                txtVivienda = Replace(LCase(combos_edificio(i1 - 1).Text), " ", "")

                'solo necesito poner que los checkes estén chequeados. Si preguntara por visible, 
                'entonces tengo un problema con las comparaciones entre edificio y combos 
                If checks_edificio(i1 - 1).Checked And checks_edificio(i1 - 1).Visible Then

                    If txtProyecto = "todos" Or txtProyecto = "todas" Then

                        cumplida_opcion1 = True

                    ElseIf txtProyecto = "-" Then 'un no vale

                        ' A rejecting row stops the loop with the flag False, so one mismatch
                        ' overrides any earlier matches, and the option holds only if at least one
                        ' checked row matched and none failed.
                        cumplida_opcion1 = False
                        Exit For

                    ElseIf Not txtProyecto Is Nothing And Not txtVivienda Is Nothing Then

                        If txtProyecto.IndexOf("g.n.todas") >= 0 And txtVivienda.IndexOf("g.n.") >= 0 Then

                            cumplida_opcion1 = True


                        ElseIf txtProyecto.IndexOf("liq/glp") >= 0 And txtVivienda.IndexOf("liq/glp") >= 0 Then

                            cumplida_opcion1 = True

                        ElseIf txtProyecto = txtVivienda Then

                            cumplida_opcion1 = True

                        Else

                            cumplida_opcion1 = False
                            Exit For

                        End If

                    Else

                        ' A missing text on either side counts as a mismatch and ends the pass.
                        cumplida_opcion1 = False
                        Exit For

                    End If

                End If

            Next

        End If

        '------------------------------------------
        '  Segunda opcion 
        '------------------------------------------
        If Panel1_opcion2_edif.Visible Then

            ' Same rules as the first pass, applied to the second option column lbPanel5.
            For i2 = 1 To lbPanel4.Length - 1

                txtProyecto = Replace(LCase(lbPanel5(i2).Text), " ", "")
                txtVivienda = Replace(LCase(combos_edificio(i2 - 1).Text), " ", "")
                If checks_edificio(i2 - 1).Checked And checks_edificio(i2 - 1).Visible Then

                    If txtProyecto = "todos" Or txtProyecto = "todas" Then
                        cumplida_opcion2 = True
                    ElseIf txtProyecto = "-" Then 'un no vale

                        cumplida_opcion2 = False
                        Exit For

                    ElseIf Not txtProyecto Is Nothing And Not txtVivienda Is Nothing Then

                        If txtProyecto.IndexOf("g.n.todas") >= 0 And txtVivienda.IndexOf("g.n.") >= 0 Then

                            cumplida_opcion2 = True

                        ElseIf txtProyecto.IndexOf("liq/glp") >= 0 And txtVivienda.IndexOf("liq/glp") >= 0 Then

                            cumplida_opcion2 = True

                        ElseIf txtProyecto = txtVivienda Then

                            cumplida_opcion2 = True

                        Else

                            cumplida_opcion2 = False
                            Exit For

                        End If

                    Else

                        cumplida_opcion2 = False
                        Exit For

                    End If

                End If

            Next

        End If

        '------------------------------------------
        '  Tercera opcion 
        '------------------------------------------
        If Panel1_opcion3_edif.Visible Then

            ' Same rules again, applied to the third option column lbPanel6.
            For i3 = 1 To lbPanel4.Length - 1

                txtProyecto = Replace(LCase(lbPanel6(i3).Text), " ", "")
                txtVivienda = Replace(LCase(combos_edificio(i3 - 1).Text), " ", "")
                If checks_edificio(i3 - 1).Checked And checks_edificio(i3 - 1).Visible Then

                    If txtProyecto = "todos" Or txtProyecto = "todas" Then

                        cumplida_opcion3 = True

                    ElseIf txtProyecto = "-" Then 'un no vale

                        cumplida_opcion3 = False
                        Exit For

                    ElseIf Not txtProyecto Is Nothing And Not txtVivienda Is Nothing Then

                        If txtProyecto.IndexOf("g.n.todas") >= 0 And txtVivienda.IndexOf("g.n.") >= 0 Then

                            cumplida_opcion3 = True


                        ElseIf txtProyecto.IndexOf("liq/glp") >= 0 And txtVivienda.IndexOf("liq/glp") >= 0 Then

                            cumplida_opcion3 = True

                        ElseIf txtProyecto = txtVivienda Then

                            cumplida_opcion3 = True

                        Else

                            cumplida_opcion3 = False
                            Exit For

                        End If

                    Else

                        cumplida_opcion3 = False
                        Exit For

                    End If

                End If

            Next


        End If

        '------------------------------------------
        '  Falta comprobar ya para saber entonces 
        '  a qué se refiere la CLASE D
        '------------------------------------------
        If cumplida_opcion1 Then
            ' The lowest-numbered satisfied option wins; for example, options 2 and 3 both holding
            ' gives _opcion = 2. When none holds, _opcion keeps whatever value it had before,
            ' while the grade below becomes "E".
            _opcion = 1
        ElseIf cumplida_opcion2 Then
            _opcion = 2
        ElseIf cumplida_opcion3 Then
            _opcion = 3
        End If
        If cumplida_opcion1 Or cumplida_opcion2 Or cumplida_opcion3 Then
            ' Grade "D" needs any one option to hold; otherwise the building is graded "E".
            Calificacion_simplificada = "D"
        Else
            Calificacion_simplificada = "E"
        End If

    End Sub

#End Region

#Region "Cargar Labels dependiendo de la opcion"

    'Hay que cargar todos los valores fijos de los CTE de la clase D en rte, de tal forma que me 
    'sirva después con los diaglos ue tengo con todos esos combos de la clase D.
    Private Sub combo_edificio_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                                                ccf_edif_1.SelectedIndexChanged, _
                                                            ccf_edif_2.SelectedIndexChanged, _
                                                            ccf_edif_3.SelectedIndexChanged, _
                                                            ccf_edif_4.SelectedIndexChanged, _
                                                            ccf_edif_5.SelectedIndexChanged, _
                                                            ccf_edif_6.SelectedIndexChanged, _
                                                            ccf_edif_7.SelectedIndexChanged, _
                                                            ccf_edif_8.SelectedIndexChanged, _
                                                            ccf_edif_9.SelectedIndexChanged, _
                                                            ccf_edif_10.SelectedIndexChanged, _
                                                            ccf_edif_11.SelectedIndexChanged, _
                                                            ccf_edif_12.SelectedIndexChanged, _
                                                            ccf_edif_13.SelectedIndexChanged, _
                                                            ccf_edif_14.SelectedIndexChanged, _
                                                            ccf_edif_15.SelectedIndexChanged, _
                                                            ccf_edif_16.SelectedIndexChanged
        ' All sixteen building combos share this handler, so every selection change recomputes the
        ' option and the grade from the whole grid.
        compruebaCondicion_edificio()
    End Sub

    ''' <summary>
    ''' oPanel must be one of the three option panels, matched by its lowercased name; any other
    ''' panel is only made visible and sized by the numeroOpciones step. Within a column, each
    ''' non-empty label is stacked under the previous array entry with a 1 px overlap (Height - 1),
    ''' plus 1 extra px before rows 10 and 13. Empty labels are hidden but their predecessor's
    ''' height is still added for the next visible one. Example: title bottom at 20 gives the header
    ''' Top 20; with 18 px labels, row 1 is at 37 and row 2 at 54.
    ''' </summary>
    Private Sub ColocaLabelsPAnel_edif(ByVal oPanel As Panel, ByVal numeroOpciones As Integer)

        'Esto lo primero de todo. Visible el panel! Y visibles o no visibles los labels.
        oPanel.Visible = True

        Dim numerolabels As Integer = 0

        Dim i1 As Integer
        Dim i2 As Integer
        Dim i3 As Integer

        Dim TopPActual, LineasAnteriores, AltoAcumulado As Integer


        Dim nombre As String = LCase(oPanel.Name)

        Select Case nombre
            Case "panel1_opcion1_edif"

                TopPActual = lb_Panel1_opcion1_titulo_edif.Top + lb_Panel1_opcion1_titulo_edif.Height
                lbPanel4(0).Top = TopPActual

                For i1 = 1 To lbPanel4.Length - 1

                    If lbPanel4(i1).Text <> "" Then

                        TopPActual += lbPanel4(i1 - 1).Height - 1
                        numerolabels += 1
                        Select Case i1
                            Case 10
                                TopPActual += 1
                            Case 13
                                TopPActual += 1
                        End Select

                        lbPanel4(i1).Top = TopPActual
                        lbPanel4(i1).Visible = True
                    Else

                        lbPanel4(i1).Visible = False

                    End If
                Next i1

                ' Only the first option column counts its labels. Exactly 16 filled rows shows the
                ' three refrigeration labels and a panel height of 428 (370 + 40 + 18); any other
                ' count shows a single refrigeration label and a height of 370.
                If numerolabels = 16 Then
                    refrigEdif(False)
                    Panel_combos_proyecto_edif.Height = 370 + 40 + 18
                Else
                    refrigEdif(True)
                    Panel_combos_proyecto_edif.Height = 370
                End If

                Panel1_edificio.Left = 80
                Panel_combos_proyecto_edif.Width = 128


            Case "panel1_opcion2_edif"

                'arranco puesto que tengo que ponerlo todo
                'justamente debajo del título.
                AltoAcumulado = lb_Panel1_opcion2_titulo_edif.Top + lb_Panel1_opcion2_titulo_edif.Height
                lbPanel5(0).Top = AltoAcumulado

                For i2 = 1 To lbPanel5.Length - 1

                    If lbPanel5(i2).Text <> "" Then

                        AltoAcumulado += lbPanel5(i2 - 1).Height - 1
                        Select Case i2
                            Case 10
                                AltoAcumulado += 1
                            Case 13
                                AltoAcumulado += 1
                        End Select

                        lbPanel5(i2).Top = AltoAcumulado
                        lbPanel5(i2).Visible = True
                    Else

                        lbPanel5(i2).Visible = False

                    End If

                Next i2

                ' The second and third columns always use the tall 428 px combos panel; the three
                ' cases differ only in Panel1_edificio.Left (80, 32, 10) and combos panel width
                ' (128, 128, 84).
                Panel1_edificio.Left = 32
                Panel_combos_proyecto_edif.Height = 370 + 40 + 18
                Panel_combos_proyecto_edif.Width = 128

            Case "panel1_opcion3_edif"

                'arranco puesto que tengo que ponerlo todo
                'justamente debajo del título.
                AltoAcumulado = lb_Panel1_opcion3_titulo_edif.Top + lb_Panel1_opcion3_titulo_edif.Height
                lbPanel6(0).Top = AltoAcumulado

                For i3 = 1 To lbPanel6.Length - 1

                    If lbPanel6(i3).Text <> "" Then

                        AltoAcumulado += lbPanel6(i3 - 1).Height - 1
                        Select Case i3
                            Case 10
                                AltoAcumulado += 1
                            Case 13
                                AltoAcumulado += 1
                        End Select

                        lbPanel6(i3).Top = AltoAcumulado
                        lbPanel6(i3).Visible = True

                    Else

                        lbPanel6(i3).Visible = False

                    End If

                Next i3

                Panel1_edificio.Left = 10
                Panel_combos_proyecto_edif.Height = 370 + 40 + 18
                Panel_combos_proyecto_edif.Width = 84


        End Select

        ' numeroOpciones picks the visible option columns and sizes the class D title to span
        ' them: 146 for one widened column, 244 (two 100 px columns plus 44) for two, 342 for
        ' three. Any other value leaves visibility and title width unchanged.
        Select Case numeroOpciones
            Case 1
                lb_Titulo_claseD_EDIF.Width = 146

                Panel1_opcion2_edif.Visible = False
                Panel1_opcion3_edif.Visible = False
                ' The first column is widened or narrowed before the combos panel's Left is
                ' computed from the last visible column's Left + Width - 1, so the combos panel
                ' sits flush against it with a 1 px overlap.
                ancheaPanel1_edif(True)
                Panel1_opcion1_edif.Visible = True
                Panel1_opcion2_edif.Visible = False
                Panel1_opcion3_edif.Visible = False

                Panel_combos_proyecto_edif.Left = Panel1_opcion1_edif.Left + Panel1_opcion1_edif.Width - 1


            Case 2
                lb_Titulo_claseD_EDIF.Width = 100 * 2 + 44

                Panel1_opcion3_edif.Visible = False
                ancheaPanel1_edif(False)
                Panel1_opcion1_edif.Visible = True
                Panel1_opcion2_edif.Visible = True
                Panel1_opcion3_edif.Visible = False
                Panel_combos_proyecto_edif.Left = Panel1_opcion2_edif.Left + Panel1_opcion2_edif.Width - 1


            Case 3

                lb_Titulo_claseD_EDIF.Width = 342
                ancheaPanel1_edif(False)
                Panel1_opcion1_edif.Visible = True
                Panel1_opcion2_edif.Visible = True
                Panel1_opcion3_edif.Visible = True
                Panel_combos_proyecto_edif.Left = Panel1_opcion3_edif.Left + Panel1_opcion3_edif.Width - 1

        End Select

        ' The project title follows the combos panel, so this must run after its Left and Width
        ' have been set above.
        lb_Titulo_proy_edif.Left = Panel_combos_proyecto_edif.Left
        lb_Titulo_proy_edif.Width = Panel_combos_proyecto_edif.Width

    End Sub

    ''' <summary>
    ''' UnicaOpcion True shows only the first refrigeration label and sizes the refrigeration title
    ''' to it. False shows all three, and the title height is their sum minus 2 for the two 1 px
    ''' overlaps. In both cases the four ACS labels are restacked with 1 px overlaps starting right
    ''' below the last visible refrigeration label, and the ACS title is aligned with the first of
    ''' them.
    ''' </summary>
    Private Sub refrigEdif(ByVal UnicaOpcion As Boolean)

        If UnicaOpcion Then

            lb_edif_refrigeracion1.Visible = True
            lb_edif_refrigeracion2.Visible = False
            lb_edif_refrigeracion3.Visible = False
            lb_edif_refrigeracion_titulo.Height = lb_edif_refrigeracion1.Height
            lb_edif_acs1.Top = lb_edif_refrigeracion1.Top + lb_edif_refrigeracion1.Height
            lb_edif_acs2.Top = lb_edif_acs1.Top + lb_edif_acs1.Height - 1
            lb_edif_acs3.Top = lb_edif_acs2.Top + lb_edif_acs2.Height - 1
            lb_edif_acs4.Top = lb_edif_acs3.Top + lb_edif_acs3.Height - 1
            lb_edif_acs_titulo.Top = lb_edif_acs1.Top

        Else

            lb_edif_refrigeracion1.Visible = True
            lb_edif_refrigeracion2.Visible = True
            lb_edif_refrigeracion3.Visible = True
            lb_edif_refrigeracion_titulo.Height = lb_edif_refrigeracion1.Height + lb_edif_refrigeracion2.Height + lb_edif_refrigeracion3.Height - 2
            lb_edif_acs1.Top = lb_edif_refrigeracion3.Top + lb_edif_refrigeracion3.Height
            lb_edif_acs2.Top = lb_edif_acs1.Top + lb_edif_acs1.Height - 1
            lb_edif_acs3.Top = lb_edif_acs2.Top + lb_edif_acs2.Height - 1
            lb_edif_acs4.Top = lb_edif_acs3.Top + lb_edif_acs3.Height - 1
            lb_edif_acs_titulo.Top = lb_edif_acs1.Top

        End If

    End Sub

    ''' <summary>
    ''' Sets the first option column, its title and every label in lbPanel4, including the header at
    ''' index 0, to 146 px when it is the only column, or to 100 px so that it fits beside the
    ''' others.
    ''' </summary>
    Private Sub ancheaPanel1_edif(ByVal anchear As Boolean)

        Dim i1 As Integer
        If anchear Then
            Panel1_opcion1_edif.Width = 146
            lb_Panel1_opcion1_titulo_edif.Width = 146

            For i1 = 0 To lbPanel4.Length - 1

                lbPanel4(i1).Width = 146

            Next i1

        Else

            Panel1_opcion1_edif.Width = 100
            lb_Panel1_opcion1_titulo_edif.Width = 100

            For i1 = 0 To lbPanel4.Length - 1

                lbPanel4(i1).Width = 100

            Next i1

        End If


    End Sub

#End Region

#Region "-- Métodos Privado --"

#Region " Panel 0 "

    ' Panel 0
    Private Sub Radio_P00_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_01_Si.CheckedChanged

        ' CheckedChanged also fires when Si is cleared, so the Else branch handles the No answer.
        ' The A/B sub-answers are read as they stand now, and this handler runs only when Si
        ' changes.
        If Radio_P00_01_Si.Checked Then

            TPanel_P00_01.mostrar_des()
            TPanel_P00_01.Visible = True

            If Radio_P00_01_Si_B.Checked Then
                ' Only building types 1 to 5 get the simplified panels; any other type shows the
                ' warning and adds no panel. Panel0_simplificada is placed before Panel1 because
                ' Panel1 is given Panel0_simplificada as its second argument.
                Select Case _ProyectoTipoEdificio
                    Case 1, 2, 3, 4, 5

                        Poner_Panel(Panel0_simplificada, Panel_Titulo_seccion_02)
                        Poner_Panel(Panel1, Panel0_simplificada)
                        Control_advertencia_simplificada.Visible = False


                    Case Else

                        Control_advertencia_simplificada.Visible = True

                End Select
            Else
                Quitar_Panel(Panel0_simplificada)
                Quitar_Panel(Panel1)
            End If

            If Radio_P00_01_Si_A.Checked Then
                ' Panel1_bb is placed before Panel1_b for the same reason, since Panel1_b is given
                ' Panel1_bb as its second argument.
                Poner_Panel(Panel1_bb, Panel_Titulo_seccion_02)
                Poner_Panel(Panel1_b, Panel1_bb)
            Else
                Quitar_Panel(Panel1_b)
                Quitar_Panel(Panel1_bb)
            End If
        Else

            ' Answering No hides the description and removes all four certification panels,
            ' whatever sub-option was chosen.
            TPanel_P00_01.ocultar_des()
            TPanel_P00_01.Visible = False

            Quitar_Panel(Panel1)
            Quitar_Panel(Panel1_b)
            Quitar_Panel(Panel1_bb)
            Quitar_Panel(Panel0_simplificada)

        End If

    End Sub

    'Colocando en el xml las respuestas de certificacion para que
    'aparezcan en el informe pertinente. 
    Private Function xml_Panel00() As String

        ' txt_xml starts as Nothing and VB's += string concatenation treats it as empty. With
        ' neither Si nor No checked, the function returns Nothing. Si with neither A nor B checked
        ' yields only the <certificacion> element. Each text comes from the "Textos_xml_LE"
        ' resources in the current language idiomaToInt.
        Dim txt_xml As String
        If Radio_P00_01_Si.Checked Then


            txt_xml += "<certificacion>" & _
                Idiomas.IdiomasUtilidades.leer_arquivo_resx("certificacion_aplicacion_si", idiomaToInt, _
                                "Textos_xml_LE", False) & _
                "</certificacion>"

            If Radio_P00_01_Si_A.Checked Then


                txt_xml += "<texto_certificacion>" & _
                Idiomas.IdiomasUtilidades.leer_arquivo_resx("certificacion_aplicacion_general", idiomaToInt, _
                                "Textos_xml_LE", False) & _
                "</texto_certificacion>"

            ElseIf Radio_P00_01_Si_B.Checked Then


                txt_xml += "<texto_certificacion>" & _
               Idiomas.IdiomasUtilidades.leer_arquivo_resx("certificacion_aplicacion_simplificada", idiomaToInt, _
                               "Textos_xml_LE", False) & _
               "</texto_certificacion>"

            End If

        ElseIf Radio_P00_01_No.Checked Then


            txt_xml += "<certificacion>" & _
                  Idiomas.IdiomasUtilidades.leer_arquivo_resx("certificacion_aplicacion_no", idiomaToInt, _
                                    "Textos_xml_LE", False) & _
                    "</certificacion>"
        End If
        xml_Panel00 = txt_xml
    End Function

#End Region

#End Region

    ''' <summary>
    ''' Modifica el valor del combo que representa al tipo de edificio (ComboBox1)
    ''' </summary>
    ''' <param name="sender">Comobo</param>
    ''' <param name="e">evento «SelectedIndexChanged»</param>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        '«factoría» para estado de combo1 (hace que se cargen lso demás)
        Select Case ComboBox1.SelectedIndex
            ' Index 0 maps to 0, index 1 to 1, and any other index, including -1 for no selection,
            ' maps to 2. The table then reloads with the current Num_tabla and Compacidad.
            Case 0 : Tipo_edif = 0
            Case 1 : Tipo_edif = 1
            Case Else : Tipo_edif = 2
        End Select
        Call cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
    End Sub


    ''' <summary>
    ''' Modifica el valor del combo que representa el número de la tabla (ComboBox2)
    ''' </summary>
    ''' <param name="sender">El combo</param>
    ''' <param name="e">El evento lanzado</param>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        '«factoría» para estado de combo2 (hace que se cargen lso demás)
        Select Case ComboBox2.SelectedIndex
            ' Indexes 0 to 5 map to tables 1 to 6, and any other index, including -1, falls back
            ' to table 1 before the reload.
            Case 0 : Num_tabla = 1
            Case 1 : Num_tabla = 2
            Case 2 : Num_tabla = 3
            Case 3 : Num_tabla = 4
            Case 4 : Num_tabla = 5
            Case 5 : Num_tabla = 6
            Case Else : Num_tabla = 1
        End Select
        Call cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
    End Sub

    ''' <summary>
    ''' Modifica el valor del combo que representa la compacidad (ComboBox3)
    ''' </summary>
    ''' <param name="sender">El combo</param>
    ''' <param name="e">El evento lanzado</param>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        '«factoría» para estado de combo3 (hace que se cargen lso demás)
        Select Case ComboBox3.SelectedIndex
            ' Index 0 maps to -1 and index 1 to 0. Any other index keeps the previous Compacidad,
            ' but the table is still reloaded.
            Case 0 : Compacidad = -1
            Case 1 : Compacidad = 0
        End Select
        Call cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
    End Sub

    ''' <summary>
    ''' Maneja la interacción de los checkboxes de la vivienda para seleccionar clase D
    ''' </summary>
    ''' <param name="sender">El checkbutton que ha lanzado el evento</param>
    ''' <param name="e">El evento lanzado</param>
    Private Sub ck_panel1_viv_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_panel1_viv.CheckedChanged, ck_panel2_viv.CheckStateChanged, ck_panel3_viv.CheckStateChanged
        ' sender is used late-bound. Checking one box clears the other two, and each cleared box
        ' raises this handler again through its Else branch, resetting _opcion to 0 and the grade
        ' to "E". Setting _opcion and "D" after the clears is what makes the final values stick.
        ' Clearing a box, or any change while Panel1_vivienda is hidden, leaves _opcion 0 and
        ' grade "E".
        If sender.Checked And Panel1_vivienda.Visible Then
            Select Case sender.name
                Case "ck_panel1_viv"
                    ck_panel2_viv.Checked = False
                    ck_panel3_viv.Checked = False
                    _opcion = 1
                    Calificacion_simplificada = "D"
                Case "ck_panel2_viv"
                    ck_panel1_viv.Checked = False
                    ck_panel3_viv.Checked = False
                    _opcion = 2
                    Calificacion_simplificada = "D"
                Case "ck_panel3_viv"
                    ck_panel2_viv.Checked = False
                    ck_panel1_viv.Checked = False
                    _opcion = 3
                    Calificacion_simplificada = "D"
            End Select
        Else
            _opcion = 0
            Calificacion_simplificada = "E"
        End If

    End Sub

    ''' <summary>
    ''' Maneja la interacción de los checkboxes del edficifio para seleccionar calificacion clase D
    ''' </summary>
    ''' <param name="sender">El checkbutton que ha lanzado el evento</param>
    ''' <param name="e">El evento lanzado</param>
    Private Sub ck_panel1_edif_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ck_panel1_edif.CheckedChanged, ck_panel2_edif.CheckedChanged, ck_panel3_edif.CheckedChanged
        ' Same exclusive-choice logic for the building options, guarded by Panel1_edificio being
        ' visible. It writes _opcion and the grade directly, so it overrides, or is overridden by,
        ' whichever of compruebaCondicion_edificio and this handler runs last.
        If sender.Checked And Panel1_edificio.Visible Then
            Select Case sender.name
                Case "ck_panel1_edif"
                    ck_panel2_edif.Checked = False
                    ck_panel3_edif.Checked = False
                    _opcion = 1
                    Calificacion_simplificada = "D"
                Case "ck_panel2_edif"
                    ck_panel1_edif.Checked = False
                    ck_panel3_edif.Checked = False
                    _opcion = 2
                    Calificacion_simplificada = "D"
                Case "ck_panel3_edif"
                    ck_panel2_edif.Checked = False
                    ck_panel1_edif.Checked = False
                    _opcion = 3
                    Calificacion_simplificada = "D"
            End Select
        Else
            _opcion = 0
            Calificacion_simplificada = "E"
        End If
    End Sub

End Class
