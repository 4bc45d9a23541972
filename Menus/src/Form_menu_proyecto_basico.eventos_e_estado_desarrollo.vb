' Runs the basic-project menu of the form. It sets up the collapsible section panels and keeps
' them in step, so collapsing any one panel expands every other. Each link click becomes a call to
' evento with an option key; evento moves a highlight to the clicked link, tracked in
' lklabel_actual, stores the key in opcion and raises lanza_evento so listeners know which section
' was picked. On load, carga_estado_desarrollo fills lista_links with each tracked link, its
' panel, an id and a progress value, and pinta_cuadrado later reads these to draw a status square
' beside the link, so lista_links must be filled before any painting. The Tipo_de_obra and
' licencia_colexio setters refresh dependent controls, and the stored work type also decides
' whether the habitability link opens.
Imports Acceso_datos.Acceso_a_datos
Imports Tipos_de_datos.Enumerados

Partial Public Class Form_menu_proyecto_basico
    Inherits formulario_resx.form_resx

#Region "Propiedades"

    '*********************************************************
    'Por otra banda cando se change o tipo de obra tamén debe
    'ocultarse ou mostrarse o link do disño da habitabilidades
    '*********************************************************

    Public Property Tipo_de_obra() As Tipo_de_obras
        Get
            ' Returns the field as stored; reading the property has no side effects, unlike the
            ' setter.
            Return _tipo_de_obra
        End Get
        Set(ByVal Value As Tipo_de_obras)
            ' The field is written before the refresh call, so anything the refresh reads from it
            ' already holds the new value. The refresh runs on every assignment, even when the
            ' value has not changed.
            _tipo_de_obra = Value
            'llamdo ao procedemento que amosa u oculta os links de
            'edificación na disciplina de arquitectura
            Actualizar_os_links_en_funcion_do_tipo_de_obra()

        End Set
    End Property

    ''' <summary>
    ''' Wraps _licenza_colexio; the property and field names are spelled differently, so search for
    ''' both when tracing uses.
    ''' </summary>
    Public Property licencia_colexio() As Colegios_arquitectos
        Get
            Return _licenza_colexio
        End Get
        Set(ByVal value As Colegios_arquitectos)

            ' Stored first, then the same value is handed to visualizar_controles_colexio, so the
            ' controls shown always follow the last value assigned through the property.
            _licenza_colexio = value
            visualizar_controles_colexio(_licenza_colexio)

        End Set
    End Property

