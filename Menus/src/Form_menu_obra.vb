''' <summary>
''' Menu form for the end-of-works section: link labels spread over two collapsible panels, where a
''' clicked label is highlighted and its option string is sent to listeners through lanza_evento.
''' Setting licencia_colexio picks which document links appear, moves the labels to match and
''' rebuilds lista_links, the table that ties each label to its panel, an id and a status value.
''' Form_Paint and refresh_menu pass that table, idiomaToInt and oconn_p to
''' funciones_menus.carga_valor_links. The panel's Paint handler then draws a status square beside
''' each label through pinta_cuadrado. The panels' state-change handler re-expands one panel
''' whenever the other collapses.
''' </summary>
Public Class Form_menu_obra
    ''' <summary>
    ''' Upper bound for lista_links rather than a count: ReDim lista_links(8) makes 9 slots (0..8)
    ''' and ReDim lista_links(6) makes 7. carga_estado_desarrollo resets it to match the college's
    ''' set of links.
    ''' </summary>
    Private NUM_LINKLABELS As Integer = 8
    '/*******************************************************
    Private lklabel_actual As System.Windows.Forms.LinkLabel
    Public opcion As String
    Private error_txt As String
    ''' <summary>
    ''' Starts with 9 slots because NUM_LINKLABELS is already 8 when this initializer runs. It is
    ''' replaced by ReDim whenever carga_estado_desarrollo runs, which discards any earlier links
    ''' and values.
    ''' </summary>
    Public lista_links(NUM_LINKLABELS) As Estructuras_menus.control_desarrollo
    ''' <summary>
    ''' Passed on unchanged to carga_valor_links on every paint and refresh_menu call.
    ''' </summary>
    Public oconn_p As OleDb.OleDbConnection
    ''' <summary>
    ''' Raised once per click with the option string of the label that was clicked.
    ''' </summary>
    Public Event lanza_evento(ByVal a As String)
    ' /***************************************************************************************
    ' /* Para informar de las advertencias hay que utilizar delegados y eventos. Ver:
    ' http://msdn.microsoft.com/es-es/library/eela5c1x(v=vs.80).aspx
    ' http://msdn.microsoft.com/es-es/library/17sde2xt(v=vs.80).aspx
    ' http://msdn.microsoft.com/library/es-es/dnforms/html/vbhowtoraisecls.asp
    Public Sub New()
        InitializeComponent()
    End Sub
    Dim _licenza_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos
    Public Property licencia_colexio() As Tipos_de_datos.Enumerados.Colegios_arquitectos
        Set(ByVal value As Tipos_de_datos.Enumerados.Colegios_arquitectos)
            ' The value is stored first because the two calls below read the field rather than the
            ' argument. Layout is applied before the link table is rebuilt, so changing the
            ' college at runtime swaps the visible labels and the tracked set together.
            _licenza_colexio = value
            visualizar_controles_colexio(_licenza_colexio)
            carga_estado_desarrollo()
        End Set
        Get
            Return _licenza_colexio
        End Get
    End Property
    Private Sub frm_menu_liquidacion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Opens with the definition panel collapsed and the final-of-works panel expanded.
        CollapsiblePanel_definicion.Collapsed = True
        CollapsiblePanelDeficionFinalObra.Collapsed = False
        ' Builds the link table for the current college. If licencia_colexio was set before Load,
        ' this rebuilds it again; the ReDim inside replaces the earlier array.
        carga_estado_desarrollo()
    End Sub
    '/*****************************************************************************************
    '/*  evento()
    Private Sub evento(ByVal oControl As System.Windows.Forms.Control, ByVal stext_opcion As String)
        opcion = stext_opcion
        ' Compares the exact runtime type name, so only a plain LinkLabel takes the highlight
        ' branch; a subclass of LinkLabel falls through to the clearing code below.
        If oControl.GetType.ToString = "System.Windows.Forms.LinkLabel" Then
            If lklabel_actual Is Nothing Then
                lklabel_actual = oControl
                lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                lklabel_actual.BringToFront()
                lklabel_actual.BackColor = Color.White
                lklabel_actual.LinkColor = Color.Black
            Else
                ' Returns the previous label to the unselected look (no border, transparent
                ' background, white link) before moving the highlight to the new one.
                lklabel_actual.BorderStyle = BorderStyle.None
                lklabel_actual.BackColor = Color.Transparent
                lklabel_actual.LinkColor = Color.White
                lklabel_actual = oControl
                lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                lklabel_actual.BringToFront()
                lklabel_actual.BackColor = Color.White
                lklabel_actual.LinkColor = Color.Black

            End If

            ' Exit Sub keeps the clearing code below from undoing the highlight just applied.
            RaiseEvent lanza_evento(opcion)
            Exit Sub
        End If

        ' A control other than a LinkLabel clears the highlight, but the option string is still
        ' raised.
        lklabel_actual.BorderStyle = BorderStyle.None
        lklabel_actual.BackColor = Color.Transparent
        lklabel_actual.LinkColor = Color.White
        lklabel_actual = Nothing
        RaiseEvent lanza_evento(opcion)
    End Sub
    Private Sub Lkl_Observacions_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Observacions.LinkClicked
        ' These strings are the values handlers of lanza_evento receive. Some handlers pass the
        ' named control and others pass sender, but both refer to the same label.
        evento(Lkl_Observacions, "observaciones")
    End Sub
    Private Sub Lkl_documentacion_necesaria_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_documentacion_necesaria.LinkClicked
        evento(Lkl_documentacion_necesaria, "documentacion necesaria")
    End Sub
    Private Sub Lkl_def_advertencias_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_def_advertencias.LinkClicked
        evento(sender, "advertencias")
    End Sub
    Private Sub Lkl_doc_archivos_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_doc_archivos.LinkClicked
        evento(sender, "archivos")
    End Sub
    Private Sub Lkl_def_definicion_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_def_definicion.LinkClicked
        evento(sender, "definicion")
    End Sub

    '/**********************************************************************
    '/*              Final de obra
    '/***********************************************************************
    Private Sub LinkDefinicionFinalObra_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDefinicionFinalObra.LinkClicked
        evento(sender, "definicion final obra")
    End Sub
    Private Sub LinkAdvertenciasFinalObra_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkAdvertenciasFinalObra.LinkClicked
        evento(sender, "advertencias final obra")
    End Sub
    Private Sub LinkLb_doc_6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fo_doc_01.LinkClicked
        evento(sender, "final_obra_mayor")
    End Sub
    Private Sub LinkLb_doc_7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fo_doc_02.LinkClicked
        evento(sender, "final_obra_menor")
    End Sub
    Private Sub LinkLabel10_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fo_doc_03.LinkClicked
        evento(sender, "acta_recepcion_edificio_terminado")
    End Sub
    Private Sub LinkObservacionesFinalObra_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkObservacionesFinalObra.LinkClicked
        evento(sender, "observaciones final obra")
    End Sub
    Private Sub LinkDocumentacionFinalObra_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDocumentacionFinalObra.LinkClicked
        evento(sender, "documentacion necesaria final obra")
    End Sub
    Private Sub LinkLabel9_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fo_doc_04.LinkClicked
        evento(sender, "acta_subsanacion_defectos_edificio_terminado")
    End Sub
    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fo_doc_05.LinkClicked
        evento(sender, "acta_recepcion_parcial_obras")
    End Sub
    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fo_doc_06.LinkClicked
        evento(sender, "acta_subsanacion_defectos_reservas")
    End Sub
    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fo_doc_07.LinkClicked
        evento(sender, "acta_edif_terminado_rechazo")
    End Sub
    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fo_doc_08.LinkClicked
        evento(sender, "liquidacion_final_loe")
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fo_doc_09.LinkClicked
        evento(sender, "notif_final_loe")
    End Sub
    '/********************************************************************************
    '/* carga_estado_desarrollo()
    '/**
    Private Sub carga_estado_desarrollo()
        ' Starts at -1 so that the first increment fills slot 0. Each college block then appends
        ' in display order.
        Dim count As Integer = -1
        Select Case _licenza_colexio
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.santiago
                ' Santiago adds Lkl_fo_doc_01 and Lkl_fo_doc_02 at slots 0 and 1, which gives 2 +
                ' 7 = 9 entries, exactly filling bounds 0..8.
                NUM_LINKLABELS = 8
                ReDim lista_links(NUM_LINKLABELS)
                count += 1
                lista_links(count).link = Lkl_fo_doc_01
                lista_links(count).valor = 0
                lista_links(count).panel = CollapsiblePanelDeficionFinalObra
                lista_links(count).id = 5

                count += 1
                lista_links(count).link = Lkl_fo_doc_02
                lista_links(count).valor = 0
                lista_links(count).panel = CollapsiblePanelDeficionFinalObra
                lista_links(count).id = 6

            Case Else
                ' Other colleges skip the first two links, so the seven shared entries fill slots
                ' 0..6 of a 7-slot array.
                NUM_LINKLABELS = 6
                ReDim lista_links(NUM_LINKLABELS)

        End Select


        ' The shared links follow here, continuing from whatever count the college block left.
        ' Each starts with valor 0 until carga_valor_links sets it.
        count += 1
        lista_links(count).link = Lkl_fo_doc_03
        lista_links(count).valor = 0
        lista_links(count).panel = CollapsiblePanelDeficionFinalObra
        lista_links(count).id = 47


        count += 1
        lista_links(count).link = Lkl_fo_doc_04
        lista_links(count).valor = 0
        lista_links(count).panel = CollapsiblePanelDeficionFinalObra
        lista_links(count).id = 48

        count += 1
        lista_links(count).link = Lkl_fo_doc_05
        lista_links(count).valor = 0
        lista_links(count).panel = CollapsiblePanelDeficionFinalObra
        lista_links(count).id = 49

        count += 1
        lista_links(count).link = Lkl_fo_doc_06
        lista_links(count).valor = 0
        lista_links(count).panel = CollapsiblePanelDeficionFinalObra
        lista_links(count).id = 50


        count += 1
        lista_links(count).link = Lkl_fo_doc_07
        lista_links(count).valor = 0
        lista_links(count).panel = CollapsiblePanelDeficionFinalObra
        lista_links(count).id = 51

        count += 1
        lista_links(count).link = Lkl_fo_doc_08
        lista_links(count).valor = 0
        lista_links(count).panel = CollapsiblePanelDeficionFinalObra
        lista_links(count).id = 53

        count += 1
        lista_links(count).link = Lkl_fo_doc_09
        lista_links(count).valor = 0
        lista_links(count).panel = CollapsiblePanelDeficionFinalObra
        lista_links(count).id = 54

    End Sub
    ' /******************************************************************************************
    ' /*  Form_Paint
    ' /**
    Private Sub Form_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        ' Refreshes the status values on every form repaint, using the current language index and
        ' connection.
        funciones_menus.carga_valor_links(lista_links, idiomaToInt, oconn_p)
    End Sub
    ' /*****************************************************************************************
    ' /* pinta_cuadrado()
    ' /**
    Public Sub pinta_cuadrado(
                ByVal indice As Integer,
                ByVal grf As System.Drawing.Graphics
                )
        ' Draws an 8x8 status square 12 px left of the label and 4 px below its top. For example,
        ' a label at Left 30, Top 142 gets a square at (18, 146).
        Dim posicion_x, posicion_y As Integer
        posicion_x = lista_links(indice).link.Left
        posicion_y = lista_links(indice).link.Top
        Select Case lista_links(indice).valor
            ' 0 or Nothing draws a white outline, 1 draws a filled orange square and 2 a filled
            ' green one. Any other value draws nothing.
            Case 0, Nothing
                grf.DrawRectangle(Pens.White, posicion_x - 12, posicion_y + 4, 8, 8)
            Case 1
                grf.FillRectangle(Brushes.Orange, posicion_x - 12, posicion_y + 4, 8, 8)
            Case 2
                grf.FillRectangle(Brushes.Green, posicion_x - 12, posicion_y + 4, 8, 8)
        End Select
    End Sub
    Public Sub refresh_menu(ByVal menu As String)
        ' Reloads the status values and then repaints both panels and the form, so the new squares
        ' appear straight away.
        funciones_menus.carga_valor_links(lista_links, idiomaToInt, oconn_p)
        Me.CollapsiblePanel_definicion.Refresh()
        Me.CollapsiblePanelDeficionFinalObra.Refresh()
        Me.Refresh()
    End Sub
    Private Sub CollapsiblePanel_definicion_PanelStateChanged(ByVal sender As PnlMenuDesplegable) Handles CollapsiblePanel_definicion.Evento_cambiou_de_estado, CollapsiblePanelDeficionFinalObra.Evento_cambiou_de_estado
        ' Collapsing either panel forces the other open, so the two are never collapsed at the
        ' same time through this handler.
        Select Case sender.Name

            Case "CollapsiblePanel_definicion"
                If CollapsiblePanel_definicion.Collapsed Then
                    CollapsiblePanelDeficionFinalObra.Collapsed = False
                End If
            Case "CollapsiblePanelDeficionFinalObra"
                If CollapsiblePanelDeficionFinalObra.Collapsed Then
                    CollapsiblePanel_definicion.Collapsed = False
                End If
        End Select
    End Sub
    Private Sub CollapsiblePanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles CollapsiblePanelDeficionFinalObra.Paint
        Dim i As Integer
        Dim App As System.Drawing.Graphics
        Select Case sender.name
            Case "CollapsiblePanelDeficionFinalObra"
                ' Squares are drawn only while the panel's Collapsed property is True.
                If CollapsiblePanelDeficionFinalObra.Collapsed Then
                    App = Me.CollapsiblePanelDeficionFinalObra.CreateGraphics()
                    ' Scans the whole table and draws only the entries whose panel is the one
                    ' being painted, passing each entry's index to pinta_cuadrado. The Graphics
                    ' object is disposed after the loop.
                    For i = 0 To (lista_links.Length - 1)
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, App)
                        End If
                    Next
                    App.Dispose()
                    App = Nothing
                End If
        End Select
    End Sub

    Private Sub visualizar_controles_colexio(ByVal licenza_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos)
        Select Case licenza_colexio
            ' Santiago shows the two extra links at Y 142 and 160 and pushes every shared link
            ' down by 36 px, two 18 px rows. For example, Lkl_fo_doc_03 moves from 142 to 178 and
            ' Lkl_fo_doc_09 from 442 to 478. The expanded panel height grows by the same 36, from
            ' 486 to 522.
            Case Tipos_de_datos.Enumerados.Colegios_arquitectos.santiago 'santiago
                Lkl_fo_doc_01.Visible = True
                ' Every label in this branch takes its X from Lkl_fo_doc_03, so they all line up
                ' with that label's column.
                Lkl_fo_doc_01.Location = New Point(Lkl_fo_doc_03.Location.X, 142)

                Lkl_fo_doc_02.Visible = True
                Lkl_fo_doc_02.Location = New Point(Lkl_fo_doc_03.Location.X, 160)
                Lkl_fo_doc_03.Location = New Point(Lkl_fo_doc_03.Location.X, 178)
                Lkl_fo_doc_04.Location = New Point(Lkl_fo_doc_03.Location.X, 208)
                Lkl_fo_doc_05.Location = New Point(Lkl_fo_doc_03.Location.X, 262)
                Lkl_fo_doc_06.Location = New Point(Lkl_fo_doc_03.Location.X, 316)
                Lkl_fo_doc_07.Location = New Point(Lkl_fo_doc_03.Location.X, 370)
                Lkl_fo_doc_08.Location = New Point(Lkl_fo_doc_03.Location.X, 436)
                Lkl_fo_doc_09.Location = New Point(Lkl_fo_doc_03.Location.X, 478)
                CollapsiblePanelDeficionFinalObra.Tam_abierto = New Size(178, 522)

            Case Else
                ' The two extra links are hidden, and Lkl_fo_doc_03 takes the 142 slot that
                ' Lkl_fo_doc_01 uses for Santiago. Each label here keeps its own X.
                Lkl_fo_doc_01.Visible = False
                Lkl_fo_doc_02.Visible = False
                Lkl_fo_doc_03.Location = New Point(Lkl_fo_doc_03.Location.X, 142)
                Lkl_fo_doc_04.Location = New Point(Lkl_fo_doc_04.Location.X, 172)
                Lkl_fo_doc_05.Location = New Point(Lkl_fo_doc_05.Location.X, 226)
                Lkl_fo_doc_06.Location = New Point(Lkl_fo_doc_06.Location.X, 280)
                Lkl_fo_doc_07.Location = New Point(Lkl_fo_doc_07.Location.X, 334)
                Lkl_fo_doc_08.Location = New Point(Lkl_fo_doc_08.Location.X, 400)
                Lkl_fo_doc_09.Location = New Point(Lkl_fo_doc_09.Location.X, 442)
                CollapsiblePanelDeficionFinalObra.Tam_abierto = New Size(178, 486)

        End Select

    End Sub

End Class
