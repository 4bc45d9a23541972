''' <summary>
''' Side menu for the building logbook. Each link reports a fixed option string through
''' lanza_evento. Each panel in lista_links gets a completion square beside its listed links. In the
''' designer, panels with Collapsed = True are given their Tam_abierto size and those with False
''' their Tam_cerrado size, so in this form True goes with the expanded state.
''' </summary>
Public Class Form_menu_libro_edificio
    Inherits formulario_resx.form_resx
    '************************************************************************************************
#Region "Declaraciones"
    'variable que contiene el link que esta seleccionado
    Dim lklabel_actual As System.Windows.Forms.LinkLabel
    'cadena que contine la opcion elegida
    Public opcion As String
    'variable que se utiliza para gestionar el manejador de errores
    Private error_txt As String
    'variable lista de items para marcar el desarrollo que tiene el libro
    Public lista_links(15) As control_desarrollo
    'conexion con acces
    Public oconn_p As OleDb.OleDbConnection
#End Region
    '************************************************************************************************
#Region "Funcion que se desencadena al cargar el formulario"
    ''' <summary>
    ''' Proceso que carga el formulario
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form_menu_libro_edificio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Carga el estado de desarrollo del libro
        carga_estado_desarrollo()

        ' lista_links is filled first, so it is ready when the panels paint. Then every panel is
        ' set to Collapsed = False, overriding the designer values. This does not cascade:
        ' CollapsiblePanel_collapsedChanged only acts when a panel turns Collapsed = True.
        CollapsiblePanel1.Collapsed = False
        CollapsiblePanel2.Collapsed = False
        CollapsiblePanel3.Collapsed = False
        CollapsiblePanel4.Collapsed = False
        CollapsiblePanel_le_planos.Collapsed = False
        CollapsiblePanel_libro_edificio.Collapsed = False
    End Sub
#End Region
    '************************************************************************************************
