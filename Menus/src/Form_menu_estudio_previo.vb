' Shows a preliminary-study menu made of link labels grouped into five collapsible panels, and
' reports each selection to its owner. Every link click goes through evento, which moves the
' highlight from the previous label to the clicked one, stores the option text in opcion and
' raises lanza_evento with it. The lista_links table ties eleven of the labels to their panel, an
' id and a valor state. A panel whose Collapsed flag is True draws a status square beside each of
' its listed labels, and carga_valor_links receives the table on every form repaint and in
' refresh_menu. deshabilita_links and habilita_links swap the real click handlers for an empty one
' and back, and the licencia_colexio property decides whether the otros_documentos panel is shown.
Imports Acceso_datos.Declaraciones
Imports Tipos_de_datos.Enumerados
Public Class Form_menu_estudio_previo
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Raised only by evento, always with the same string it has just stored in opcion.
    ''' </summary>
    Public Event lanza_evento(ByVal a As String)
    ''' <summary>
    ''' Indicador que servirá para saber en que opción del menú se ha pulsado.
    ''' </summary>   
    Public opcion As String
    ''' <summary>
    ''' Variable auxiliar para controlar errores
    ''' </summary>
    Private error_txt As String
    ''' <summary>
    ''' Etiqueta que controla la que es señalada actualmente
    ''' </summary>
    Private lklabel_actual As LinkLabel
    ''' <summary>
    ''' Declares 11 elements, indices 0 to 10, which carga_estado_desarrollo fills on Load.
    ''' LinkLabel1, LinkLabel3, LinkLabel21 and the two Lkl_ labels are not in it, so they never get
    ''' a status square.
    ''' </summary>
    Public lista_links(10) As Estructuras_menus.control_desarrollo
    ''' <summary>
    ''' Passed unchanged to carga_valor_links on every form paint and in refresh_menu.
    ''' </summary>
    Public oconn_p As OleDb.OleDbConnection
    Private _licenza_colexio As Colegios_arquitectos
#Region "propiedades de la clase"
    ''' <summary>
    ''' Assigning the licence applies panel visibility straight away through
    ''' visualizar_controles_colexio.
    ''' </summary>
    Public Property licencia_colexio() As Colegios_arquitectos
        Get
            licencia_colexio = _licenza_colexio
        End Get
        Set(ByVal Value As Colegios_arquitectos)
            _licenza_colexio = Value
            ' Runs on every assignment, even when the value is unchanged, so the panel bar is
            ' refreshed each time.
            visualizar_controles_colexio(_licenza_colexio)
        End Set
    End Property
#End Region

