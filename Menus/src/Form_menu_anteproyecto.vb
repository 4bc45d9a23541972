' Side menu of clickable section links grouped in five collapsible panels, with a coloured status
' square beside each link registered in lista_links. A click goes through evento, which moves the
' highlight to the clicked link, stores its option key in opcion and raises lanza_evento for
' whoever listens. carga_estado_desarrollo, run on Load, binds links to panels in lista_links.
' carga_valor_links fills in their status values on every form paint and in refresh_menu, and the
' panel Paint handler draws them through pinta_cuadrado. Setting licencia_colexio shows or hides
' the other-documents panel and refreshes the panel bar.
Imports Tipos_de_datos
Imports Estructuras_menus
Imports funciones_menus
Imports OleDb

Public Class Form_menu_anteproyecto
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Raised by evento after every click with the option key just stored in opcion, so a handler
    ''' can read either the argument or opcion.
    ''' </summary>
    Public Event lanza_evento(ByVal a As String)
    ''' <summary>
    ''' Nothing until the first click; evento needs the previous link here to restore its plain look
    ''' before highlighting the new one.
    ''' </summary>
    Private lklabel_actual As LinkLabel ' controla o link que foi pinchado
    ''' <summary>
    ''' Overwritten at the start of evento, before lanza_evento is raised.
    ''' </summary>
    Public opcion As String ' controla a opcion pinchada no menu para cargar os formularios
    Private error_txt As String ' para mostrar erros das conexión ca bd
    ''' <summary>
    ''' Declared with upper bound 11, so it has 12 slots; carga_estado_desarrollo fills indexes 0 to
    ''' 10, and the paint code reads the panel and valor of each entry.
    ''' </summary>
    Public lista_links(11) As control_desarrollo ' vector que carga o nome do link, se esta completado total, parcial ou en balero, o panel onde esta contido
    ''' <summary>
    ''' Passed unchanged to carga_valor_links from Form_Paint and refresh_menu; this class never
    ''' opens or closes it.
    ''' </summary>
    Public oconn_p As OleDbConnection 'conexio a bd con datos enerales de traballo
    ''' <summary>
    ''' Backing field written only through licencia_colexio, which also applies the panel visibility
    ''' for that value.
    ''' </summary>
    Private _licenza_colexio As Enumerados.Colegios_arquitectos

    Public Property licencia_colexio() As Enumerados.Colegios_arquitectos
        Get
            Return _licenza_colexio
        End Get
        Set(ByVal value As Enumerados.Colegios_arquitectos)
            _licenza_colexio = value
            ' Setting the property, even to the value it already holds, re-applies visibility and
            ' refreshes the panel bar.
            visualizar_controles_colexio(_licenza_colexio)
        End Set
    End Property
    ''' <summary>
    ''' Each LinkClicked handler only forwards its link and a fixed option key to evento; the key,
    ''' not the control name, is what listeners of lanza_evento receive, and some keys contain
    ''' spaces, such as "autorizacion universidad".
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        evento(LinkLabel1, "definicion")
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        evento(LinkLabel3, "advertencias")
    End Sub
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        evento(LinkLabel11, "nombre_encargo")
    End Sub
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        evento(LinkLabel12, "definicion_trabajo")
    End Sub
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        evento(LinkLabel13, "datos_finca")
    End Sub
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        evento(LinkLabel14, "programa_necesidades")
    End Sub
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        evento(LinkLabel15, "soluciones_adoptar")
    End Sub
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        evento(LinkLabel16, "normativa_urbanistica")
    End Sub
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        evento(LinkLabel7, "presupuesto")
    End Sub
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        evento(LinkLabel17, "minuta")
    End Sub
    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        evento(LinkLabel19, "comunicacion_encargo")
    End Sub
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        evento(LinkLabel20, "declaracion_compatibilidad")
    End Sub
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        evento(LinkLabel21, "autorizacion universidad")
    End Sub
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        evento(LinkLabel10, "planos")
    End Sub
    Private Sub Lkl_Observacions_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Observacions.LinkClicked
        evento(Lkl_Observacions, "observaciones")
    End Sub
    Private Sub Lkl_documentacion_necesaria_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_documentacion_necesaria.LinkClicked
        evento(Lkl_documentacion_necesaria, "documentacion necesaria")
    End Sub
    Private Sub Form_menu_anteproyecto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cargamos xa gardar o estado de esenvolvemento de cada pestana ??

        CollapsiblePanel_xeralidades.Collapsed = True
        ' Only the general panel starts with Collapsed set to True, the state in which
        ' CollapsiblePanel_Paint draws status squares and which CollapsiblePanel_CollapsedChanged
        ' keeps exclusive.
        CollapsiblePanel_memoria.Collapsed = False
        CollapsiblePanel_presupuesto.Collapsed = False
        CollapsiblePanel_otros_documentos.Collapsed = False
        CollapsiblePanel_planos.Collapsed = False
        ' The entries built here keep valor 0, a white outline square, until carga_valor_links
        ' overwrites them.
        carga_estado_desarrollo()
    End Sub
    Private Sub evento(ByVal oControl As Control, ByVal stext_opcion As String)
        ' Stored before the type check, so both branches raise the event with the new key.
        opcion = stext_opcion
        ' Only an exact System.Windows.Forms.LinkLabel type string matches the first case; a
        ' control of a derived type falls to Case Else, which removes the highlight instead of
        ' moving it.
        Select Case oControl.GetType.ToString
            Case "System.Windows.Forms.LinkLabel"
                If lklabel_actual Is Nothing Then
                    lklabel_actual = oControl
                    lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                    lklabel_actual.BringToFront()
                    lklabel_actual.BackColor = Color.White
                    lklabel_actual.LinkColor = Color.Black
                Else
                    ' Restoring the old link before reassigning keeps a single link highlighted;
                    ' clicking the same link again resets and re-highlights it, so it stays
                    ' marked.
                    lklabel_actual.BorderStyle = BorderStyle.None
                    lklabel_actual.BackColor = Color.Transparent
                    lklabel_actual.LinkColor = Color.White

                    lklabel_actual = oControl
                    lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                    lklabel_actual.BringToFront()
                    lklabel_actual.BackColor = Color.White
                    lklabel_actual.LinkColor = Color.Black
                End If
                ' Raised only after the highlight has moved, so a handler already sees the new
                ' link marked.
                RaiseEvent lanza_evento(opcion)
            Case Else
                lklabel_actual.BorderStyle = BorderStyle.None
                lklabel_actual.BackColor = Color.Transparent
                lklabel_actual.LinkColor = Color.White
                ' Clearing the field sends the next LinkLabel click through the first branch.
                lklabel_actual = Nothing
                RaiseEvent lanza_evento(opcion)
        End Select
    End Sub
    ''' <summary>
    ''' Acts only when the sender's Collapsed became True, setting it False on the other four
    ''' panels, so at most one panel keeps Collapsed True. Because a False state is ignored, any
    ''' events raised by those assignments stop there. Example: planos set True while memoria is
    ''' True leaves memoria False.
    ''' </summary>
    Private Sub CollapsiblePanel_CollapsedChanged(ByVal sender As PnlMenuDesplegable) Handles CollapsiblePanel_xeralidades.Evento_cambiou_de_estado, CollapsiblePanel_memoria.Evento_cambiou_de_estado, CollapsiblePanel_presupuesto.Evento_cambiou_de_estado, CollapsiblePanel_otros_documentos.Evento_cambiou_de_estado, CollapsiblePanel_planos.Evento_cambiou_de_estado
        Select Case sender.Name  ' controla que estado ten os demais paneles
            Case "CollapsiblePanel_xeralidades"
                If CollapsiblePanel_xeralidades.Collapsed Then
                    CollapsiblePanel_memoria.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_otros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                End If
            Case "CollapsiblePanel_memoria"
                If CollapsiblePanel_memoria.Collapsed Then
                    CollapsiblePanel_xeralidades.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_otros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                End If

            Case "CollapsiblePanel_presupuesto"
                If CollapsiblePanel_presupuesto.Collapsed Then
                    CollapsiblePanel_xeralidades.Collapsed = False
                    CollapsiblePanel_memoria.Collapsed = False
                    CollapsiblePanel_otros_documentos.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                End If
            Case "CollapsiblePanel_otros_documentos"
                If CollapsiblePanel_otros_documentos.Collapsed Then
                    CollapsiblePanel_xeralidades.Collapsed = False
                    CollapsiblePanel_memoria.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                    CollapsiblePanel_planos.Collapsed = False
                End If
            Case "CollapsiblePanel_planos"
                If CollapsiblePanel_planos.Collapsed Then
                    CollapsiblePanel_xeralidades.Collapsed = False
                    CollapsiblePanel_memoria.Collapsed = False
                    CollapsiblePanel_otros_documentos.Collapsed = False
                    CollapsiblePanel_presupuesto.Collapsed = False
                End If
        End Select
    End Sub
    Private Sub carga_estado_desarrollo()
        'cargas e valores por defecto á a hora de inciar o formulario , unha vez determinado o colexio ds usuario.

        lista_links(0).link = LinkLabel11
        ' Each entry pairs a link with the panel it sits on, a status valor and an id that does
        ' not always follow the link's number (LinkLabel16 gets 23, LinkLabel10 gets 84).
        ' LinkLabel1, LinkLabel3, LinkLabel21 and the two Lkl_ links get no entry here, and no
        ' entry points to the general panel.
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
        lista_links(9).id = 84

        lista_links(10).link = LinkLabel7
        lista_links(10).valor = 0
        lista_links(10).panel = CollapsiblePanel_presupuesto
        lista_links(10).id = 21
    End Sub
    ''' <summary>
    ''' Draws an 8 by 8 square 12 pixels left of the link and 2 pixels below its top. Example: a
    ''' link at Left 40, Top 20 gives a square starting at x 28, y 22, ending about 4 pixels before
    ''' the text. valor 0 draws a white outline, 1 fills orange, 2 fills green, and any other value
    ''' draws nothing.
    ''' </summary>
    Public Sub pinta_cuadrado(ByVal indice As Integer, ByVal grf As Graphics)
        ' Left and Top are relative to the link's parent, so the square lands beside the link only
        ' when that parent is the panel whose Graphics is passed in.
        Dim poX As Integer = lista_links(indice).link.Left ' localización de X do cuadrado
        Dim poY As Integer = lista_links(indice).link.Top ' localización de Y do cuadrado
        Select Case lista_links(indice).valor
            Case 0 'codigo branco
                ' Using disposes each pen and brush after its single draw, while grf stays owned
                ' by the caller.
                Using p As New Pen(Color.White)
                    grf.DrawRectangle(p, poX - 12, poY + 2, 8, 8)
                End Using
            Case 1 'codigo laranxa
                Using b As New SolidBrush(Color.Orange)
                    grf.FillRectangle(b, poX - 12, poY + 2, 8, 8)
                End Using
            Case 2 'codigo verde
                Using b As New SolidBrush(Color.Green)
                    grf.FillRectangle(b, poX - 12, poY + 2, 8, 8)
                End Using
        End Select
    End Sub
    ''' <summary>
    ''' sender is Object, so sender.name is late-bound and needs Option Strict off. Squares are
    ''' drawn only while the painted panel has Collapsed True, on a Graphics from CreateGraphics
    ''' disposed after the loop rather than on e.Graphics. Entries are matched by reference
    ''' identity, so each is drawn only on the panel object stored in its panel field.
    ''' </summary>
    Private Sub CollapsiblePanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles CollapsiblePanel_xeralidades.Paint, CollapsiblePanel_memoria.Paint, CollapsiblePanel_presupuesto.Paint, CollapsiblePanel_otros_documentos.Paint, CollapsiblePanel_planos.Paint
        'Verificar elementos do proxecto(linkselecionados) contidos no array e actualizar estado
        Dim ctr As Integer
        Dim grf As System.Drawing.Graphics
        Select Case sender.name
            Case "CollapsiblePanel_xeralidades"
                If CollapsiblePanel_xeralidades.Collapsed Then
                    grf = CollapsiblePanel_xeralidades.CreateGraphics
                    ' Scans every entry on each paint; for the general panel none match, so it
                    ' draws nothing.
                    For ctr = 0 To lista_links.Length - 1
                        If lista_links(ctr).panel Is sender Then
                            pinta_cuadrado(ctr, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
            Case "CollapsiblePanel_memoria"
                If CollapsiblePanel_memoria.Collapsed Then
                    grf = CollapsiblePanel_memoria.CreateGraphics
                    For ctr = 0 To lista_links.Length - 1
                        If lista_links(ctr).panel Is sender Then
                            pinta_cuadrado(ctr, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
            Case "CollapsiblePanel_presupuesto"
                If CollapsiblePanel_presupuesto.Collapsed Then
                    grf = CollapsiblePanel_presupuesto.CreateGraphics
                    For ctr = 0 To lista_links.Length - 1
                        If lista_links(ctr).panel Is sender Then
                            pinta_cuadrado(ctr, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
            Case "CollapsiblePanel_otros_documentos"
                If CollapsiblePanel_otros_documentos.Collapsed Then
                    grf = CollapsiblePanel_otros_documentos.CreateGraphics
                    For ctr = 0 To lista_links.Length - 1
                        If lista_links(ctr).panel Is sender Then
                            pinta_cuadrado(ctr, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
            Case "CollapsiblePanel_planos"
                If CollapsiblePanel_planos.Collapsed Then
                    grf = CollapsiblePanel_planos.CreateGraphics
                    For ctr = 0 To lista_links.Length - 1
                        If lista_links(ctr).panel Is sender Then
                            pinta_cuadrado(ctr, grf)
                        End If
                    Next
                    grf.Dispose()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Runs on every repaint of the form, so carga_valor_links is called each time the form is
    ''' redrawn, including through the Me.Refresh in refresh_menu.
    ''' </summary>
    Public Sub Form_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        carga_valor_links(lista_links, idiomaToInt, oconn_p)  'Carga o valor de estado de completado do link
    End Sub
    ''' <summary>
    ''' Reloads status values, then repaints the panel named by menu, compared in lower case.
    ''' "Planos" refreshes only the planos panel, "otros documentos" needs the space, and an empty
    ''' string refreshes all four. Any other text, including the general panel's name, refreshes no
    ''' panel here.
    ''' </summary>
    Public Sub refresh_menu(ByVal menu As String)
        carga_valor_links(lista_links, idiomaToInt, oconn_p)  'Carga o valor de estado de completado do link
        Select Case LCase(menu)
            Case "memoria"
                CollapsiblePanel_memoria.Refresh()
            Case "presupuesto"
                CollapsiblePanel_presupuesto.Refresh()
            Case "otros documentos"
                CollapsiblePanel_otros_documentos.Refresh()
            Case "planos"
                CollapsiblePanel_planos.Refresh()
            Case ""
                CollapsiblePanel_memoria.Refresh()
                CollapsiblePanel_presupuesto.Refresh()
                CollapsiblePanel_otros_documentos.Refresh()
                CollapsiblePanel_planos.Refresh()
        End Select
        ' Control.Refresh redraws the form and its child controls, so every panel repaints and
        ' Form_Paint calls carga_valor_links a second time.
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Only A_Coruña shows the other-documents panel; Lugo and every other value hide it. Each
    ''' branch calls Refrescar_menu after changing Visible, so the bar is refreshed in all cases.
    ''' </summary>
    Private Sub visualizar_controles_colexio(ByVal licenza_colexio As Enumerados.Colegios_arquitectos)
        Select Case licenza_colexio
            Case Enumerados.Colegios_arquitectos.A_Coruña
                CollapsiblePanel_otros_documentos.Visible = True
                CollapsiblePanelBar1.Refrescar_menu()
            Case Enumerados.Colegios_arquitectos.Lugo
                CollapsiblePanel_otros_documentos.Visible = False
                CollapsiblePanelBar1.Refrescar_menu()
            Case Else
                CollapsiblePanel_otros_documentos.Visible = False
                CollapsiblePanelBar1.Refrescar_menu()
        End Select
    End Sub
End Class