#Region "FUNCIONES"
    ''' <summary>
    ''' Funcion que genera un evento con la opcion elegida
    ''' </summary>
    ''' <param name="oControl">control en el que se ha hecho click</param>
    ''' <param name="stext_opcion">opcion del control</param>
    ''' <remarks></remarks>
    Private Sub evento(ByVal oControl As Windows.Forms.Control, ByVal stext_opcion As String)
        ' The public field is set before the event is raised, so a listener reading opcion sees
        ' the same value as the event argument.
        opcion = stext_opcion
        ' This compares the exact runtime type name. A control of a class derived from LinkLabel
        ' fails the test and takes the Else branch.
        Dim tipo As String = oControl.GetType.ToString
        If tipo = "System.Windows.Forms.LinkLabel" Then
            ' With no link selected yet, there is nothing to restore. The clicked link just takes
            ' the selected look.
            If lklabel_actual Is Nothing Then
                lklabel_actual = CType(oControl, System.Windows.Forms.LinkLabel)
                lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                ' Brings the selected label to the top of its panel's z-order, so no sibling can
                ' cover its border.
                lklabel_actual.BringToFront()
                lklabel_actual.BackColor = Color.White
                lklabel_actual.LinkColor = Color.Black
            Else
                ' Puts the previous link back to BorderStyle None, Transparent and White, whatever
                ' its designer BackColor was. The two etiqueta links start with a solid blue-grey
                ' background and come back Transparent. Clicking the link that is already selected
                ' passes through here and reselects it.
                lklabel_actual.BorderStyle = BorderStyle.None
                lklabel_actual.BackColor = Color.Transparent
                lklabel_actual.LinkColor = Color.White
                lklabel_actual = CType(oControl, System.Windows.Forms.LinkLabel)
                lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                lklabel_actual.BringToFront()
                lklabel_actual.BackColor = Color.White
                lklabel_actual.LinkColor = Color.Black
            End If
            'Generamos un evento para que el formulario lo recoja
            RaiseEvent lanza_evento(opcion)

        Else

            ' This branch clears the selection. It reads lklabel_actual before setting it to
            ' Nothing, so it expects a link to be selected already. Every handler in this class
            ' passes a LinkLabel, so none of them reaches it.
            lklabel_actual.BorderStyle = BorderStyle.None
            lklabel_actual.BackColor = Color.Transparent
            lklabel_actual.LinkColor = Color.White
            lklabel_actual = Nothing
            'Generamos un evento para que el formulario lo recoja
            RaiseEvent lanza_evento(opcion)
        End If
    End Sub

    ''' <summary>
    ''' Funcion que carga el estado de desarrollo del libro
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub carga_estado_desarrollo()

        ' Fills all 16 slots (0 to 15) of lista_links(15). Adding a square means raising that
        ' bound and adding a slot; the paint loops run over lista_links.Length. Only links listed
        ' here get a square. Lkl_libro_general_info, LinkLabel19 and the certificado,
        ' certificacion and etiqueta links get none. Every valor starts at 0, an empty white
        ' outline, until carga_valor_links changes it.
        lista_links(0).link = Lkl_libro_general_proyecto
        lista_links(0).valor = 0
        lista_links(0).panel = CollapsiblePanel_libro_edificio
        ' The ids are not in index order (105 to 112, then 114 to 124, with 47, 49 and 51 for the
        ' actas), so they cannot be worked out from the slot number. Each id must stay paired with
        ' its link.
        lista_links(0).id = 105

        lista_links(1).link = Link_libro_agentes
        lista_links(1).valor = 0
        lista_links(1).panel = CollapsiblePanel_libro_edificio
        lista_links(1).id = 106

        lista_links(2).link = Link_libro_control_recepcion
        lista_links(2).valor = 0
        lista_links(2).panel = CollapsiblePanel_libro_edificio
        lista_links(2).id = 107

        lista_links(3).link = Link_libro_Inst_Termica
        lista_links(3).valor = 0
        lista_links(3).panel = CollapsiblePanel_libro_edificio
        lista_links(3).id = 108

        lista_links(4).link = Link_libro_Subcontratacion
        lista_links(4).valor = 0
        lista_links(4).panel = CollapsiblePanel_libro_edificio
        lista_links(4).id = 109


        lista_links(5).link = Link_libro_plano
        lista_links(5).valor = 0
        lista_links(5).panel = CollapsiblePanel3
        lista_links(5).id = 110

        lista_links(6).link = Link_libro_fechas
        lista_links(6).valor = 0
        lista_links(6).panel = CollapsiblePanel3
        lista_links(6).id = 111

        lista_links(7).link = Link_libro_situacio_juridica
        lista_links(7).valor = 0
        lista_links(7).panel = CollapsiblePanel3
        lista_links(7).id = 112

        lista_links(8).link = Link_manual_uso
        lista_links(8).valor = 0
        lista_links(8).panel = CollapsiblePanel4
        lista_links(8).id = 114


        lista_links(9).link = Link_manual_mantenimiento
        lista_links(9).valor = 0
        lista_links(9).panel = CollapsiblePanel4
        lista_links(9).id = 115


        lista_links(10).link = Lkl_acta_recepcion_1
        lista_links(10).valor = 0
        lista_links(10).panel = CollapsiblePanel2
        lista_links(10).id = 47


        lista_links(11).link = Lkl_acta_recepcion_2
        lista_links(11).valor = 0
        lista_links(11).panel = CollapsiblePanel2
        lista_links(11).id = 51


        lista_links(12).link = Lkl_acta_recepcion_3
        lista_links(12).valor = 0
        lista_links(12).panel = CollapsiblePanel2
        lista_links(12).id = 49


        lista_links(13).link = Link_libro_eficiencia_proyecto
        lista_links(13).valor = 0
        lista_links(13).panel = CollapsiblePanel1
        lista_links(13).id = 116

        lista_links(14).link = Link_libro_eficiencia_edificio
        lista_links(14).valor = 0
        lista_links(14).panel = CollapsiblePanel1
        lista_links(14).id = 118

        ' Index 15 is the last slot the array can hold.
        lista_links(15).link = Lkl_le_planos
        lista_links(15).valor = 0
        lista_links(15).panel = CollapsiblePanel_le_planos
        lista_links(15).id = 124


    End Sub

    ''' <summary>
    ''' Funcion que pinta los cuadraditos de estado de desarrollo
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CollapsiblePanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles CollapsiblePanel1.Paint, CollapsiblePanel2.Paint, CollapsiblePanel3.Paint, CollapsiblePanel4.Paint, CollapsiblePanel_libro_edificio.Paint, CollapsiblePanel_le_planos.Paint

        ' The sender is resolved by its Name, a late-bound call. Renaming a panel in the designer
        ' silently stops its squares from being drawn here.
        Select Case sender.name

            Case "CollapsiblePanel_libro_edificio"
                ' Squares are drawn only while the panel has Collapsed = True, the state that
                ' carries the Tam_abierto size in the designer. A panel at header size draws none.
                If CollapsiblePanel_libro_edificio.Collapsed = True Then
                    Dim grf As Graphics
                    grf = CollapsiblePanel_libro_edificio.CreateGraphics

                    For i = 0 To lista_links.Length - 1
                        ' Only entries whose panel is this sender are painted, so the loop scans
                        ' all 16 slots for each panel.
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                    grf = Nothing

                End If
            Case "CollapsiblePanel3"
                If CollapsiblePanel3.Collapsed = True Then
                    Dim grf As Graphics
                    grf = CollapsiblePanel3.CreateGraphics

                    For i = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                    grf = Nothing


                End If


            Case "CollapsiblePanel4"
                If CollapsiblePanel4.Collapsed = True Then
                    Dim grf As Graphics
                    grf = CollapsiblePanel4.CreateGraphics

                    For i = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                    grf = Nothing

                End If

            Case "CollapsiblePanel2"
                If CollapsiblePanel2.Collapsed = True Then
                    Dim grf As Graphics
                    grf = CollapsiblePanel2.CreateGraphics

                    For i = 0 To lista_links.Length - 1
                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                    grf = Nothing
                End If

            Case "CollapsiblePanel1"
                If CollapsiblePanel1.Collapsed = True Then
                    Dim grf As Graphics
                    grf = CollapsiblePanel1.CreateGraphics
                    For i = 0 To lista_links.Length - 1

                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                    grf = Nothing
                End If

            Case "CollapsiblePanel_le_planos"

                If CollapsiblePanel_le_planos.Collapsed = True Then
                    Dim grf As Graphics
                    grf = CollapsiblePanel_le_planos.CreateGraphics
                    For i = 0 To lista_links.Length - 1

                        If lista_links(i).panel Is sender Then
                            pinta_cuadrado(i, grf)
                        End If
                    Next
                    grf.Dispose()
                    grf = Nothing
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Funcion que pinta los cuadraditos de estado de desarrollo
    ''' </summary>
    ''' <param name="indice">numero de indice del link del libro</param>
    ''' <param name="grf">objeto grafico</param>
    ''' <remarks></remarks>
    Sub pinta_cuadrado(ByVal indice As Integer, ByVal grf As Graphics)

        Dim x, y As Integer
        x = lista_links(indice).link.Left
        y = lista_links(indice).link.Top

        ' valor 0 draws a white outline, 1 a filled orange square and 2 a filled green one. Any
        ' other value draws nothing, which leaves no mark beside the link.
        Select Case lista_links(indice).valor
            Case 0
                ' The square is 8 by 8, placed 12 px to the left of the link and 2 px down, in the
                ' panel's own coordinates. For example, a link at Left 20 and Top 28 gets a square
                ' from (8, 30) to (16, 38), inside the 20 px left margin. A link placed with Left
                ' below 12 would have its square cut off at the panel edge.
                grf.DrawRectangle(Pens.White, x - 12, y + 2, 8, 8)
            Case 1
                grf.FillRectangle(Brushes.Orange, x - 12, y + 2, 8, 8)
            Case 2
                grf.FillRectangle(Brushes.Green, x - 12, y + 2, 8, 8)
        End Select

    End Sub

    ''' <summary>
    ''' Funcion que se desencadena al hacer paint del formulario
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' This runs on every paint of the form, not only once, so the valor of each entry is
        ' reloaded whenever the form repaints. oconn_p is passed as it stands; this form never
        ' opens or assigns it.
        carga_valor_links(lista_links, idiomaToInt, oconn_p)
    End Sub

    ''' <summary>
    ''' Funcion que refresca el menu con el libro seleccionado
    ''' </summary>
    ''' <param name="menu"></param>
    ''' <remarks></remarks>
    Public Sub refresh_menu(ByVal menu As String)
        ' The values are reloaded before any panel repaints, so the squares show the current
        ' state.
        carga_valor_links(lista_links, idiomaToInt, oconn_p)
        ' An empty menu name refreshes every panel. Any other value skips the panels and goes
        ' straight to Me.Refresh. Me.Refresh also raises Form_Paint, which calls carga_valor_links
        ' again.
        Select Case LCase(menu)
            'Todo
            Case ""
                CollapsiblePanel_libro_edificio.Refresh()
                CollapsiblePanel_libro_edificio.Refresh()
                CollapsiblePanel3.Refresh()
                CollapsiblePanel4.Refresh()
                CollapsiblePanel2.Refresh()
                CollapsiblePanel1.Refresh()
                CollapsiblePanel_le_planos.Refresh()
        End Select
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Proceso que se ejecuta cada vez que se cierra uno de los pnl del menu
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub CollapsiblePanel_collapsedChanged(ByVal sender As Menus.PnlMenuDesplegable) Handles CollapsiblePanel1.Evento_cambiou_de_estado, CollapsiblePanel2.Evento_cambiou_de_estado, CollapsiblePanel3.Evento_cambiou_de_estado, CollapsiblePanel4.Evento_cambiou_de_estado, CollapsiblePanel_libro_edificio.Evento_cambiou_de_estado, CollapsiblePanel_le_planos.Evento_cambiou_de_estado

        ' Works as an accordion: when one panel turns Collapsed = True, every other panel is set
        ' to False, so at most one shows its links. A panel turning False changes nothing else.
        ' The six cases must list every other panel; a new panel has to be added to each case and
        ' to the Handles list.
        Select Case sender.Name
            Case "CollapsiblePanel1"
                If CollapsiblePanel1.Collapsed Then
                    CollapsiblePanel2.Collapsed = False
                    CollapsiblePanel3.Collapsed = False
                    CollapsiblePanel4.Collapsed = False
                    CollapsiblePanel_le_planos.Collapsed = False
                    CollapsiblePanel_libro_edificio.Collapsed = False
                End If
            Case "CollapsiblePanel2"
                If CollapsiblePanel2.Collapsed Then
                    CollapsiblePanel1.Collapsed = False
                    CollapsiblePanel3.Collapsed = False
                    CollapsiblePanel4.Collapsed = False
                    CollapsiblePanel_le_planos.Collapsed = False
                    CollapsiblePanel_libro_edificio.Collapsed = False
                End If
            Case "CollapsiblePanel3"
                If CollapsiblePanel3.Collapsed Then
                    CollapsiblePanel1.Collapsed = False
                    CollapsiblePanel2.Collapsed = False
                    CollapsiblePanel4.Collapsed = False
                    CollapsiblePanel_le_planos.Collapsed = False
                    CollapsiblePanel_libro_edificio.Collapsed = False
                End If
            Case "CollapsiblePanel4"
                If CollapsiblePanel4.Collapsed Then
                    CollapsiblePanel1.Collapsed = False
                    CollapsiblePanel2.Collapsed = False
                    CollapsiblePanel3.Collapsed = False
                    CollapsiblePanel_le_planos.Collapsed = False
                    CollapsiblePanel_libro_edificio.Collapsed = False
                End If
            Case "CollapsiblePanel_le_planos"
                If CollapsiblePanel_le_planos.Collapsed Then
                    CollapsiblePanel1.Collapsed = False
                    CollapsiblePanel2.Collapsed = False
                    CollapsiblePanel3.Collapsed = False
                    CollapsiblePanel4.Collapsed = False
                    CollapsiblePanel_libro_edificio.Collapsed = False
                End If
            Case "CollapsiblePanel_libro_edificio"
                If CollapsiblePanel_libro_edificio.Collapsed Then
                    CollapsiblePanel1.Collapsed = False
                    CollapsiblePanel2.Collapsed = False
                    CollapsiblePanel3.Collapsed = False
                    CollapsiblePanel4.Collapsed = False
                    CollapsiblePanel_le_planos.Collapsed = False
                End If
        End Select


    End Sub

#End Region
    '************************************************************************************************
#Region "Propiedades y metodos de la clase"
    ''' <summary>
    ''' Proceso que se genera cuando se elige una opcion del menu
    ''' </summary>
    ''' <param name="a"></param>
    ''' <remarks></remarks>
    Public Event lanza_evento(ByVal a As String)
