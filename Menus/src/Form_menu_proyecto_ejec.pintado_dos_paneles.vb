' Partial form code for the execution-project menu: it draws markers for links on collapsed menu
' panels, keeps one link label highlighted as the current selection, and shows, hides or greys out
' parts of the menu. Each repaint of the form reloads the valor of every lista_links entry from
' the estados table through carga_valor_links. Each collapsed panel's Paint passes the indexes of
' the entries that belong to it to pinta_cuadrado. selecciona_etiqueta finds a control by name
' anywhere in the form's control tree and hands it to eventoSeleccionarLink, which moves the
' highlight stored in lklabel_actual. visualizar_controles_colexio and Activar_Seccions_HS change
' the visibility, size and enabled state of specific panels and links.
Imports Tipos_de_datos
Imports Menus.funciones_menus
Partial Public Class Form_menu_proyecto_ejec
    Inherits formulario_resx.form_resx

    Public Delegate Sub lanza_eventoEventHandler(ByVal a As String)

    ''' <summary>
    ''' Shared Paint handler for the ten menu panels, which picks a branch by the sender's
    ''' lowercased name, so a panel whose name matches no Case string draws nothing here. Every
    ''' branch does the same work: only while the panel is collapsed does it create its own Graphics
    ''' on the panel, call pinta_cuadrado with the index of each lista_links entry whose panel is
    ''' this sender, and dispose the Graphics. Expanded panels get nothing drawn here, and
    ''' e.Graphics is not used.
    ''' </summary>
    Private Sub CollapsiblePanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
             CollapsiblePanel_Outros_documentos.Paint, CollapsiblePanel_Cumprimento_doutros_regulamentos.Paint, _
             CollapsiblePanel_Anexos_a_memoria.Paint, CollapsiblePanel_Cumprimento_do_CTE.Paint, CollapsiblePanel_Prego_de_condicions.Paint, _
             CollapsiblePanel_memoria_constructiva.Paint, CollapsiblePanel_definicion.Paint, CollapsiblePanel_planos.Paint, _
             CollapsiblePanel_presupuesto.Paint, CollapsiblePanel_Normas_derogadas.Paint

        Dim grafico As System.Drawing.Graphics
        Dim control_panel As PnlMenuDesplegable
        ' sender is typed as Object, so .name is resolved late-bound at run time, and LCase makes
        ' the match against the lowercase Case strings ignore case.
        Select Case LCase(sender.name)
            Case "collapsiblepanel_definicion"
                control_panel = CollapsiblePanel_definicion
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    ' The index i is passed on rather than the entry itself; an empty lista_links,
                    ' or no entry whose panel is this sender, means nothing is drawn.
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    ' The Graphics comes from CreateGraphics rather than from the event arguments,
                    ' so it is disposed here, and the same dispose-and-clear step repeats in every
                    ' branch below.
                    grafico.Dispose()
                    grafico = Nothing
                End If
            Case "collapsiblepanel_memoria_constructiva"
                control_panel = CollapsiblePanel_memoria_constructiva
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    grafico.Dispose()
                    grafico = Nothing
                End If
            Case "collapsiblepanel_presupuesto"
                control_panel = CollapsiblePanel_presupuesto
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    grafico.Dispose()
                    grafico = Nothing
                End If
            Case "collapsiblepanel_outros_documentos"
                control_panel = CollapsiblePanel_Outros_documentos
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    grafico.Dispose()
                    grafico = Nothing
                End If
            Case "collapsiblepanel_planos"
                control_panel = CollapsiblePanel_planos
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    grafico.Dispose()
                    grafico = Nothing
                End If
            Case "collapsiblepanel_normas_derogadas"
                control_panel = CollapsiblePanel_Normas_derogadas
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    grafico.Dispose()
                    grafico = Nothing
                End If
            Case "collapsiblepanel_anexos_a_memoria"
                control_panel = CollapsiblePanel_Anexos_a_memoria
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    grafico.Dispose()
                    grafico = Nothing
                End If
            Case "collapsiblepanel_cumprimento_do_cte"
                control_panel = CollapsiblePanel_Cumprimento_do_CTE
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    grafico.Dispose()
                    grafico = Nothing
                End If
            Case "collapsiblepanel_cumprimento_doutros_regulamentos"
                control_panel = CollapsiblePanel_Cumprimento_doutros_regulamentos
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    grafico.Dispose()
                    grafico = Nothing
                End If
            Case "collapsiblepanel_prego_de_condicions"
                control_panel = CollapsiblePanel_Prego_de_condicions
                If control_panel.Collapsed Then
                    grafico = control_panel.CreateGraphics()
                    For i As Integer = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            Call pinta_cuadrado(i, grafico)
                        End If
                    Next
                    grafico.Dispose()
                    grafico = Nothing
                End If
        End Select
    End Sub

    Private Sub Form_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        ' Runs on every repaint of the form, so each paint issues one query per lista_links entry;
        ' the array is passed ByRef and its valor fields are updated in place.
        Call carga_valor_links(lista_links, idiomaToInt(), oconn_p)

    End Sub

#Region "Declaracions"

