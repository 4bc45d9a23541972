' Drives the project menu's panels of document links and the small status square drawn beside each
' link. carga_estado_desarrollo fills lista_links with 37 entries. Each entry ties a link label to
' the panel that holds it, a numeric id, a valor of 0 and a nivel of 0. refresh_menu passes that
' list, the language number and oconn_p to funciones_menus.carga_valor_links, then repaints one
' named panel or all of them; pinta_cuadrado reads one entry's valor and nivel to paint its
' square. lista_links is the state these three methods share, so carga_estado_desarrollo has to
' run before the other two read it.
Partial Public Class Form_menu_proyecto_ejec
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' A single handler serves the state-change event of all ten panels, including
    ''' CollapsiblePanel_definicion, which has no lista_links entry. It acts only when the panel
    ''' that raised the event now reports Collapsed True: it then sets Collapsed False on the other
    ''' nine, and does nothing when the sender reports False. If assigning Collapsed raises this
    ''' event again for those panels, their cases find Collapsed False and stop, so the change goes
    ''' only one level deep. A new panel must be added to the Handles list, to a new case, and to
    ''' every existing case.
    ''' </summary>
    Private Sub CollapsiblePanel_PanelStateChanged(ByVal sender As PnlMenuDesplegable) Handles CollapsiblePanel_Anexos_a_memoria.Evento_cambiou_de_estado, CollapsiblePanel_Cumprimento_do_CTE.Evento_cambiou_de_estado, CollapsiblePanel_Cumprimento_doutros_regulamentos.Evento_cambiou_de_estado, CollapsiblePanel_definicion.Evento_cambiou_de_estado, CollapsiblePanel_memoria_constructiva.Evento_cambiou_de_estado, CollapsiblePanel_Normas_derogadas.Evento_cambiou_de_estado, CollapsiblePanel_Outros_documentos.Evento_cambiou_de_estado, CollapsiblePanel_planos.Evento_cambiou_de_estado, CollapsiblePanel_presupuesto.Evento_cambiou_de_estado, CollapsiblePanel_Prego_de_condicions.Evento_cambiou_de_estado


        ' Dispatch compares the sender's Name string, not the control reference, so each case
        ' label must match the designer Name exactly; a panel whose Name changes matches no case
        ' and is ignored.
        Select Case sender.Name

            Case "CollapsiblePanel_definicion"
                ' Example: when definicion reports Collapsed True, the other nine panels all end
                ' with Collapsed False, while definicion keeps True.
                If CollapsiblePanel_definicion.Collapsed Then
                    CollapsiblePanel_memoria_constructiva.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_Outros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                    CollapsiblePanel_Normas_derogadas.Collapsed = False
                    CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                    CollapsiblePanel_Prego_de_condicions.Collapsed = False
                    CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False
                    CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
                End If
                ' VB Select Case never falls through, so Exit Select here only leaves the block
                ' early.
                Exit Select
            Case "CollapsiblePanel_memoria_constructiva"
                If CollapsiblePanel_memoria_constructiva.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_Outros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                    CollapsiblePanel_Normas_derogadas.Collapsed = False
                    CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                    CollapsiblePanel_Prego_de_condicions.Collapsed = False
                    CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False
                    CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
                End If
                Exit Select
            Case "CollapsiblePanel_presupuesto"
                If CollapsiblePanel_presupuesto.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria_constructiva.Collapsed = False
                    CollapsiblePanel_Outros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                    CollapsiblePanel_Normas_derogadas.Collapsed = False
                    CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                    CollapsiblePanel_Prego_de_condicions.Collapsed = False
                    CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False
                    CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
                End If

                Exit Select
            Case "CollapsiblePanel_Outros_documentos"
                If CollapsiblePanel_Outros_documentos.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria_constructiva.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                    CollapsiblePanel_Normas_derogadas.Collapsed = False
                    CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                    CollapsiblePanel_Prego_de_condicions.Collapsed = False
                    CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False
                    CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
                End If
                Exit Select
            Case "CollapsiblePanel_planos"
                If CollapsiblePanel_planos.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria_constructiva.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_Outros_documentos.Collapsed = False
                    CollapsiblePanel_Normas_derogadas.Collapsed = False
                    CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                    CollapsiblePanel_Prego_de_condicions.Collapsed = False
                    CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False
                    CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
                End If
                Exit Select

            Case "CollapsiblePanel_Normas_derogadas"
                If CollapsiblePanel_Normas_derogadas.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria_constructiva.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_Outros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                    CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                    CollapsiblePanel_Prego_de_condicions.Collapsed = False
                    CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False
                    CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
                End If
                Exit Select
            Case "CollapsiblePanel_Anexos_a_memoria"
                If CollapsiblePanel_Anexos_a_memoria.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria_constructiva.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_Outros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                    CollapsiblePanel_Normas_derogadas.Collapsed = False
                    CollapsiblePanel_Prego_de_condicions.Collapsed = False
                    CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False
                    CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
                End If
                Exit Select
            Case "CollapsiblePanel_Prego_de_condicions"
                If CollapsiblePanel_Prego_de_condicions.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria_constructiva.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_Outros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                    CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                    CollapsiblePanel_Normas_derogadas.Collapsed = False
                    CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False
                    CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
                End If
                Exit Select
            Case "CollapsiblePanel_Cumprimento_doutros_regulamentos"
                If CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria_constructiva.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_Outros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                    CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                    CollapsiblePanel_Normas_derogadas.Collapsed = False
                    CollapsiblePanel_Prego_de_condicions.Collapsed = False
                    CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
                End If
                Exit Select
            ' Last case; nothing follows it in the block, so it needs no Exit Select.
            Case "CollapsiblePanel_Cumprimento_do_CTE"
                If CollapsiblePanel_Cumprimento_do_CTE.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria_constructiva.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_Outros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                    CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                    CollapsiblePanel_Normas_derogadas.Collapsed = False
                    CollapsiblePanel_Prego_de_condicions.Collapsed = False
                    CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False

                End If

        End Select
    End Sub
    ''' <summary>
    ''' Builds the fixed table of link entries. i is advanced after every entry except the last, so
    ''' entries land at positions 0 through 36 and lista_links must have room for at least 37.
    ''' Position matters because pinta_cuadrado addresses entries by index. Entries are only loosely
    ''' grouped by panel; for example, Lkl_presupuesto sits at 6 between memoria_constructiva links.
    ''' Inserting or reordering entries shifts every later index.
    ''' </summary>
    Private Sub carga_estado_desarrollo()
        ' Cursor into lista_links. It restarts at 0, so a second call overwrites the same slots
        ' instead of appending.
        Dim i As Integer = 0

        ' Every entry sets the same five fields. pinta_cuadrado draws valor 0 as a white outline
        ' and nivel 0 at the 8-pixel size, so each link starts with an empty outlined square.
        ' refresh_menu later hands the whole list, ids included, to carga_valor_links.
        lista_links(i).link = Lkl_xustificacion_estructura
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        ' The ids follow neither the index nor any order (90, 71, 72, 32, ...), so each one must
        ' stay paired with its own link.
        lista_links(i).id = 90
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_envolvinte_compartimentacion
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 71
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_acabados
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 72
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel7
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 32
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel8
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 33
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel9
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 34
        lista_links(i).nivel = 0
        i += 1
        ' Only entry for CollapsiblePanel_presupuesto.
        lista_links(i).link = Lkl_presupuesto
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_presupuesto
        lista_links(i).id = 95
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel10
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 83
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel11
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 36
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel12
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 37
        lista_links(i).nivel = 0
        i += 1
        ' Indexes 10 to 14 belong to CollapsiblePanel_Cumprimento_do_CTE.
        lista_links(i).link = Lkl_DB_SU
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Cumprimento_do_CTE
        lista_links(i).id = 62
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_DB_HE
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Cumprimento_do_CTE
        lista_links(i).id = 69
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_DB_HS
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Cumprimento_do_CTE
        lista_links(i).id = 88
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_DB_SE
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Cumprimento_do_CTE
        lista_links(i).id = 89
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_DB_HR
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Cumprimento_do_CTE
        lista_links(i).id = 126
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel18
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Cumprimento_doutros_regulamentos
        lista_links(i).id = 39
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel29
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Cumprimento_doutros_regulamentos
        lista_links(i).id = 40
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_control_calidade
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Cumprimento_doutros_regulamentos
        lista_links(i).id = 80
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_control_obra
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Cumprimento_doutros_regulamentos
        lista_links(i).id = 81
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel16
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Anexos_a_memoria
        lista_links(i).id = 43
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_PGCSS
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Anexos_a_memoria
        lista_links(i).id = 94
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_Eficiencia_energetica
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Anexos_a_memoria
        lista_links(i).id = 116
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_PGCTE
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Prego_de_condicions
        lista_links(i).id = 125
        lista_links(i).nivel = 0
        i += 1
        ' Only entry for CollapsiblePanel_Outros_documentos, at index 23.
        lista_links(i).link = LinkLabel26
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Outros_documentos
        lista_links(i).id = 4
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_PCCTE
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Normas_derogadas
        lista_links(i).id = 93
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_instal_calefaccion_CT79
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Normas_derogadas
        lista_links(i).id = 35
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = LinkLabel17
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Normas_derogadas
        lista_links(i).id = 38
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_Sistema_estructural_derogado
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_Normas_derogadas
        lista_links(i).id = 30
        lista_links(i).nivel = 0
        i += 1
        ' Only entry for CollapsiblePanel_planos, at index 28.
        lista_links(i).link = LinkLabel21
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_planos
        lista_links(i).id = 86
        lista_links(i).nivel = 0
        i += 1
        ' Indexes 29 to 36 return to CollapsiblePanel_memoria_constructiva, so that panel's links
        ' are spread over 0 to 5, 7 to 9 and 29 to 36.
        lista_links(i).link = Lkl_Anti_intrusion
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 73
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_ascensores
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 74
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_climatizacion
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 77
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_equipamento
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 79
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_suministro_combustibles
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 78
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_s_acondicionamento
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 92
        lista_links(i).nivel = 0
        i += 1
        lista_links(i).link = Lkl_transporte
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 75
        lista_links(i).nivel = 0
        i += 1
        ' Last entry, at index 36. i is not advanced after it, so a new entry added below must
        ' start with i += 1 or it overwrites this one.
        lista_links(i).link = Lkl_ventilacion
        lista_links(i).valor = 0
        lista_links(i).panel = CollapsiblePanel_memoria_constructiva
        lista_links(i).id = 76
        lista_links(i).nivel = 0
    End Sub

    ''' <summary>
    ''' Reloads data for every link entry, then repaints the panel named by menu and finally the
    ''' whole form. The name is compared after LCase, so "Planos" and "planos" both match. The keys
    ''' are not all the panel names: normativa_derogada selects CollapsiblePanel_Normas_derogadas.
    ''' An empty string repaints all nine link panels but never CollapsiblePanel_definicion. An
    ''' unrecognised name still reloads the data and refreshes the form, but repaints no panel by
    ''' itself.
    ''' </summary>
    Public Sub refresh_menu(ByVal menu As String)
        ' The whole list is reloaded on every call, whatever menu says. It is passed with the
        ' idiomaToInt number converted to text and the form's oconn_p connection, so
        ' carga_estado_desarrollo must already have filled it.
        Call funciones_menus.carga_valor_links(Me.lista_links, CStr(Me.idiomaToInt()), Me.oconn_p)
        Select Case LCase(menu)
            Case "memoria_constructiva"
                Me.CollapsiblePanel_memoria_constructiva.Refresh()
            Case "presupuesto"
                Me.CollapsiblePanel_presupuesto.Refresh()
            Case "outros_documentos"
                Me.CollapsiblePanel_Outros_documentos.Refresh()
            Case "planos"
                Me.CollapsiblePanel_planos.Refresh()
            Case "normativa_derogada"
                Me.CollapsiblePanel_Normas_derogadas.Refresh()
            Case "anexos_a_memoria"
                Me.CollapsiblePanel_Anexos_a_memoria.Refresh()
            Case "cumprimento_do_cte"
                Me.CollapsiblePanel_Cumprimento_do_CTE.Refresh()
            Case "cumprimento_doutros_regulamentos"
                Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Refresh()
            Case "prego_de_condicions"
                Me.CollapsiblePanel_Prego_de_condicions.Refresh()

            ' An empty menu selects every link panel; the order below is only the repaint order.
            Case ""
                Me.CollapsiblePanel_memoria_constructiva.Refresh()
                Me.CollapsiblePanel_presupuesto.Refresh()
                Me.CollapsiblePanel_Outros_documentos.Refresh()
                Me.CollapsiblePanel_planos.Refresh()
                Me.CollapsiblePanel_Normas_derogadas.Refresh()
                Me.CollapsiblePanel_Anexos_a_memoria.Refresh()

                Me.CollapsiblePanel_Cumprimento_do_CTE.Refresh()
                Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Refresh()
                Me.CollapsiblePanel_Prego_de_condicions.Refresh()
        End Select
        ' The form-level Refresh runs in every case, including names that matched no panel.
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Paints the square for entry indice onto grf, just left of that entry's link. Left and Top
    ''' are relative to the link's parent, so grf must draw on that same parent for the square to
    ''' sit beside the label. valor chooses the look: 0 white outline, 1 solid orange, 2 solid
    ''' green, anything else nothing. nivel 1 gives 6 by 6; 0 and every other nivel give 8 by 8.
    ''' indice must be a slot that carga_estado_desarrollo filled, 0 to 36.
    ''' </summary>
    Public Sub pinta_cuadrado(ByVal indice As Integer, ByVal grf As Graphics)
        Dim posx As Integer
        Dim posy As Integer

        ' Example: a link at Left 30, Top 10 puts the square's corner at (18, 12). An 8-pixel
        ' square then ends at x 26, leaving a 4-pixel gap before the label.
        posx = Me.lista_links(indice).link.Left
        posy = Me.lista_links(indice).link.Top
        ' A hidden link gets no square, even when its valor is 1 or 2.
        If Me.lista_links(indice).link.Visible Then
            Select Case Me.lista_links(indice).valor
                Case 0
                    Select Case Me.lista_links(indice).nivel
                        Case 0
                            ' With a one-pixel pen, DrawRectangle covers one pixel more in width
                            ' and height than FillRectangle. An empty 8 square therefore spans 9
                            ' by 9 pixels, while a filled one spans 8 by 8.
                            grf.DrawRectangle(System.Drawing.Pens.White, posx - 12, posy + 2, 8, 8)

                        Case 1
                            grf.DrawRectangle(System.Drawing.Pens.White, posx - 12, posy + 2, 6, 6)

                        ' Any nivel other than 0 or 1 falls back to the 8-pixel size, the same as
                        ' nivel 0.
                        Case Else
                            grf.DrawRectangle(System.Drawing.Pens.White, posx - 12, posy + 2, 8, 8)
                    End Select
                ' valor 1 fills the same spot solid orange, using the same sizes as the outline.
                Case 1
                    Select Case Me.lista_links(indice).nivel
                        Case 0
                            grf.FillRectangle(System.Drawing.Brushes.Orange, posx - 12, posy + 2, 8, 8)
                        Case 1
                            grf.FillRectangle(System.Drawing.Brushes.Orange, posx - 12, posy + 2, 6, 6)
                        Case Else
                            grf.FillRectangle(System.Drawing.Brushes.Orange, posx - 12, posy + 2, 8, 8)
                    End Select
                ' valor 2 fills solid green. A valor outside 0 to 2 matches no case and leaves the
                ' area as it was.
                Case 2
                    Select Case Me.lista_links(indice).nivel
                        Case 0
                            grf.FillRectangle(System.Drawing.Brushes.Green, posx - 12, posy + 2, 8, 8)
                        Case 1
                            grf.FillRectangle(System.Drawing.Brushes.Green, posx - 12, posy + 2, 6, 6)
                        Case Else
                            grf.FillRectangle(System.Drawing.Brushes.Green, posx - 12, posy + 2, 8, 8)
                    End Select
            End Select
        End If
    End Sub
End Class