#End Region

    '***********************************************************
#Region "Eventos generados por el menu principal"
    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu del libro de inforacion
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Lkl_libro_general_info_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_libro_general_info.LinkClicked
        ' The option strings are the contract with the lanza_evento listener and are passed on
        ' exactly as written. Most start with "LE_", but le_planos is lowercase and the manual and
        ' acta options have no prefix.
        evento(sender, "LE_informacion")
    End Sub

    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu del libro de proyecto
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Lkl_libro_general_proyecto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_libro_general_proyecto.LinkClicked
        evento(sender, "LE_proyecto")
    End Sub

    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de agentes intervinientes
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_agentes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_agentes.LinkClicked
        evento(sender, "LE_agentes")
    End Sub

    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de control de recepcion
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_control_recepcion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_control_recepcion.LinkClicked
        evento(sender, "LE_controlrecepcion")
    End Sub

    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de instalaciones termicas
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_Inst_Termica_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_Inst_Termica.LinkClicked
        evento(sender, "LE_InstalacionTermica")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu libro de subcontrata
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_Subcontratacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_Subcontratacion.LinkClicked
        evento(sender, "LE_subcontrata")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de plano de situacion
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_plano_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_plano.LinkClicked
        evento(sender, "LE_PlanoSituacion")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de fechas
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_fechas_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_fechas.LinkClicked
        evento(sender, "LE_Fechas")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de situacion juridica
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_situacio_juridica_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_situacio_juridica.LinkClicked
        evento(sender, "LE_SituacionJuridica")
    End Sub

    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de datos tecnicos del uso vivienda
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        ' LinkLabel19 is the "Datos técnicos" entry of CollapsiblePanel3. It has no slot in
        ' lista_links, so it never gets a completion square.
        evento(sender, "LE_DatosTecnicos")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de libros de certificacion energetica-proyecto-eficiencia energetica
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_eficiencia_proyecto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_eficiencia_proyecto.LinkClicked
        evento(sender, "LE_eficiencia_proyecto")
    End Sub

    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de libros de certificacion energetica-certificacion proyecto
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_certificacion_proyecto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_certificacion_proyecto.LinkClicked
        evento(sender, "LE_certificacion_proyecto")
    End Sub

    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de libros de certificacion energetica-proyecto certificado
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_certificado_proyecto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_certificado_proyecto.LinkClicked
        evento(sender, "LE_certificado_proyecto")
    End Sub

    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de libros de certificacion energetica-proyecto etiqueta eficiencia energetica
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Lkl_EE_etiqueta_proyecto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_EE_etiqueta_proyecto.LinkClicked
        evento(sender, "LE_etiqueta_EE_proyecto")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de libros de certificacion energetica-edificio terminado eficiencia energetica
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_eficiencia_edificio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_eficiencia_edificio.LinkClicked
        evento(sender, "LE_eficiencia_edificio_terminado")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de libros de certificacion energetica-edificio terminado certificacion
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_certificacion_edificio_terminado_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_certificacion_edificio_terminado.LinkClicked
        evento(sender, "LE_certificacion_edificio_terminado")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de libros de certificacion energetica-edificio terminado certificado
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Link_libro_certificado_edificio_terminado_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_libro_certificado_edificio_terminado.LinkClicked
        evento(sender, "LE_certificado_edificio_terminado")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de libros de certificacion energetica-edificio terminado etiqueta eficiencia energetica
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Lkl_EE_etiqueta_edificio_terminado_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_EE_etiqueta_edificio_terminado.LinkClicked
        evento(sender, "LE_etiqueta_EE_edificio_terminado")
    End Sub


    ''' <summary>
    ''' Proceso que se realiza cuando se se hace click en el menu de planos
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Lkl_le_planos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_le_planos.LinkClicked
        evento(sender, "le_planos")
    End Sub

    Private Sub Link_manual_uso_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_manual_uso.LinkClicked
        evento(sender, "manual_uso")
    End Sub

    Private Sub Link_manual_mantenimiento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_manual_mantenimiento.LinkClicked
        evento(sender, "manual_mantenimiento")
    End Sub

    Private Sub Lkl_acta_recepcion_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_acta_recepcion_1.LinkClicked
        ' The acta options are tied to the handler, not to the label text. Each string belongs to
        ' the label named in its Handles clause.
        evento(sender, "acta_recepcion_edificio_terminado")
    End Sub

    Private Sub Lkl_acta_recepcion_2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_acta_recepcion_2.LinkClicked
        evento(sender, "acta_edif_terminado_rechazo")
    End Sub

    Private Sub Lkl_acta_recepcion_3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_acta_recepcion_3.LinkClicked
        evento(sender, "acta_recepcion_parcial_obras")
    End Sub


#End Region

End Class