#End Region


    ''' <summary>
    ''' Sets the starting panel layout and fills the progress table before the form is first shown.
    ''' </summary>
    Private Sub Form_menu_proyecto_basico_Load(sender As Object, e As System.EventArgs) _
    Handles MyBase.Load

        ' Only definicion starts with Collapsed = True; the nine panels set below start with
        ' Collapsed = False. This is the same layout the state handler produces when definicion is
        ' collapsed later.
        CollapsiblePanel_definicion.Collapsed = True

        CollapsiblePanel_planos.Collapsed = False
        CollapsiblePanel_Memoria_descriptiva.Collapsed = False
        CollapsiblePanel_presupuesto.Collapsed = False
        CollapsiblePanel_otros_documentos.Collapsed = False
        CollapsiblePanel_Normas_derogadas.Collapsed = False
        CollapsiblePanel_Memoria_constructiva.Collapsed = False
        CollapsiblePanel_Outros_regulamentos.Collapsed = False
        CollapsiblePanel_Cumprimento_CTE.Collapsed = False
        CollapsiblePanel_Anexos_a_memoria.Collapsed = False

        ' Has to run here so lista_links holds entries 0 to 25 before pinta_cuadrado is asked to
        ' draw any of them.
        carga_estado_desarrollo()

    End Sub
#Region " Eventos  "
    ''' <summary>
    ''' One handler serves all ten panels and dispatches on the sender's Name, so a panel renamed in
    ''' the designer no longer matches its Case and is ignored. In every case only a change to
    ''' Collapsed = True acts: the sender is left as it is and the other nine are set to Collapsed =
    ''' False. A panel changing to Collapsed = False does nothing. If those assignments raise the
    ''' event again for the other panels, each of their cases finds Collapsed False and stops, so
    ''' nothing cascades.
    ''' </summary>
    Private Sub CollapsiblePanel_PanelStateChanged(ByVal sender As PnlMenuDesplegable) _
    Handles CollapsiblePanel_Memoria_constructiva.Evento_cambiou_de_estado, _
    CollapsiblePanel_Normas_derogadas.Evento_cambiou_de_estado, _
    CollapsiblePanel_Outros_regulamentos.Evento_cambiou_de_estado, _
    CollapsiblePanel_Cumprimento_CTE.Evento_cambiou_de_estado, _
    CollapsiblePanel_Anexos_a_memoria.Evento_cambiou_de_estado, _
    CollapsiblePanel_presupuesto.Evento_cambiou_de_estado, _
    CollapsiblePanel_otros_documentos.Evento_cambiou_de_estado, _
    CollapsiblePanel_planos.Evento_cambiou_de_estado, _
    CollapsiblePanel_definicion.Evento_cambiou_de_estado, _
    CollapsiblePanel_Memoria_descriptiva.Evento_cambiou_de_estado
        Select Case sender.Name
            ' Worked case: collapsing definicion sets planos, Memoria_descriptiva and the seven
            ' others to False, which restores exactly the layout set in the Load handler.
            Case "CollapsiblePanel_definicion"
                If Me.CollapsiblePanel_definicion.Collapsed Then
                    Me.CollapsiblePanel_planos.Collapsed = False
                    Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
                    Me.CollapsiblePanel_presupuesto.Collapsed = False
                    Me.CollapsiblePanel_otros_documentos.Collapsed = False
                    Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
                    Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
                    Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
                    Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
                    Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                End If

            ' Unlike the definicion case, this branch also resets definicion, so definicion leaves
            ' the Collapsed = True it had at load.
            Case "CollapsiblePanel_Memoria_descriptiva"
                If Me.CollapsiblePanel_Memoria_descriptiva.Collapsed Then
                    Me.CollapsiblePanel_definicion.Collapsed = False
                    Me.CollapsiblePanel_planos.Collapsed = False
                    Me.CollapsiblePanel_presupuesto.Collapsed = False
                    Me.CollapsiblePanel_otros_documentos.Collapsed = False
                    Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
                    Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
                    Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
                    Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
                    Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                End If

            Case "CollapsiblePanel_presupuesto"
                If Me.CollapsiblePanel_presupuesto.Collapsed Then
                    Me.CollapsiblePanel_definicion.Collapsed = False
                    Me.CollapsiblePanel_planos.Collapsed = False
                    Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
                    Me.CollapsiblePanel_otros_documentos.Collapsed = False
                    Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
                    Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
                    Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
                    Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
                    Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                End If

            Case "CollapsiblePanel_otros_documentos"
                If Me.CollapsiblePanel_otros_documentos.Collapsed Then
                    Me.CollapsiblePanel_definicion.Collapsed = False
                    Me.CollapsiblePanel_planos.Collapsed = False
                    Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
                    Me.CollapsiblePanel_presupuesto.Collapsed = False
                    Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
                    Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
                    Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
                    Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
                    Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                End If
            ' Lists the same nine panels as the other cases, only in a different order; the order
            ' of the assignments has no effect on the result.
            Case "CollapsiblePanel_planos"
                If Me.CollapsiblePanel_planos.Collapsed Then
                    Me.CollapsiblePanel_definicion.Collapsed = False
                    Me.CollapsiblePanel_otros_documentos.Collapsed = False
                    Me.CollapsiblePanel_presupuesto.Collapsed = False
                    Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
                    Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
                    Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
                    Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
                    Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
                    Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                End If

            Case "CollapsiblePanel_Normas_derogadas"
                If Me.CollapsiblePanel_Normas_derogadas.Collapsed Then
                    Me.CollapsiblePanel_definicion.Collapsed = False
                    Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
                    Me.CollapsiblePanel_presupuesto.Collapsed = False
                    Me.CollapsiblePanel_otros_documentos.Collapsed = False
                    Me.CollapsiblePanel_planos.Collapsed = False
                    Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
                    Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
                    Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
                    Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                End If

            Case "CollapsiblePanel_Memoria_constructiva"
                If Me.CollapsiblePanel_Memoria_constructiva.Collapsed Then
                    Me.CollapsiblePanel_definicion.Collapsed = False
                    Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
                    Me.CollapsiblePanel_presupuesto.Collapsed = False
                    Me.CollapsiblePanel_otros_documentos.Collapsed = False
                    Me.CollapsiblePanel_planos.Collapsed = False
                    Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
                    Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
                    Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
                    Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                End If
            Case "CollapsiblePanel_Outros_regulamentos"
                If Me.CollapsiblePanel_Outros_regulamentos.Collapsed Then
                    Me.CollapsiblePanel_definicion.Collapsed = False
                    Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
                    Me.CollapsiblePanel_presupuesto.Collapsed = False
                    Me.CollapsiblePanel_otros_documentos.Collapsed = False
                    Me.CollapsiblePanel_planos.Collapsed = False
                    Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
                    Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
                    Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
                    Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                End If
            Case "CollapsiblePanel_Cumprimento_CTE"
                If Me.CollapsiblePanel_Cumprimento_CTE.Collapsed Then
                    Me.CollapsiblePanel_definicion.Collapsed = False
                    Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
                    Me.CollapsiblePanel_presupuesto.Collapsed = False
                    Me.CollapsiblePanel_otros_documentos.Collapsed = False
                    Me.CollapsiblePanel_planos.Collapsed = False
                    Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
                    Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
                    Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
                    Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
                End If
            Case "CollapsiblePanel_Anexos_a_memoria"
                If Me.CollapsiblePanel_Anexos_a_memoria.Collapsed Then
                    Me.CollapsiblePanel_definicion.Collapsed = False
                    Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
                    Me.CollapsiblePanel_presupuesto.Collapsed = False
                    Me.CollapsiblePanel_otros_documentos.Collapsed = False
                    Me.CollapsiblePanel_planos.Collapsed = False
                    Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
                    Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
                    Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
                    Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each link handler below only passes a control and an option key to evento. Listeners of
    ''' lanza_evento receive the key, not the control, so a key must stay spelled exactly as written
    ''' here.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel1.LinkClicked

        evento(LinkLabel1, "definicion")

    End Sub

    Private Sub Lkl_Observacions_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Lkl_Observacions.LinkClicked

        evento(Lkl_Observacions, "observaciones")

    End Sub
    Private Sub Lkl_documentacion_necesaria_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Lkl_documentacion_necesaria.LinkClicked

        evento(Lkl_documentacion_necesaria, "documentacion necesaria")

    End Sub
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel5.LinkClicked

        evento(LinkLabel5, "advertencias")

    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel11.LinkClicked

        evento(LinkLabel11, "nombre_encargo")

    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel12.LinkClicked

        evento(LinkLabel12, "definicion_trabajo")

    End Sub

    Private Sub Lkl_antecedentes_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Lkl_antecedentes.LinkClicked

        evento(Lkl_antecedentes, "antecedentes")

    End Sub


    ''' <summary>
    ''' The key CPI is sent for the link that carga_estado_desarrollo files under the
    ''' Normas_derogadas panel with id 26.
    ''' </summary>
    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel19.LinkClicked

        evento(LinkLabel19, "CPI")

    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel9.LinkClicked

        evento(LinkLabel9, "planos")

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        evento(LinkLabel12, "control_documentos")

    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel13.LinkClicked

        evento(LinkLabel13, "datos_finca")

    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel4.LinkClicked

        evento(LinkLabel4, "equipamientos_urbanos")

    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel7.LinkClicked

        evento(LinkLabel7, "servidumbres_aparentes")

    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel14.LinkClicked

        evento(LinkLabel14, "programa_necesidades")

    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel15.LinkClicked

        evento(LinkLabel15, "soluciones_adoptar")

    End Sub
    Private Sub Link_cumplimientoCTE_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Link_cumplimientoCTE.LinkClicked

        evento(Link_cumplimientoCTE, "cumplimiento_CTE")

    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel8.LinkClicked

        evento(LinkLabel8, "volumen_editado")

    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel20.LinkClicked

        evento(LinkLabel20, "normativa_urbanistica")

    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one reads the _tipo_de_obra field directly. That is the
    ''' value stored by the Tipo_de_obra setter, so the work type must be assigned before this link
    ''' is clicked.
    ''' </summary>
    Private Sub Lkl_habitabilidad_galicia_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Lkl_habitabilidad_galicia.LinkClicked

        Select Case _tipo_de_obra
            ' Only these five work types let the habitability option through to evento.
            Case Tipo_de_obras.Obra_nova, Tipo_de_obras.RHU, Tipo_de_obras.reforma, Tipo_de_obras.Terowa, _
            Tipo_de_obras.Catalogados
                evento(sender, "habitabilidad_galicia")
            Case Else
                ' For any other work type a message is shown under key Info_menu_proy_basico_01
                ' and evento is not called, so neither opcion nor the current highlight changes
                ' and lanza_evento is not raised.
                mostrar_mensaje("Info_menu_proy_basico_01", True, MsgBoxStyle.Information, "")
        End Select

    End Sub

    Private Sub LinkLabel30_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel30.LinkClicked

        evento(LinkLabel30, "presupuesto")

    End Sub

    Private Sub LinkLabel26_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel26.LinkClicked

        evento(LinkLabel26, "cuestionario_estadistica")

    End Sub

    Private Sub LinkLabel29_LinkClicked_1(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel29.LinkClicked

        evento(LinkLabel29, "Normativa_obligado_cumplimiento")

    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel17.LinkClicked

        evento(LinkLabel17, "para_prev_tecn")

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel3.LinkClicked

        evento(LinkLabel3, "justificativa_DB_SI")

    End Sub

    ''' <summary>
    ''' Connected to Lkl_decreto_accesibilidad through its Handles clause; the method's name plays
    ''' no part in that connection.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Lkl_decreto_accesibilidad.LinkClicked

        evento(sender, "decreto_de_accesibilidad")

    End Sub

#Region " Anexo --> Gestión de residuos "
    ''' <summary>
    ''' These handlers pass sender, which is the clicked link itself, so they behave the same as the
    ''' handlers that pass a named control. Every key in this group starts with xestion_residuos.
    ''' </summary>
    Private Sub Lkl_Gestion_residuos_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Lkl_Gestion_residuos.LinkClicked

        evento(sender, "xestion_residuos")

    End Sub

    Private Sub Lkl_Gestion_residuos_informacion_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Lkl_Gestion_residuos_informacion.LinkClicked

        evento(sender, "xestion_residuos_informacion")

    End Sub

    Private Sub Lkl_Gestion_residuos_ambito_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Lkl_Gestion_residuos_ambito.LinkClicked

        evento(sender, "xestion_residuos_ambito")

    End Sub

    Private Sub Lkl_Gestion_residuos_identificacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Gestion_residuos_identificacion.LinkClicked
        evento(sender, "xestion_residuos_identificacion")

    End Sub

    Private Sub Lkl_Gestion_residuos_gestion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Gestion_residuos_gestion.LinkClicked
        evento(sender, "xestion_residuos_gestion")
    End Sub

    Private Sub Lkl_Gestion_residuos_medidas_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Gestion_residuos_medidas.LinkClicked
        evento(sender, "xestion_residuos_medidas")
    End Sub

    Private Sub Lkl_Gestion_residuos_lugares_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Gestion_residuos_lugares.LinkClicked
        evento(sender, "xestion_residuos_lugares")

    End Sub

    Private Sub Lkl_Gestion_residuos_costes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Gestion_residuos_costes.LinkClicked
        evento(sender, "xestion_residuos_costes")
    End Sub

    Private Sub Lkl_Gestion_residuos_financiacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Gestion_residuos_financiacion.LinkClicked
        evento(sender, "xestion_residuos_financiacion")
    End Sub

    Private Sub Lkl_Gestion_residuos_procedimiento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Gestion_residuos_procedimiento.LinkClicked
        evento(sender, "xestion_residuos_procedimiento")
    End Sub
#End Region


    ''' <summary>
    ''' Procedemento que marca o link seleccionado no menú de proxecto básico
    ''' e levanta o evento lanza_evento coa opción escollida.
    ''' </summary>
    ''' <param name="oControl">control que disparou o evento</param>
    ''' <param name="stext_opcion">nome da opción seleccionada</param>
    Private Sub evento(ByVal oControl As System.Windows.Forms.Control, ByVal stext_opcion As String)
        'cargar na propiedade nome da opcion_selecionada
        opcion = stext_opcion
        ' These map to the Windows Forms BorderStyle values: 1 is FixedSingle, used for the
        ' highlighted link, and 0 is None, used to restore a link.
        Const estilo_borde As Integer = 1
        Const estilo_borde_ningun As Integer = 0
        'CAmbiar a cor dos links dos eventos disparados
        If oControl.GetType.ToString = "System.Windows.Forms.LinkLabel" Then
            ' Reached only when oControl's runtime type is exactly LinkLabel. The test compares
            ' the full type name as text, so a class derived from LinkLabel takes the non-link
            ' path below.
            Select Case opcion
                ' For the six DB_SI section keys the highlight always lands on LinkLabel3,
                ' whatever control was passed in.
                Case "DB_SI_S1", "DB_SI_S2", "DB_SI_S3", "DB_SI_S4", "DB_SI_S5", "DB_SI_S6"
                    ' No link is highlighted yet, so there is nothing to restore; LinkLabel3
                    ' simply gets a border, a white background and black text.
                    If lklabel_actual Is Nothing Then
                        lklabel_actual = Me.LinkLabel3
                        lklabel_actual.BorderStyle = estilo_borde
                        lklabel_actual.BackColor = Color.White
                        lklabel_actual.LinkColor = Color.Black
                    Else
                        lklabel_actual.BorderStyle = estilo_borde_ningun
                        lklabel_actual.BackColor = Color.Transparent
                        lklabel_actual.LinkColor = Color.White
                        ' If LinkLabel3 was already the highlighted link, it is restored and then
                        ' highlighted again at once, so its look does not change.
                        lklabel_actual = Me.LinkLabel3
                        Me.LinkLabel3.BorderStyle = estilo_borde
                        Me.LinkLabel3.BackColor = Color.White
                        Me.LinkLabel3.LinkColor = Color.Black
                    End If
                Case Else
                    ' First highlight since the last reset: there is no previous link to restore.
                    If lklabel_actual Is Nothing Then
                        lklabel_actual = oControl
                        lklabel_actual.BorderStyle = estilo_borde
                        lklabel_actual.BackColor = Color.White
                        lklabel_actual.LinkColor = Color.Black
                    Else
                        ' The previous link goes back to no border, a transparent background and
                        ' white text before the new one is marked. Example: clicking LinkLabel11
                        ' and then LinkLabel12 leaves 11 plain and gives 12 a border, a white
                        ' background and black text.
                        lklabel_actual.BorderStyle = estilo_borde_ningun
                        lklabel_actual.BackColor = Color.Transparent
                        lklabel_actual.LinkColor = Color.White
                        lklabel_actual = oControl
                        lklabel_actual.BorderStyle = estilo_borde
                        lklabel_actual.BackColor = Color.White
                        lklabel_actual.LinkColor = Color.Black
                    End If
            End Select

            'fin do codigo que escuras as letras do link_label e pon en preto
            RaiseEvent lanza_evento(opcion)
            ' Leaving here keeps the clearing code below from undoing the highlight that was just
            ' set.
            Exit Sub
        End If
        ' Path for a control that is not a LinkLabel: the current highlight is removed and
        ' forgotten, so the next link click starts from the no-highlight branch. lanza_evento is
        ' still raised with the same key, so listeners are told on both paths.
        lklabel_actual.BorderStyle = estilo_borde_ningun
        lklabel_actual.BackColor = Color.Transparent
        lklabel_actual.LinkColor = Color.White
        lklabel_actual = Nothing
        'levanto evento para informar en que control do formulario Menu_proyectos estou.
        RaiseEvent lanza_evento(opcion)

    End Sub
#End Region

#Region "estado desarrollo"

    ''' <summary>
    ''' funcion que carga No array de links, o panel no que esta e o seu ID
    ''' para poder facer a actualización do estado do desarrollo dos proxectos.
    ''' Todos os elementos teñen que ser LinkLabel.
    ''' </summary>
    ''' <remarks>1- Debe cargarse unha Array de link Labels para recoller os valoes do panel onde estann (collapsePanel)
    ''' e un identificavor para poder recorrelo estado co documento do word.</remarks>
    Private Sub carga_estado_desarrollo()
        ' Running index into lista_links. Each block fills one entry and then moves on, giving 26
        ' entries at indices 0 to 25, so lista_links must already hold at least 26 elements.
        Dim x As Integer = 0

        'link de NOME DO ENCARGO
        lista_links(x).link = LinkLabel11
        'SE está acabado debe ter un valor de 2
        lista_links(x).valor = 0
        ' Records which panel holds the link; pinta_cuadrado does not read this field.
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        ' Ids are fixed values that follow neither the index nor the label's number. For example,
        ' LinkLabel13 gets 68 and LinkLabel20 gets 23, so each must be kept as written.
        lista_links(x).id = 11
        x = x + 1
        'link da Definición d TRABALLO
        lista_links(x).link = LinkLabel12
        ' Every entry starts at 0, so every visible tracked link first gets the white outline
        ' square in pinta_cuadrado.
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        lista_links(x).id = 12
        x = x + 1
        'link de datos da finca
        lista_links(x).link = Me.LinkLabel13
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        lista_links(x).id = 68
        x = x + 1

        'link DE EQUIPAMENTOS URBANOS.
        lista_links(x).link = LinkLabel4
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        lista_links(x).id = 58
        x = x + 1

        'link servidumbres aparentes
        lista_links(x).link = LinkLabel7
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        lista_links(x).id = 59
        x = x + 1

        'link PROGRAMA DE NECESIDADES.
        lista_links(x).link = LinkLabel14
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        lista_links(x).id = 14
        x = x + 1

        'link DE SOLUCIONS ADOPTADAS
        lista_links(x).link = LinkLabel15
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        lista_links(x).id = 15
        x = x + 1

        'link NORMATIVA URBANISTICA
        lista_links(x).link = LinkLabel20
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        lista_links(x).id = 23
        x = x + 1

        'link DE PARAMETROS PREVENTIVOS E TECNOLOXICOS.
        lista_links(x).link = LinkLabel17
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        lista_links(x).id = 24
        x = x + 1

        'link de normativa de obligado cumplimiento.
        lista_links(x).link = LinkLabel29
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Anexos_a_memoria
        lista_links(x).id = 25
        x = x + 1

        'link NORMAS DEROGADAS. CPI
        lista_links(x).link = LinkLabel19
        lista_links(x).valor = 0
        ' CPI and the Galician habitability link share this panel, entries 10 and 11.
        lista_links(x).panel = CollapsiblePanel_Normas_derogadas
        lista_links(x).id = 26
        x = x + 1

        'link normas derogadas habitabilidades de galicia
        lista_links(x).link = Lkl_habitabilidad_galicia
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Normas_derogadas
        lista_links(x).id = 27
        x = x + 1


        'link DO habitat
        lista_links(x).link = Lkl_habitat_galego
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Outros_regulamentos
        lista_links(x).id = 123
        x = x + 1


        'Link de CXestion de residuos anexo

        lista_links(x).link = Lkl_Gestion_residuos
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Anexos_a_memoria
        lista_links(x).id = 122
        ' This is the only entry that sets nivel explicitly; every other entry keeps whatever
        ' value nivel already held.
        lista_links(x).nivel = 0
        x = x + 1

        'link Cumprimento normativa CTE
        lista_links(x).link = Link_cumplimientoCTE
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Cumprimento_CTE
        lista_links(x).id = 91
        x = x + 1
        'link SI
        lista_links(x).link = LinkLabel3
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Cumprimento_CTE
        lista_links(x).id = 65
        x = x + 1

        'link DEL DECRETO de accesibilidad
        lista_links(x).link = Lkl_decreto_accesibilidad
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Outros_regulamentos
        lista_links(x).id = 66
        x = x + 1

        'link de presupuestos
        lista_links(x).link = LinkLabel30
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_presupuesto
        lista_links(x).id = 21
        x = x + 1

        'link de cuestionario estadistica
        lista_links(x).link = Me.LinkLabel26
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_otros_documentos
        lista_links(x).id = 57
        x = x + 1


        'link de planos
        lista_links(x).link = Me.LinkLabel9
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_planos
        lista_links(x).id = 85
        x = x + 1

        'link de études previos
        lista_links(x).link = Me.LinkLabel16
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_otros_documentos
        lista_links(x).id = 17
        x = x + 1

        'links RED MAIL
        lista_links(x).link = Me.LinkLabel18
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_otros_documentos
        lista_links(x).id = 18
        x = x + 1

        'link semat
        lista_links(x).link = Me.LinkLabel22
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_otros_documentos
        lista_links(x).id = 19

        ' The increment sits after the blank line but still moves on before Antecedentes, which
        ' takes index 23.
        x = x + 1
        'link Antecedentes
        lista_links(x).link = Lkl_antecedentes
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        lista_links(x).id = 67
        x = x + 1

        'link condicionantes LPX DAS ANDAINAS
        lista_links(x).link = Lkl_requisitos_basicos
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_descriptiva
        ' Entry 24. The next increment, placed after the banner, gives Memoria_constructiva index
        ' 25.
        lista_links(x).id = 82
        '=================================
        '           Memoria_constructiva
        '==================================
        'link de Memoria constructiva
        x = x + 1
        ' The last entry has no trailing increment, so x ends at 25, the highest index filled.
        lista_links(x).link = Lkl_memoria_constructiva
        lista_links(x).valor = 0
        lista_links(x).panel = CollapsiblePanel_Memoria_constructiva
        lista_links(x).id = 87
    End Sub

    ''' <param name="indice">valor de tipo integer, que corresponde ao index do elemento da estructura link para poder sacar o valor</param>
    ''' <param name="grf">parametro que debe contener o tipo de panel graphics necesario para poder renderizar na zona onde estamos facendo o cambio</param>
    Public Sub pinta_cuadrado(ByVal indice As Integer, ByVal grf As System.Drawing.Graphics)
        ' Top-left corner of the square, taken from the link's position in its parent's
        ' coordinates. grf must therefore draw on that same surface, or the square ends up
        ' misplaced.
        Dim Pos_x As Integer
        Dim pos_y As Integer

        ' An indice outside the range filled by carga_estado_desarrollo (0 to 25) either fails or
        ' reads an entry that has no link set.
        Pos_x = lista_links(indice).link.Left
        pos_y = lista_links(indice).link.Top

        ' A hidden link gets no square at all, not even the outline, whatever its valor.
        If lista_links(indice).link.Visible Then
            ' Only values 0, 1 and 2 draw anything; any other valor leaves the spot untouched.
            Select Case lista_links(indice).valor
                Case 0
                    ' An 8 by 8 square is drawn 12 pixels left of the link and 2 pixels below its
                    ' top edge. Example: a link at Left 30, Top 50 gets a square at x 18, y 52, so
                    ' its right side at x 26 leaves a 4 pixel gap before the text.
                    grf.DrawRectangle(Pens.White,
                    Pos_x - 12, pos_y + 2, 8, 8)
                Case 1
                    ' Value 1: the same square, filled orange instead of outlined.
                    grf.FillRectangle(Brushes.Orange, Pos_x - 12,
                    pos_y + 2, 8, 8)
                ' Value 2, which the comment in carga_estado_desarrollo describes as finished,
                ' fills the square green.
                Case 2
                    'cuando pase a tercer estado debe escoller atención pero pajomenos
                    grf.FillRectangle(Brushes.Green, Pos_x - 12,
                    pos_y + 2, 8, 8)

            End Select
        End If
    End Sub

#End Region
End Class
