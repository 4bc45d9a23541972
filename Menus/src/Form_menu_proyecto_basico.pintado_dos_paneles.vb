' Paints onto the collapsed section panels of a project menu form, reloads the link values on
' repaint, and sets which college-specific document links are shown and where they sit. A Paint
' event on any of ten collapsible panels walks the shared lista_links array and passes the index
' of each entry that belongs to that panel to pinta_cuadrado. refresh_menu reloads lista_links
' through carga_valor_links and then forces one panel or all panels to repaint, so the new values
' are drawn at once. Link clicks pass the clicked control and a fixed string key to evento. The
' visibility routines read the shared _tipo_de_obra field, so it must be set before they run.
Partial Public Class Form_menu_proyecto_basico
    Inherits formulario_resx.form_resx


#Region "Pintado dos paneles"

    ''' <summary>
    ''' One handler serves all ten panels, and sender.name picks the branch. Every branch does the
    ''' same thing for its own panel. Nothing is drawn while a panel is expanded, so the extra
    ''' painting appears only in the collapsed state.
    ''' </summary>
    Private Sub CollapsiblePanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles CollapsiblePanel_definicion.Paint, CollapsiblePanel_Memoria_descriptiva.Paint, CollapsiblePanel_Memoria_constructiva.Paint, CollapsiblePanel_Cumprimento_CTE.Paint, CollapsiblePanel_presupuesto.Paint, CollapsiblePanel_Outros_regulamentos.Paint, CollapsiblePanel_otros_documentos.Paint, CollapsiblePanel_Normas_derogadas.Paint, CollapsiblePanel_planos.Paint, CollapsiblePanel_Anexos_a_memoria.Paint

        ' sender is typed Object, so .name is resolved at run time. A panel whose Name does not
        ' match one of these literals falls through with no drawing.
        Select Case sender.name
            Case "CollapsiblePanel_definicion"
                If CollapsiblePanel_definicion.Collapsed Then
                    ' The Graphics comes from the panel's CreateGraphics rather than from
                    ' e.Graphics, so this handler owns it and must dispose it after the loop.
                    Dim e_g As Graphics = CollapsiblePanel_definicion.CreateGraphics
                    ' Entries are matched by reference against sender, so each panel only draws
                    ' the lista_links entries whose panel field is that exact control. For
                    ' example, if entries 3 and 7 point at this panel, pinta_cuadrado runs for
                    ' index 3 and then index 7.
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    ' Releases the Graphics created above. Leaving it out would leak one GDI
                    ' object on each repaint of a collapsed panel.
                    e_g.Dispose()
                End If
            Case "CollapsiblePanel_Memoria_descriptiva"
                If CollapsiblePanel_Memoria_descriptiva.Collapsed Then
                    Dim e_g As Graphics = CollapsiblePanel_Memoria_descriptiva.CreateGraphics
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    e_g.Dispose()
                End If

            Case "CollapsiblePanel_presupuesto"
                If CollapsiblePanel_presupuesto.Collapsed Then
                    Dim e_g As Graphics = CollapsiblePanel_presupuesto.CreateGraphics
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    e_g.Dispose()
                End If

            Case "CollapsiblePanel_otros_documentos"
                If CollapsiblePanel_otros_documentos.Collapsed Then
                    Dim e_g As Graphics = CollapsiblePanel_otros_documentos.CreateGraphics
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    e_g.Dispose()
                End If
            Case "CollapsiblePanel_Anexos_a_memoria"
                If CollapsiblePanel_Anexos_a_memoria.Collapsed Then
                    Dim e_g As Graphics = CollapsiblePanel_Anexos_a_memoria.CreateGraphics
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    e_g.Dispose()
                End If

            Case "CollapsiblePanel_planos"
                If CollapsiblePanel_planos.Collapsed Then
                    Dim e_g As Graphics = CollapsiblePanel_planos.CreateGraphics
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    e_g.Dispose()
                End If
            Case "CollapsiblePanel_Normas_derogadas"
                If CollapsiblePanel_Normas_derogadas.Collapsed Then
                    Dim e_g As Graphics = CollapsiblePanel_Normas_derogadas.CreateGraphics
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    e_g.Dispose()
                End If
            Case "CollapsiblePanel_Outros_regulamentos"
                If CollapsiblePanel_Outros_regulamentos.Collapsed Then
                    Dim e_g As Graphics = CollapsiblePanel_Outros_regulamentos.CreateGraphics
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    e_g.Dispose()
                End If
            Case "CollapsiblePanel_Cumprimento_CTE"
                If CollapsiblePanel_Cumprimento_CTE.Collapsed Then
                    Dim e_g As Graphics = CollapsiblePanel_Cumprimento_CTE.CreateGraphics
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    e_g.Dispose()
                End If
            Case "CollapsiblePanel_Memoria_constructiva"
                If CollapsiblePanel_Memoria_constructiva.Collapsed Then
                    Dim e_g As Graphics = CollapsiblePanel_Memoria_constructiva.CreateGraphics
                    For i1 As Integer = 0 To lista_links.Length - 1
                        If lista_links(i1).panel Is sender Then
                            Call pinta_cuadrado(i1, e_g)
                        End If
                    Next
                    e_g.Dispose()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Every repaint of the form calls carga_valor_links again with the current language and
    ''' oconn_p. Any call that repaints the form therefore also reloads lista_links.
    ''' </summary>
    Private Sub Form_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' idiomaToInt is converted to its string form before it is passed.
        Call carga_valor_links(lista_links, idiomaToInt.ToString, oconn_p)
    End Sub


    ''' <summary>
    ''' The menu key chooses which panel to repaint. The panel's Refresh runs its Paint
    ''' synchronously, which re-enters CollapsiblePanel_Paint with the freshly loaded lista_links.
    ''' </summary>
    Public Sub refresh_menu(ByVal menu As String)

        ' The reload comes before any Refresh, so that the repaint that follows draws the updated
        ' values.
        Call carga_valor_links(lista_links, idiomaToInt.ToString, oconn_p)
        ' The key is lower-cased first, so "Planos" and "PLANOS" both match "planos". Some keys
        ' differ from the panel names: "memoria" maps to the Memoria_descriptiva panel, and
        ' "outros_documentos" maps to the otros_documentos panel.
        Select Case LCase(menu)
            Case "definicion"
                CollapsiblePanel_definicion.Refresh()
            Case "memoria"
                CollapsiblePanel_Memoria_descriptiva.Refresh()
            Case "presupuesto"
                CollapsiblePanel_presupuesto.Refresh()
            Case "outros_documentos"
                CollapsiblePanel_otros_documentos.Refresh()
            Case "planos"
                CollapsiblePanel_planos.Refresh()

            Case "normativa_derogada"
                CollapsiblePanel_Normas_derogadas.Refresh()
            Case "cumprimento_doutros_regulamentos"
                CollapsiblePanel_Outros_regulamentos.Refresh()
            Case "cumprimento_do_cte"
                CollapsiblePanel_Cumprimento_CTE.Refresh()
            Case "memoria_constructiva"
                CollapsiblePanel_Memoria_constructiva.Refresh()
            Case "anexos_a_memoria"
                CollapsiblePanel_Anexos_a_memoria.Refresh()

            ' An empty key repaints all ten panels. A key that matches no case repaints no panel
            ' here, but the form refresh below still runs.
            Case ""
                CollapsiblePanel_definicion.Refresh()
                CollapsiblePanel_Memoria_descriptiva.Refresh()
                CollapsiblePanel_presupuesto.Refresh()
                CollapsiblePanel_otros_documentos.Refresh()
                CollapsiblePanel_planos.Refresh()

                CollapsiblePanel_Normas_derogadas.Refresh()
                CollapsiblePanel_Outros_regulamentos.Refresh()
                CollapsiblePanel_Cumprimento_CTE.Refresh()
                CollapsiblePanel_Memoria_constructiva.Refresh()
                CollapsiblePanel_Anexos_a_memoria.Refresh()

        End Select
        ' Control.Refresh also redraws child controls and raises the form's own Paint, so
        ' Form_Paint calls carga_valor_links a second time.
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Each link handler passes its own LinkLabel and a fixed key to evento. The key names the
    ''' document, and the control identifies which link was used.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        Call evento(LinkLabel16, "minuta")

    End Sub

    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        Call evento(LinkLabel18, "comunicacion_encargo")


    End Sub

    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        Call evento(LinkLabel22, "declaracion_compatibilidad")

    End Sub

    Private Sub Lkl_requisitos_basicos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_requisitos_basicos.LinkClicked
        Call evento(Lkl_requisitos_basicos, "requisitos_basicos")

    End Sub

    Private Sub Lkl_memoria_constructiva_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_memoria_constructiva.LinkClicked
        Call evento(Lkl_memoria_constructiva, "sustentacion_edificio")

    End Sub

    ''' <summary>
    ''' Sets the colour of the habitability link from _tipo_de_obra. Both listed groups of work
    ''' types get White, and any other value falls to LightGray.
    ''' </summary>
    Private Sub Actualizar_os_links_en_funcion_do_tipo_de_obra()
        Select Case _tipo_de_obra
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Rehabilitacion_integral, Tipos_de_datos.Enumerados.Tipo_de_obras.Rehabilitacion_parcial, Tipos_de_datos.Enumerados.Tipo_de_obras.Reforma


                Me.Lkl_habitabilidad_galicia.LinkColor = System.Drawing.Color.White


            Case Tipos_de_datos.Enumerados.Tipo_de_obras.Neutra, Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_nueva

                Me.Lkl_habitabilidad_galicia.LinkColor = System.Drawing.Color.White


            Case Else
                Me.Lkl_habitabilidad_galicia.LinkColor = System.Drawing.Color.LightGray

        End Select

    End Sub

    ''' <summary>
    ''' Only the Galicia college shows the extra documents. Catalunya and every other value go
    ''' through the hiding branch.
    ''' </summary>
    Private Sub visualizar_controles_colexio(ByVal licenza_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos)

        Select Case licenza_colexio
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.Galicia
                Call muestra_otros_documentos_galicia(True)
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.Catalunya
                Call muestra_otros_documentos_galicia(False)
            Case Else
                Call muestra_otros_documentos_galicia(False)
        End Select


    End Sub

    ''' <summary>
    ''' Moves the links in place, because the controls stay on the form and only their visibility
    ''' and positions change. Each link row is spaced 18 pixels apart (46, 64), and each panel's
    ''' open height (Tam_abierto) is set to fit whatever remains visible.
    ''' </summary>
    Private Sub muestra_otros_documentos_galicia(ByVal opcion As Boolean)
        If opcion = False Then
            Me.lbl_titulo_colegio.Visible = False
            Me.LinkLabel16.Visible = False 'minuta
            Me.LinkLabel18.Visible = False 'encargo
            Me.LinkLabel22.Visible = False  'declaracion_compatibilidad
            ' With the three college links hidden, the council title moves up to y=28, the slot
            ' the college title uses when it is shown. The licence link moves to the first row at
            ' y=46.
            Me.lbl_titulo_concello.Location = New System.Drawing.Point(Me.lbl_titulo_concello.Location.X, 28)
            Me.LinkLabel26.Location = New System.Drawing.Point(Me.LinkLabel26.Location.X, 46)
            ' The open height shrinks to 66 so the panel fits only the council title and the
            ' licence link.
            CollapsiblePanel_otros_documentos.Tam_abierto = New System.Drawing.Size(178, 66)
            Me.Lkl_habitabilidad_galicia.Visible = False
            ' The Normas_derogadas panel shrinks from 96 to 60, because the habitability link
            ' hidden just above no longer takes room.
            CollapsiblePanel_Normas_derogadas.Tam_abierto = New System.Drawing.Size(178, 60)
            Me.CollapsiblePanel_Outros_regulamentos.Visible = False
        Else
            Me.lbl_titulo_colegio.Visible = True
            ' The layout below builds downward from the panel top. College title at 28, links at
            ' 46, 64 and 96, then the council title at 132 and the licence at 150, in a panel
            ' opened to 170.
            Me.lbl_titulo_colegio.Location = New System.Drawing.Point(6, 28)
            Me.LinkLabel16.Visible = True
            Me.LinkLabel16.Location = New System.Drawing.Point(20, 46) 'minuta
            Me.LinkLabel18.Visible = True
            Me.LinkLabel18.Location = New System.Drawing.Point(20, 64) 'encargo
            Me.LinkLabel22.Visible = True
            Me.LinkLabel22.Location = New System.Drawing.Point(20, 96) 'declaracion_compatibilidad

            Me.lbl_titulo_concello.Location = New System.Drawing.Point(6, 132)
            Me.LinkLabel26.Location = New System.Drawing.Point(20, 150) 'licencia

            CollapsiblePanel_otros_documentos.Tam_abierto = New System.Drawing.Size(178, 170)
            Me.Lkl_habitabilidad_galicia.Visible = True
            CollapsiblePanel_Normas_derogadas.Tam_abierto = New System.Drawing.Size(178, 96)
            Me.CollapsiblePanel_Outros_regulamentos.Visible = True
            ' Inside the Galicia layout, the accessibility-decree link is hidden for renovation
            ' and reform work. The open height then drops by one 18-pixel row, from 66 to 48.
            Select Case _tipo_de_obra
                Case Tipos_de_datos.Enumerados.Tipo_de_obras.Rehabilitacion_integral, Tipos_de_datos.Enumerados.Tipo_de_obras.Rehabilitacion_parcial, Tipos_de_datos.Enumerados.Tipo_de_obras.Reforma

                    Me.Lkl_decreto_accesibilidad.Visible = False
                    CollapsiblePanel_Outros_regulamentos.Tam_abierto = New System.Drawing.Size(178, 48)
                Case Else
                    Me.Lkl_decreto_accesibilidad.Visible = True
                    CollapsiblePanel_Outros_regulamentos.Tam_abierto = New System.Drawing.Size(178, 66)

            End Select
        End If

        ' Called after either branch, once every size and visibility change above has been applied
        ' to CollapsiblePanelBar1.
        Me.CollapsiblePanelBar1.Refrescar_menu()

    End Sub

#End Region
    ''' <summary>
    ''' The six DB_SI handlers each pass their own link and a key that matches the link's name.
    ''' </summary>
    Private Sub Lkl_DB_SI_S1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SI_S1.LinkClicked
        Call evento(Lkl_DB_SI_S1, "DB_SI_S1")

    End Sub
    Private Sub Lkl_DB_SI_S2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SI_S2.LinkClicked
        Call evento(Lkl_DB_SI_S2, "DB_SI_S2")

    End Sub
    Private Sub Lkl_DB_SI_S3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SI_S3.LinkClicked
        Call evento(Lkl_DB_SI_S3, "DB_SI_S3")

    End Sub
    Private Sub Lkl_DB_SI_S4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SI_S4.LinkClicked
        Call evento(Lkl_DB_SI_S4, "DB_SI_S4")
    End Sub
    Private Sub Lkl_DB_SI_S5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SI_S5.LinkClicked
        Call evento(Lkl_DB_SI_S5, "DB_SI_S5")
    End Sub
    Private Sub Lkl_DB_SI_S6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SI_S6.LinkClicked
        Call evento(Lkl_DB_SI_S6, "DB_SI_S6")
    End Sub

    ''' <summary>
    ''' Passes sender rather than the named control. sender is Lkl_habitat_galego, the only link
    ''' this handler is wired to.
    ''' </summary>
    Private Sub Lkl_habitat_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_habitat_galego.LinkClicked
        Call evento(sender, "habitat_galego")


    End Sub

    ''' <summary>
    ''' A delegate type taking a single string value, declared as a member of the form class.
    ''' </summary>
    Public Delegate Sub lanza_eventoEventHandler(ByVal valor As String)
End Class
