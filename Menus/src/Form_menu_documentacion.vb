' Shows a menu of collapsible panels whose link labels each raise lanza_evento with a fixed option
' key, after highlighting the clicked link. On Load, carga_estado_desarrollo binds twenty links to
' CollapsiblePanel3 or CollapsiblePanel4, each with an id and a valor of 0. Each repaint of the
' form, and each refresh_menu call, hands lista_links to carga_valor_links along with the language
' from idiomaToInt and oconn_p. The panel Paint handler then draws a small status square beside
' every enabled link whose entry belongs to that panel. Because pinta_cuadrado reads
' lista_links(i).link, the Load step must run before any panel paint that reaches it.
Option Explicit On
Public Class Form_menu_documentacion
    Inherits formulario_resx.form_resx

    Private error_txt As String = ""
    ''' <summary>
    ''' Bounds 0 to 19 give twenty entries, and carga_estado_desarrollo fills every one of them; an
    ''' index outside 0..19 throws.
    ''' </summary>
    Public lista_links(19) As Estructuras_menus.control_desarrollo
    ''' <summary>
    ''' The link that currently carries the highlight. It stays Nothing until the first click, which
    ''' is why evento has a separate branch for that case.
    ''' </summary>
    Private lklabel_actual As LinkLabel
    ''' <summary>
    ''' evento sets this before raising lanza_evento, so a handler that reads the form's opcion sees
    ''' the same key it receives.
    ''' </summary>
    Public opcion As String
    ''' <summary>
    ''' Passed unchanged to carga_valor_links on every form paint and every refresh_menu call, so it
    ''' has to be assigned before the form is first painted.
    ''' </summary>
    Public oconn_p As OleDb.OleDbConnection
    Private _licenza_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos

    Public Event lanza_evento(ByVal opcion As String)

    ''' <summary>
    ''' Setting the licence immediately shows or hides the TORTAFEN panel.
    ''' </summary>
    Public Property licencia_colexio() As Tipos_de_datos.Enumerados.Colegios_arquitectos
        Get
            Return _licenza_colexio
        End Get
        Set(ByVal Value As Tipos_de_datos.Enumerados.Colegios_arquitectos)
            _licenza_colexio = Value
            ' Visibility is reapplied on every assignment, even when the value has not changed, so
            ' Refrescar_menu runs each time.
            visualizar_controles_colexio(_licenza_colexio)
        End Set
    End Property

#Region "Manejadores eventos"
    Private Sub Form_menu_documentacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' After Load, only CollapsiblePanel3 has Collapsed = True, which is the same single-True
        ' state that CollapsiblePanel_collapsedChanged keeps. The Paint handler draws markers only
        ' for a panel whose Collapsed is True.
        Me.CollapsiblePanel1.Collapsed = False
        Me.CollapsiblePanel2.Collapsed = False
        Me.CollapsiblePanel3.Collapsed = True
        Me.CollapsiblePanel4.Collapsed = False
        ' This must run before any panel paint, because pinta_cuadrado dereferences the link
        ' stored in each entry.
        carga_estado_desarrollo()
    End Sub

    ''' <summary>
    ''' The previous link is first reset to no border, a transparent background and white text, and
    ''' then the sender gets a border, a white background and black text and is brought to the
    ''' front. Clicking the same link again resets it and highlights it once more, and the event is
    ''' still raised.
    ''' </summary>
    Private Sub evento(ByVal sender As Object, ByVal stext_opcion As String)
        Me.opcion = stext_opcion
        If lklabel_actual Is Nothing Then
            lklabel_actual = CType(sender, LinkLabel)
            lklabel_actual.BringToFront()
            lklabel_actual.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            lklabel_actual.BackColor = Color.White
            Me.lklabel_actual.LinkColor = Color.Black
        Else
            Me.lklabel_actual.BorderStyle = Windows.Forms.BorderStyle.None
            Me.lklabel_actual.BackColor = Color.Transparent
            Me.lklabel_actual.LinkColor = Color.White
            lklabel_actual = CType(sender, LinkLabel)
            lklabel_actual.BringToFront()
            lklabel_actual.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            lklabel_actual.BackColor = Color.White
            Me.lklabel_actual.LinkColor = Color.Black
        End If
        RaiseEvent lanza_evento(opcion)
    End Sub

    ''' <summary>
    ''' Keeps at most one panel with Collapsed = True. When a panel becomes True, the other three
    ''' are set to False; when a panel becomes False, nothing happens. If setting the others raises
    ''' this event again, those calls take the False path and stop there. The dispatch uses the
    ''' controls' Name strings, so renaming a panel means updating these cases.
    ''' </summary>
    Private Sub CollapsiblePanel_collapsedChanged(ByVal sender As PnlMenuDesplegable) Handles CollapsiblePanel3.Evento_cambiou_de_estado, CollapsiblePanel4.Evento_cambiou_de_estado, CollapsiblePanel1.Evento_cambiou_de_estado, CollapsiblePanel2.Evento_cambiou_de_estado
        Select Case sender.Name

            Case "CollapsiblePanel1"
                If Me.CollapsiblePanel1.Collapsed = True Then
                    Me.CollapsiblePanel2.Collapsed = False
                    Me.CollapsiblePanel3.Collapsed = False
                    Me.CollapsiblePanel4.Collapsed = False
                End If
            Case "CollapsiblePanel2"
                If Me.CollapsiblePanel2.Collapsed = True Then
                    Me.CollapsiblePanel1.Collapsed = False
                    Me.CollapsiblePanel3.Collapsed = False
                    Me.CollapsiblePanel4.Collapsed = False
                End If
            Case "CollapsiblePanel3"
                If Me.CollapsiblePanel3.Collapsed = True Then
                    Me.CollapsiblePanel1.Collapsed = False
                    Me.CollapsiblePanel2.Collapsed = False
                    Me.CollapsiblePanel4.Collapsed = False
                End If

            Case "CollapsiblePanel4"
                If Me.CollapsiblePanel4.Collapsed = True Then
                    Me.CollapsiblePanel1.Collapsed = False
                    Me.CollapsiblePanel2.Collapsed = False
                    Me.CollapsiblePanel3.Collapsed = False
                End If
        End Select
    End Sub
#End Region
#Region "Manejadores evento links documentacion"
    ''' <summary>
    ''' Each handler passes a fixed option key that lanza_evento subscribers receive, so changing a
    ''' string changes which action a listener matches.
    ''' </summary>
    Private Sub LinkLb_doc_4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_4.LinkClicked
        evento(sender, "Fact_honorarios")
    End Sub
    Private Sub LinkLb_doc_5_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_5.LinkClicked
        evento(sender, "oficio_direcc")
    End Sub
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        evento(sender, "informacion_LOE")
    End Sub
    Private Sub LinkLb_doc_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_1.LinkClicked
        evento(sender, "contrato_pres")
    End Sub
    Private Sub LinkLb_doc_10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_10.LinkClicked
        evento(sender, "reconocimento_comp")
    End Sub
    Private Sub LinkLb_doc_11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_11.LinkClicked
        evento(sender, "solicitud_visado")
    End Sub


    Private Sub LinkLb_doc_9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_9.LinkClicked
        evento(sender, "certificacion_tecnica_solidez")
    End Sub
    Private Sub LinkLb_doc_7_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_7.LinkClicked
        evento(sender, "final_obra_menor")
    End Sub
    Private Sub LinkLb_doc_2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_2.LinkClicked
        evento(sender, "comunicacion_encargo")
    End Sub
    Private Sub LinkLb_doc_6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_6.LinkClicked
        evento(sender, "final_obra_mayor")
    End Sub
#End Region
#Region "Manejadores evento links ley ordenacion de edificacion"
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        evento(sender, "notif_final_loe")
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        evento(sender, "relacion_agentes")
    End Sub
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        evento(sender, "liquidacion_final_loe")
    End Sub
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        evento(sender, "acta_manifestaciones_pro_cons")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        evento(sender, "acta_edif_terminado_rechazo")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        evento(sender, "acta_subsanacion_defectos_reservas")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        evento(sender, "acta_subsanacion_defectos_edificio_terminado")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        evento(sender, "acta_comienzo_obra")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        evento(sender, "acta_recepcion_edificio_terminado")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        evento(sender, "acta_recepcion_parcial_obras")
    End Sub

    ''' <summary>
    ''' This link is grouped with the LOE handlers here, but carga_estado_desarrollo places its
    ''' entry on CollapsiblePanel3 rather than CollapsiblePanel4.
    ''' </summary>
    Private Sub LinkLb_doc_13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLb_doc_13.LinkClicked
        evento(sender, "copia_documentos")
    End Sub
#End Region

    ''' <summary>
    ''' Entries 0 to 9 belong to CollapsiblePanel3 and entries 10 to 19 to CollapsiblePanel4. The
    ''' ids are per-link codes and are not sequential: 1, 18, 17, 4, 5, 6, 7, 19, 9, 61 on panel 3
    ''' and 46 to 55 on panel 4. Every valor starts at 0, which pinta_cuadrado draws as an outlined
    ''' square. The array index is what the paint loop passes to pinta_cuadrado, so the slot order
    ''' matters.
    ''' </summary>
    Private Sub carga_estado_desarrollo()
        lista_links(0).link = Me.LinkLb_doc_1
        lista_links(0).valor = 0
        lista_links(0).panel = Me.CollapsiblePanel3
        lista_links(0).id = 1

        lista_links(1).link = Me.LinkLb_doc_2
        lista_links(1).valor = 0
        lista_links(1).panel = Me.CollapsiblePanel3
        lista_links(1).id = 18


        lista_links(2).link = Me.LinkLb_doc_4
        lista_links(2).valor = 0
        lista_links(2).panel = Me.CollapsiblePanel3
        lista_links(2).id = 17

        lista_links(3).link = Me.LinkLb_doc_5
        lista_links(3).valor = 0
        lista_links(3).panel = Me.CollapsiblePanel3
        lista_links(3).id = 4

        lista_links(4).link = Me.LinkLb_doc_6
        lista_links(4).valor = 0
        lista_links(4).panel = Me.CollapsiblePanel3
        lista_links(4).id = 5

        lista_links(5).link = Me.LinkLb_doc_7
        lista_links(5).valor = 0
        lista_links(5).panel = Me.CollapsiblePanel3
        lista_links(5).id = 6

        lista_links(6).link = Me.LinkLb_doc_9
        lista_links(6).valor = 0
        lista_links(6).panel = Me.CollapsiblePanel3
        lista_links(6).id = 7

        lista_links(7).link = Me.LinkLb_doc_10
        lista_links(7).valor = 0
        lista_links(7).panel = Me.CollapsiblePanel3
        lista_links(7).id = 19

        lista_links(8).link = Me.LinkLb_doc_11
        lista_links(8).valor = 0
        lista_links(8).panel = Me.CollapsiblePanel3
        lista_links(8).id = 9

        lista_links(9).link = Me.LinkLb_doc_13
        lista_links(9).valor = 0
        lista_links(9).panel = Me.CollapsiblePanel3
        lista_links(9).id = 61

        lista_links(10).link = Me.LinkLabel11
        lista_links(10).valor = 0
        lista_links(10).panel = Me.CollapsiblePanel4
        lista_links(10).id = 46

        lista_links(11).link = Me.LinkLabel10
        lista_links(11).valor = 0
        lista_links(11).panel = Me.CollapsiblePanel4
        lista_links(11).id = 47

        lista_links(12).link = Me.LinkLabel9
        lista_links(12).valor = 0
        lista_links(12).panel = Me.CollapsiblePanel4
        lista_links(12).id = 48

        lista_links(13).link = Me.LinkLabel8
        lista_links(13).valor = 0
        lista_links(13).panel = Me.CollapsiblePanel4
        lista_links(13).id = 49

        lista_links(14).link = Me.LinkLabel7
        lista_links(14).valor = 0
        lista_links(14).panel = Me.CollapsiblePanel4
        lista_links(14).id = 50

        lista_links(15).link = Me.LinkLabel6
        lista_links(15).valor = 0
        lista_links(15).panel = Me.CollapsiblePanel4
        lista_links(15).id = 51

        lista_links(16).link = Me.LinkLabel5
        lista_links(16).valor = 0
        lista_links(16).panel = Me.CollapsiblePanel4
        lista_links(16).id = 52

        lista_links(17).link = Me.LinkLabel4
        lista_links(17).valor = 0
        lista_links(17).panel = Me.CollapsiblePanel4
        lista_links(17).id = 53

        lista_links(18).link = Me.LinkLabel3
        lista_links(18).valor = 0
        lista_links(18).panel = Me.CollapsiblePanel4
        lista_links(18).id = 54

        lista_links(19).link = Me.LinkLabel1
        lista_links(19).valor = 0
        lista_links(19).panel = Me.CollapsiblePanel4
        lista_links(19).id = 55

    End Sub
    ''' <summary>
    ''' Draws an 8x8 marker 12 pixels to the left of the link and 2 pixels below its top. For
    ''' example, a link at Left 30 and Top 40 gets a square from (18,42) to (26,50). Left and Top
    ''' are relative to the link's parent, so grf must come from that panel. A valor of 0 draws a
    ''' white outline, 1 fills the square orange, 2 fills it green, and any other value draws
    ''' nothing.
    ''' </summary>
    Public Sub pinta_cuadrado(ByVal indice As Integer, ByVal grf As Graphics)
        Dim x As Integer = lista_links(indice).link.Left
        Dim y As Integer = lista_links(indice).link.Top

        ' Disabled links get no marker at all; this check runs after x and y are read, so a
        ' Nothing link still throws before it is reached.
        If lista_links(indice).link.Enabled = False Then Return

        Select Case lista_links(indice).valor
            Case 0
                grf.DrawRectangle(Pens.White, x - 12, y + 2, 8, 8)
            Case 1
                grf.FillRectangle(Brushes.Orange, x - 12, y + 2, 8, 8)
            Case 2
                grf.FillRectangle(Brushes.Green, x - 12, y + 2, 8, 8)
        End Select
    End Sub
    ''' <summary>
    ''' Only CollapsiblePanel3 and CollapsiblePanel4 have cases, so painting panels 1 and 2 draws
    ''' nothing. Drawing goes through CreateGraphics instead of e.Graphics, and that object is
    ''' disposed once the loop ends.
    ''' </summary>
    Private Sub CollapsiblePanel_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles CollapsiblePanel3.Paint, CollapsiblePanel4.Paint, CollapsiblePanel1.Paint, CollapsiblePanel2.Paint
        Dim y As Integer
        Dim grf As Graphics
        Dim nombre_panel As Object = sender.name
        Select Case nombre_panel
            Case "CollapsiblePanel4"

                If CollapsiblePanel4.Collapsed = True Then
                    grf = CollapsiblePanel4.CreateGraphics
                    For y = 0 To lista_links.Length - 1
                        ' Entries are matched to the panel being painted by object reference, so
                        ' the panel stored in each entry decides where its marker appears.
                        If lista_links(y).panel Is sender Then
                            pinta_cuadrado(y, grf)
                        End If

                    Next

                    grf.Dispose()
                    grf = Nothing
                End If
            Case "CollapsiblePanel3"
                Dim j As Integer
                If CollapsiblePanel3.Collapsed = True Then
                    Dim grf1 As Graphics
                    grf1 = CollapsiblePanel3.CreateGraphics
                    For j = 0 To lista_links.Length - 1
                        If lista_links(j).panel Is sender Then
                            pinta_cuadrado(j, grf1)
                        End If
                    Next

                    grf1.Dispose()
                    grf1 = Nothing
                End If

        End Select
    End Sub
    ''' <summary>
    ''' This handles the form's own Paint event, whatever the method name suggests. It reloads the
    ''' link values with the current language and connection on every repaint of the form.
    ''' </summary>
    Sub frm_menu_estudio_previo_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim idioma As Integer = idiomaToInt()
        carga_valor_links(lista_links, idioma, oconn_p)
    End Sub

    ''' <summary>
    ''' The menu key is lowercased, so "DOC_LOE" becomes "doc_loe" and repaints only
    ''' CollapsiblePanel4. "doc", "otros documentos" and "memoria" repaint CollapsiblePanel3, and an
    ''' empty string repaints both. Any other key reloads the values but repaints nothing.
    ''' </summary>
    Sub refresh_menu(ByVal menu As String)
        Dim idioma As Integer = idiomaToInt()
        carga_valor_links(lista_links, idioma, oconn_p)
        Dim menu_con As String = LCase(menu)

        Select Case menu_con
            Case "doc", "otros documentos", "memoria"
                ' Refresh repaints the panel straight away, which runs CollapsiblePanel_Paint and
                ' redraws the markers from the values just reloaded.
                CollapsiblePanel3.Refresh()
                Return
            Case "doc_loe"
                CollapsiblePanel4.Refresh()
                Return

            Case ""
                CollapsiblePanel3.Refresh()
                CollapsiblePanel4.Refresh()
        End Select
    End Sub
    ''' <summary>
    ''' Only TORTAFEN shows CollapsiblePanel3; COAM and every other value hide it. Refrescar_menu is
    ''' called after each visibility change.
    ''' </summary>
    Private Sub visualizar_controles_colexio(ByVal licenza_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos)
        Select Case licenza_colexio
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.TORTAFEN
                ' CollapsiblePanel3 holds lista_links entries 0 to 9, so its visibility decides
                ' whether those links and their markers can be seen.
                Me.CollapsiblePanel3.Visible = True
                Me.CollapsiblePanelBar1.Refrescar_menu()

            ' The COAM branch does the same as Case Else; it is listed separately only as its own
            ' case.
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.COAM
                Me.CollapsiblePanel3.Visible = False
                Me.CollapsiblePanelBar1.Refrescar_menu()
            Case Else

                Me.CollapsiblePanel3.Visible = False
                Me.CollapsiblePanelBar1.Refrescar_menu()
        End Select
    End Sub
End Class