#End Region

    ''' <summary>
    ''' Highlights the control whose Name matches nome_etiqueta, ignoring case, anywhere under the
    ''' form. When no control matches, nothing happens and the current highlight stays; when the
    ''' matching control is not a LinkLabel, eventoSeleccionarLink clears the highlight instead.
    ''' </summary>
    Public Sub selecciona_etiqueta(ByVal nome_etiqueta As String)

        Dim elmento As Control
        elmento = getcontrol(Me, nome_etiqueta)
        If Not elmento Is Nothing Then
            eventoSeleccionarLink(elmento)
        End If

    End Sub

    ''' <summary>
    ''' Depth-first, case-insensitive search by Name: each child is compared first, and on a
    ''' mismatch its own descendants are searched before the next sibling, so if names repeat the
    ''' first match in that order wins. Returns Nothing when the control has no children or nothing
    ''' in the subtree matches. For example, a link inside a panel inside the form is found while
    ''' recursing into the panel, and the loop exits as soon as that recursive call returns
    ''' something.
    ''' </summary>
    Private Function getcontrol(ByVal control As Control, ByVal nome As String) As Control

        Dim res As Control = Nothing, control_actual As Control
        For Each control_actual In control.Controls
            If LCase(control_actual.Name) = LCase(nome) Then
                res = control_actual
                Exit For
            Else
                res = getcontrol(control_actual, nome)
                If Not res Is Nothing Then
                    Exit For
                End If
            End If
        Next
        Return res
    End Function

    ''' <summary>
    ''' Keeps at most one highlighted link label, held in lklabel_actual. The previous one is
    ''' restored to no border, a transparent background and a white link color. The new one gets a
    ''' single border, a white background and a black link color. Passing the label that is already
    ''' highlighted restores it and then highlights it again, so it stays highlighted.
    ''' </summary>
    Public Sub eventoSeleccionarLink(ByVal oControl As Control)

        ' The type is matched by its exact full name, so a class derived from LinkLabel does not
        ' match; it falls to Case Else, which only clears the current highlight.
        Select Case oControl.GetType.ToString
            Case "System.Windows.Forms.LinkLabel"
                If lklabel_actual Is Nothing Then
                    lklabel_actual = CType(oControl, System.Windows.Forms.LinkLabel)
                    lklabel_actual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                    lklabel_actual.BackColor = Color.White
                    lklabel_actual.LinkColor = Color.Black
                Else
                    lklabel_actual.BorderStyle = System.Windows.Forms.BorderStyle.None
                    lklabel_actual.BackColor = Color.Transparent
                    lklabel_actual.LinkColor = Color.White
                    lklabel_actual = CType(oControl, System.Windows.Forms.LinkLabel)
                    lklabel_actual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                    lklabel_actual.BackColor = Color.White
                    lklabel_actual.LinkColor = Color.Black
                End If
            Case Else
                If Not lklabel_actual Is Nothing Then
                    lklabel_actual.BorderStyle = System.Windows.Forms.BorderStyle.None
                    lklabel_actual.BackColor = Color.Transparent
                    lklabel_actual.LinkColor = Color.White
                    lklabel_actual = Nothing
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Only the vigo licence shows Outros_documentos, Lkl_control_calidade and LinkLabel29. For any
    ''' other value they are hidden, and Cumprimento_doutros_regulamentos gets a Tam_abierto of 176
    ''' by 80 instead of 176 by 140. Both branches end with Refrescar_menu on the panel bar, after
    ''' the visibility and size changes have been made.
    ''' </summary>
    Private Sub visualizar_controles_colexio(ByVal licenza_colexio As Enumerados.Colegios_arquitectos)

        If licenza_colexio <> Enumerados.Colegios_arquitectos.vigo Then
            CollapsiblePanel_Outros_documentos.Visible = False
            Lkl_control_calidade.Visible = False
            LinkLabel29.Visible = False
            CollapsiblePanel_Cumprimento_doutros_regulamentos.Tam_abierto = New System.Drawing.Size(176, 80)
            CollapsiblePanelBar_proxecto_execucion.Refrescar_menu()
        Else
            CollapsiblePanel_Outros_documentos.Visible = True
            Lkl_control_calidade.Visible = True
            LinkLabel29.Visible = True
            CollapsiblePanel_Cumprimento_doutros_regulamentos.Tam_abierto = New System.Drawing.Size(176, 140)
            CollapsiblePanelBar_proxecto_execucion.Refrescar_menu()
        End If
    End Sub


    ''' <summary>
    ''' Enables or disables the five lkl_db_hs links together and sets their link color to match:
    ''' white when enabled, light gray when disabled.
    ''' </summary>
    Public Sub Activar_Seccions_HS(ByVal estado As Boolean)

        lkl_db_hs_s1.Enabled = estado
        lkl_db_hs_s2.Enabled = estado
        lkl_db_hs_s3.Enabled = estado
        lkl_db_hs_s4.Enabled = estado
        lkl_db_hs_s5.Enabled = estado
        If estado Then
            lkl_db_hs_s1.LinkColor = Color.White
            lkl_db_hs_s2.LinkColor = Color.White
            lkl_db_hs_s3.LinkColor = Color.White
            lkl_db_hs_s4.LinkColor = Color.White
            lkl_db_hs_s5.LinkColor = Color.White
        Else
            lkl_db_hs_s1.LinkColor = Color.LightGray
            lkl_db_hs_s2.LinkColor = Color.LightGray
            lkl_db_hs_s3.LinkColor = Color.LightGray
            lkl_db_hs_s4.LinkColor = Color.LightGray
            lkl_db_hs_s5.LinkColor = Color.LightGray
        End If

    End Sub

End Class