#Region "Controladores de los eventos click de las etiquetas"
    ''' <summary>
    ''' Each handler in this region passes its label and a fixed option text to evento. That text is
    ''' what lanza_evento subscribers receive, so changing it changes what the owner of the form
    ''' sees.
    ''' </summary>
    Private Sub Lkl_Observacions_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Observacions.LinkClicked
        evento(Me.Lkl_Observacions, "observaciones")
    End Sub

    Private Sub Lkl_documentacion_necesaria_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_documentacion_necesaria.LinkClicked
        evento(Me.Lkl_documentacion_necesaria, "documentacion necesaria")
    End Sub
    ''' <summary>
    ''' Intentionally empty. deshabilita_links attaches it to fourteen labels in place of their real
    ''' handlers, so clicks on them do nothing while the menu is disabled.
    ''' </summary>
    Public Sub LinkLabel11_LinkClicked2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
    End Sub
    Public Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        evento(Me.LinkLabel11, "nombre_encargo")
    End Sub
    Public Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
         evento(Me.LinkLabel12, "definicion_trabajo")
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        evento(Me.LinkLabel13, "datos_finca")
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        evento(Me.LinkLabel14, "programa_necesidades")

    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        evento(Me.LinkLabel15, "soluciones_adoptar")
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        evento(Me.LinkLabel16, "normativa_urbanistica")

    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        evento(Me.LinkLabel7, "presupuesto")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        evento(Me.LinkLabel3, "advertencias")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        evento(Me.LinkLabel1, "definicion")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        evento(Me.LinkLabel10, "planos")
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        evento(Me.LinkLabel17, "minuta")
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        evento(Me.LinkLabel19, "comunicacion_encargo")
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        evento(Me.LinkLabel20, "declaracion_compatibilidad")
    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        evento(Me.LinkLabel21, "autorizacion_universidad")
    End Sub
#End Region

#Region "Métodos Privados"

    ''' <summary>
    ''' For a LinkLabel, the previous label loses its border and goes back to a transparent
    ''' background with white link text. The clicked label is brought to the front with a white
    ''' background and black link text. Any other control only clears the current highlight. Both
    ''' paths raise lanza_evento with the new option.
    ''' </summary>
    Private Sub evento(ByVal oControl As Control, ByVal stext_opcion As String)
        opcion = stext_opcion
        Dim a As String
        a = (oControl.GetType.ToString)

        ' Compares the exact runtime type name, so a class derived from LinkLabel would take the
        ' Else branch.
        If a = "System.Windows.Forms.LinkLabel" Then
            If lklabel_actual Is Nothing Then
                ' Implicit narrowing from Control to LinkLabel, which compiles only with Option
                ' Strict Off.
                lklabel_actual = oControl
                lklabel_actual.BringToFront()
                lklabel_actual.BackColor = Color.White
                lklabel_actual.LinkColor = Color.Black
            Else
                lklabel_actual.BorderStyle = BorderStyle.None
                lklabel_actual.BackColor = Color.Transparent
                lklabel_actual.LinkColor = Color.White
                lklabel_actual = oControl
                lklabel_actual.BringToFront()
                lklabel_actual.BackColor = Color.White
                lklabel_actual.LinkColor = Color.Black
            End If
            RaiseEvent lanza_evento(opcion)
        Else
            lklabel_actual.BorderStyle = BorderStyle.None
            lklabel_actual.BackColor = Color.Transparent
            lklabel_actual.LinkColor = Color.White
            lklabel_actual = Nothing
            RaiseEvent lanza_evento(opcion)
        End If
    End Sub
    ''' <summary>
    ''' Makes the panels behave like an accordion. When the panel that changed now has Collapsed set
    ''' to True, the other four are set to False. When it changed to False, nothing else is touched.
    ''' The branch is chosen by comparing the sender's Name with the designer names, so renaming a
    ''' panel silently skips its branch.
    ''' </summary>
    Private Sub CollapsiblePanel_collapsedChanged(ByVal sender As Menus.PnlMenuDesplegable) Handles CollapsiblePanel_definicion.Evento_cambiou_de_estado, CollapsiblePanel_memoria.Evento_cambiou_de_estado, CollapsiblePanel_otros_documentos.Evento_cambiou_de_estado, CollapsiblePanel_planos.Evento_cambiou_de_estado, CollapsiblePanel_presupuesto.Evento_cambiou_de_estado
        Dim str As String = CType(sender, PnlMenuDesplegable).Name
        Select Case str
            Case "CollapsiblePanel_definicion"
                If CollapsiblePanel_definicion.Collapsed Then
                    CollapsiblePanel_memoria.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_otros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                End If
            Case "CollapsiblePanel_memoria"
                If CollapsiblePanel_memoria.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_otros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                End If
            Case "CollapsiblePanel_presupuesto"
                If CollapsiblePanel_presupuesto.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria.Collapsed = False
                    CollapsiblePanel_otros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                End If
            Case "CollapsiblePanel_otros_documentos"
                If CollapsiblePanel_otros_documentos.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                End If
            Case "CollapsiblePanel_planos"
                If CollapsiblePanel_planos.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                    CollapsiblePanel_memoria.Collapsed = False
                    CollapsiblePanel_otros_documentos.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Starts with only the definicion panel at True. It then fills lista_links; until that runs,
    ''' every entry's panel is Nothing, so the panel Paint loops match nothing and draw nothing.
    ''' </summary>
    Private Sub Form_menu_estudio_previo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CollapsiblePanel_definicion.Collapsed = True
        CollapsiblePanel_memoria.Collapsed = False
        CollapsiblePanel_presupuesto.Collapsed = False
        CollapsiblePanel_otros_documentos.Collapsed = False
        CollapsiblePanel_planos.Collapsed = False

        carga_estado_desarrollo()
    End Sub
    ''' <summary>
    ''' Entries 0 to 5 belong to memoria, 6 to 8 to otros_documentos, 9 to planos and 10 to
    ''' presupuesto, and none belongs to definicion. Every valor starts at 0, which pinta_cuadrado
    ''' draws as an empty white square.
    ''' </summary>
    Private Sub carga_estado_desarrollo()
        lista_links(0).link = LinkLabel11
        lista_links(0).valor = 0
        lista_links(0).panel = CollapsiblePanel_memoria
        lista_links(0).id = 11

        lista_links(1).link = LinkLabel12
        lista_links(1).valor = 0
        lista_links(1).panel = CollapsiblePanel_memoria
        lista_links(1).id = 12

        lista_links(2).link = LinkLabel13
        lista_links(2).valor = 0
        lista_links(2).panel = CollapsiblePanel_memoria
        lista_links(2).id = 13

        lista_links(3).link = LinkLabel14
        lista_links(3).valor = 0
        lista_links(3).panel = CollapsiblePanel_memoria
        lista_links(3).id = 14

        lista_links(4).link = LinkLabel15
        lista_links(4).valor = 0
        lista_links(4).panel = CollapsiblePanel_memoria
        lista_links(4).id = 15

        lista_links(5).link = LinkLabel16
        lista_links(5).valor = 0
        lista_links(5).panel = CollapsiblePanel_memoria
        ' The id does not follow the label number here: LinkLabel16 gets 23, and LinkLabel19 and
        ' LinkLabel20 get 18 and 19.
        lista_links(5).id = 23

        lista_links(6).link = LinkLabel17
        lista_links(6).valor = 0
        lista_links(6).panel = CollapsiblePanel_otros_documentos
        lista_links(6).id = 17

        lista_links(7).link = LinkLabel19
        lista_links(7).valor = 0
        lista_links(7).panel = CollapsiblePanel_otros_documentos
        lista_links(7).id = 18

        lista_links(8).link = LinkLabel20
        lista_links(8).valor = 0
        lista_links(8).panel = CollapsiblePanel_otros_documentos
        lista_links(8).id = 19

        lista_links(9).link = LinkLabel10
        lista_links(9).valor = 0
        lista_links(9).panel = CollapsiblePanel_planos
        lista_links(9).id = 20

        lista_links(10).link = LinkLabel7
        lista_links(10).valor = 0
        lista_links(10).panel = CollapsiblePanel_presupuesto
        lista_links(10).id = 21
    End Sub
    ''' <summary>
    ''' Detaches the real handlers, including those attached through Handles at construction, and
    ''' attaches the empty LinkLabel11_LinkClicked2 to the same fourteen labels. Lkl_Observacions
    ''' and Lkl_documentacion_necesaria are not included, so their clicks keep calling evento. Calls
    ''' need to alternate with habilita_links, because AddHandler does not check for duplicates: two
    ''' habilita_links calls in a row would attach each real handler twice and raise lanza_evento
    ''' twice per click.
    ''' </summary>
    Public Sub deshabilita_links()
        RemoveHandler LinkLabel11.LinkClicked, AddressOf LinkLabel11_LinkClicked
        RemoveHandler LinkLabel12.LinkClicked, AddressOf LinkLabel12_LinkClicked
        RemoveHandler LinkLabel13.LinkClicked, AddressOf LinkLabel13_LinkClicked
        RemoveHandler LinkLabel14.LinkClicked, AddressOf LinkLabel14_LinkClicked
        RemoveHandler LinkLabel15.LinkClicked, AddressOf LinkLabel15_LinkClicked
        RemoveHandler LinkLabel16.LinkClicked, AddressOf LinkLabel16_LinkClicked
        RemoveHandler LinkLabel17.LinkClicked, AddressOf LinkLabel17_LinkClicked
        RemoveHandler LinkLabel19.LinkClicked, AddressOf LinkLabel19_LinkClicked
        RemoveHandler LinkLabel20.LinkClicked, AddressOf LinkLabel20_LinkClicked
        RemoveHandler LinkLabel21.LinkClicked, AddressOf LinkLabel21_LinkClicked
        RemoveHandler LinkLabel1.LinkClicked, AddressOf LinkLabel1_LinkClicked
        RemoveHandler LinkLabel10.LinkClicked, AddressOf LinkLabel10_LinkClicked
        RemoveHandler LinkLabel3.LinkClicked, AddressOf LinkLabel3_LinkClicked
        RemoveHandler LinkLabel7.LinkClicked, AddressOf LinkLabel7_LinkClicked

        AddHandler LinkLabel11.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel12.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel13.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel14.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel15.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel16.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel17.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel19.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel20.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel21.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel1.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel10.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel3.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        AddHandler LinkLabel7.LinkClicked, AddressOf LinkLabel11_LinkClicked2
    End Sub
    ''' <summary>
    ''' The exact reverse of deshabilita_links: it removes the empty handler from the same fourteen
    ''' labels and reattaches each label's own handler.
    ''' </summary>
    Public Sub habilita_links()
        RemoveHandler LinkLabel11.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel12.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel13.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel14.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel15.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel16.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel17.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel19.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel20.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel21.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel1.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel10.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel3.LinkClicked, AddressOf LinkLabel11_LinkClicked2
        RemoveHandler LinkLabel7.LinkClicked, AddressOf LinkLabel11_LinkClicked2

        AddHandler LinkLabel11.LinkClicked, AddressOf LinkLabel11_LinkClicked
        AddHandler LinkLabel12.LinkClicked, AddressOf LinkLabel12_LinkClicked
        AddHandler LinkLabel13.LinkClicked, AddressOf LinkLabel13_LinkClicked
        AddHandler LinkLabel14.LinkClicked, AddressOf LinkLabel14_LinkClicked
        AddHandler LinkLabel15.LinkClicked, AddressOf LinkLabel15_LinkClicked
        AddHandler LinkLabel16.LinkClicked, AddressOf LinkLabel16_LinkClicked
        AddHandler LinkLabel17.LinkClicked, AddressOf LinkLabel17_LinkClicked
        AddHandler LinkLabel19.LinkClicked, AddressOf LinkLabel19_LinkClicked
        AddHandler LinkLabel20.LinkClicked, AddressOf LinkLabel20_LinkClicked
        AddHandler LinkLabel21.LinkClicked, AddressOf LinkLabel21_LinkClicked
        AddHandler LinkLabel1.LinkClicked, AddressOf LinkLabel1_LinkClicked
        AddHandler LinkLabel10.LinkClicked, AddressOf LinkLabel10_LinkClicked
        AddHandler LinkLabel3.LinkClicked, AddressOf LinkLabel3_LinkClicked
        AddHandler LinkLabel7.LinkClicked, AddressOf LinkLabel7_LinkClicked
    End Sub
    ''' <summary>
    ''' Draws an 8 by 8 marker 12 pixels to the left of the label's Left and 2 pixels below its Top,
    ''' in the coordinates of the label's parent. For example, a label at Left 30, Top 40 gets a
    ''' square from (18, 42) to (26, 50). A valor of 0 draws a white outline, 1 an orange fill and 2
    ''' a green fill. Any other value draws nothing.
    ''' </summary>
    Public Sub pinta_cuadrado(ByVal indice As Integer, ByVal grf As Graphics)
        Dim pt_X As Integer = lista_links(indice).link.Left
        Dim pt_Y As Integer = lista_links(indice).link.Top

        Select Case lista_links(indice).valor
            Case 0
                grf.DrawRectangle(System.Drawing.Pens.White, pt_X - 12, pt_Y + 2, 8, 8)
            Case 1
                grf.FillRectangle(System.Drawing.Brushes.Orange, pt_X - 12, pt_Y + 2, 8, 8)
            Case 2
                grf.FillRectangle(System.Drawing.Brushes.Green, pt_X - 12, pt_Y + 2, 8, 8)
        End Select

    End Sub
    ''' <summary>
    ''' Draws only while the sending panel has Collapsed set to True. It takes a new Graphics from
    ''' CreateGraphics instead of e.Graphics and disposes it after the loop. All 11 entries are
    ''' scanned, and only those whose panel is the sender are painted. sender.name is late bound, so
    ''' it resolves at run time.
    ''' </summary>
    Private Sub CollapsiblePanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles CollapsiblePanel_definicion.Paint, CollapsiblePanel_memoria.Paint, CollapsiblePanel_otros_documentos.Paint, CollapsiblePanel_planos.Paint, CollapsiblePanel_presupuesto.Paint
        Dim grf As Graphics
        Dim i As Integer
        Select Case sender.name
            Case "CollapsiblePanel_definicion"
                If CollapsiblePanel_definicion.Collapsed Then
                    grf = CollapsiblePanel_definicion.CreateGraphics

                    For i = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
            Case "CollapsiblePanel_memoria"
                If CollapsiblePanel_memoria.Collapsed Then
                    grf = CollapsiblePanel_memoria.CreateGraphics

                    For i = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
            Case "CollapsiblePanel_presupuesto"
                If CollapsiblePanel_presupuesto.Collapsed Then
                    grf = CollapsiblePanel_presupuesto.CreateGraphics

                    For i = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
            Case "CollapsiblePanel_otros_documentos"
                If CollapsiblePanel_otros_documentos.Collapsed Then
                    grf = CollapsiblePanel_otros_documentos.CreateGraphics

                    For i = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
            Case "CollapsiblePanel_planos"
                If CollapsiblePanel_planos.Collapsed Then
                    grf = CollapsiblePanel_planos.CreateGraphics

                    For i = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Runs on every repaint of the form, so carga_valor_links is called each time the form is
    ''' invalidated, not only when refresh_menu is used.
    ''' </summary>
    Private Sub Form_menu_estudio_previo_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        carga_valor_links(lista_links, idiomaToInt, oconn_p)
    End Sub
    ''' <summary>
    ''' First passes the table to carga_valor_links, then repaints the panel whose name matches
    ''' case-insensitively. For example, "Planos" becomes "planos" and refreshes only the planos
    ''' panel. An empty string refreshes all four, while definicion and any unmatched name refresh
    ''' no panel. Me.Refresh always runs at the end and triggers the form Paint handler, which calls
    ''' carga_valor_links again.
    ''' </summary>
    Public Sub refresh_menu(ByVal menu As String)

        carga_valor_links(Me.lista_links, idiomaToInt, oconn_p)

        Select Case LCase(menu)
            Case "memoria"
                Me.CollapsiblePanel_memoria.Refresh()
            Case "presupuesto"
                Me.CollapsiblePanel_presupuesto.Refresh()
            Case "otros documentos"
                Me.CollapsiblePanel_otros_documentos.Refresh()
            Case "planos"
                Me.CollapsiblePanel_planos.Refresh()
            Case ""
                Me.CollapsiblePanel_memoria.Refresh()
                Me.CollapsiblePanel_presupuesto.Refresh()
                Me.CollapsiblePanel_otros_documentos.Refresh()
                Me.CollapsiblePanel_planos.Refresh()
        End Select
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Only VALENCIA shows the otros_documentos panel; ALICANTE_CASTELLON and any other value hide
    ''' it. Every branch then calls Refrescar_menu on CollapsiblePanelBar1 so the bar reflects the
    ''' new visibility.
    ''' </summary>
    Private Sub visualizar_controles_colexio(ByVal licenza_colexio As Colegios_arquitectos)
        Select Case licenza_colexio
            Case Colegios_arquitectos.VALENCIA
                Me.CollapsiblePanel_otros_documentos.Visible = True
                CollapsiblePanelBar1.Refrescar_menu()
            Case Colegios_arquitectos.ALICANTE_CASTELLON
                CollapsiblePanel_otros_documentos.Visible = False
                CollapsiblePanelBar1.Refrescar_menu()
            Case Else
                CollapsiblePanel_otros_documentos.Visible = False
                CollapsiblePanelBar1.Refrescar_menu()
        End Select
    End Sub

#End Region

End Class
