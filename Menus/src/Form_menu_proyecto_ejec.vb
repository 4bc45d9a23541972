' Turns clicks on the form's link labels into text keys that name sections of a project document,
' and passes each key on to the hosting code. Every link handler calls evento with its own label
' and a fixed key. evento stores the key in opcion, moves a visual highlight to the relevant
' label, and raises lanza_evento with the key. The fields opcion and lklabel_actual persist
' between calls, so each click first undoes the highlight left by the previous one. Form Load sets
' the collapsible panels' starting state, and the two properties hold the work type and the
' architects' association licence.
Imports Acceso_datos
Imports Tipos_de_datos
Partial Public Class Form_menu_proyecto_ejec
    Inherits formulario_resx.form_resx

#Region "propiedades"

    ''' <summary>
    ''' Shadows hides any base-class member named lanza_evento, so subscribers must attach through a
    ''' reference typed as Form_menu_proyecto_ejec to receive it. evento raises it on every call,
    ''' with the key string as the only argument.
    ''' </summary>
    Public Shadows Event lanza_evento As lanza_eventoEventHandler
    ''' <summary>
    ''' Plain storage of the work type: getting or setting it has no side effect on the form's
    ''' controls, unlike licencia_colexio below.
    ''' </summary>
    Public Property Tipo_de_obra() As Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(value As Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the licence association and, unlike Tipo_de_obra, updates the form whenever it is
    ''' assigned.
    ''' </summary>
    Public Property licencia_colexio() As Enumerados.Colegios_arquitectos
        Get
            Return _licenza_colexio
        End Get
        Set(value As Enumerados.Colegios_arquitectos)
            _licenza_colexio = value
            ' Runs on every assignment, even when the new value equals the stored one, and
            ' receives the value just stored, so the controls always follow the latest setting.
            visualizar_controles_colexio(_licenza_colexio)
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Every link handler below has the same shape: it passes a label and a fixed key to evento.
    ''' The key becomes both opcion and the payload of lanza_evento, so renaming a string here
    ''' changes what subscribers must match.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        evento(LinkLabel1, "definicion")
    End Sub
    Private Sub Lkl_Observacions_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Observacions.LinkClicked
        evento(Lkl_Observacions, "observaciones")
    End Sub
    Private Sub Lkl_documentacion_necesaria_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_documentacion_necesaria.LinkClicked
        evento(Lkl_documentacion_necesaria, "documentacion necesaria")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        evento(LinkLabel7, "Agua_fria")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        evento(LinkLabel8, "Agua_caliente")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        evento(LinkLabel9, "Saneamiento")

    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        evento(LinkLabel10, "Calefaccion_CTE")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        evento(LinkLabel11, "Electricidad")
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        evento(LinkLabel12, "Telecomunicaciones")
    End Sub

    Private Sub Lkl_xustificacion_estructura_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_xustificacion_estructura.LinkClicked
        evento(Lkl_xustificacion_estructura, "sistema_estructural_cte")
    End Sub

    Private Sub Lkl_Sistema_estructural_derogado_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Sistema_estructural_derogado.LinkClicked
        evento(Lkl_Sistema_estructural_derogado, "Memoria_estructuras")
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        ' Keys are passed verbatim, including spaces and the slash, so a subscriber must compare
        ' against exactly this text.
        evento(LinkLabel17, "NBE CT/79")
    End Sub

    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        evento(LinkLabel18, "NBE CA/88")
    End Sub

    ''' <summary>
    ''' Despite its name, the Handles clause binds this method to Lkl_DB_SU, and the Handles clause
    ''' alone decides which control triggers it. Lkl_DB_SU is also the label evento highlights for
    ''' every DB_SU_S key.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SU.LinkClicked
        evento(Lkl_DB_SU, "justificativa_DB_SU")
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        evento(LinkLabel16, "seguridad_salud")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        evento(LinkLabel2, "estudio_geotecnico")
    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        evento(LinkLabel21, "planos")
    End Sub

    Private Sub LinkLabel26_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        evento(LinkLabel26, "oficio de direccion")
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        evento(LinkLabel20, "advertencias")
    End Sub

    Private Sub LinkLabel29_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        evento(LinkLabel29, "acustica_galicia")
    End Sub
    ''' <summary>
    ''' Lkl_DB_HE sends its own key, which reaches evento's Case Else, and it is also the group
    ''' label highlighted for DB_HE_S1 through DB_HE_S5.
    ''' </summary>
    Private Sub Lkl_DB_HE_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HE.LinkClicked
        evento(Lkl_DB_HE, "justificativa_DB_HE")
    End Sub

    Private Sub Lkl_envolvinte_compartimentacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_envolvinte_compartimentacion.LinkClicked
        evento(Lkl_envolvinte_compartimentacion, "envolvinte_compartimentacion")

    End Sub

    Private Sub Lkl_acabados_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_acabados.LinkClicked
        evento(Lkl_acabados, "sistema_de_acabados")
    End Sub

    Private Sub Lkl_Anti_intrusion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Anti_intrusion.LinkClicked
        evento(Lkl_Anti_intrusion, "anti_intrusion")
    End Sub

    Private Sub Lkl_ascensores_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_ascensores.LinkClicked
        evento(Lkl_ascensores, "ascensores")
    End Sub

    Private Sub Lkl_transporte_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_transporte.LinkClicked
        evento(Lkl_transporte, "transporte")
    End Sub

    Private Sub Lkl_ventilacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_ventilacion.LinkClicked
        evento(Lkl_ventilacion, "ventilacion")
    End Sub

    Private Sub Lkl_climatizacion_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_climatizacion.LinkClicked
        evento(Lkl_climatizacion, "climatizacion")
    End Sub


    Private Sub Lkl_suministro_combustibles_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_suministro_combustibles.LinkClicked
        evento(Lkl_suministro_combustibles, "suministro_combustibles")
    End Sub

    Private Sub Lkl_s_acondicionamento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_s_acondicionamento.LinkClicked
        evento(Lkl_s_acondicionamento, "sistema_acondicionamento")
    End Sub

    Private Sub Lkl_equipamento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_equipamento.LinkClicked
        evento(Lkl_equipamento, "equipamento")
    End Sub
    Private Sub Lkl_control_calidade_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_control_calidade.LinkClicked
        evento(Lkl_control_calidade, "control_calidade_galiza")
    End Sub

    Private Sub Lkl_control_obra_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_control_obra.LinkClicked
        evento(Lkl_control_obra, "control_obra")
    End Sub

    ''' <summary>
    ''' This handler subscribes to Click rather than LinkClicked, so its second parameter is a plain
    ''' EventArgs. Whether evento highlights this control depends on its runtime type passing
    ''' evento's exact LinkLabel type-name test.
    ''' </summary>
    Private Sub Lkl_presupuesto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lkl_presupuesto.Click
        evento(Lkl_presupuesto, "presupuesto")
    End Sub

    ''' <summary>
    ''' Key DB_HS is not among evento's grouped cases, so it falls to Case Else and the label
    ''' highlights itself. The five sub-section links below also move the highlight to this label.
    ''' </summary>
    Private Sub Lkl_DB_HS_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HS.LinkClicked
        evento(Lkl_DB_HS, "DB_HS")
    End Sub

    ''' <summary>
    ''' evento groups DB_HS1 through DB_HS5 and highlights Lkl_DB_HS instead of the clicked
    ''' sub-link, so Lkl_DB_HS_S1 itself never shows the selected look.
    ''' </summary>
    Private Sub Lkl_DB_HS_S1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HS_S1.LinkClicked
        evento(Lkl_DB_HS_S1, "DB_HS1")
    End Sub

    Private Sub Lkl_DB_HS_S2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HS_S2.LinkClicked
        evento(Lkl_DB_HS_S2, "DB_HS2")
    End Sub

    Private Sub Lkl_DB_HS_S3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HS_S3.LinkClicked
        evento(Lkl_DB_HS_S3, "DB_HS3")
    End Sub

    Private Sub Lkl_DB_HS_S4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HS_S4.LinkClicked
        evento(Lkl_DB_HS_S4, "DB_HS4")
    End Sub

    Private Sub Lkl_DB_HS_S5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HS_S5.LinkClicked
        evento(Lkl_DB_HS_S5, "DB_HS5")
    End Sub

    Private Sub Lkl_DB_SE_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SE.LinkClicked
        evento(Lkl_DB_SE, "DB_SE")

    End Sub

    Private Sub Lkl_DB_HR_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HR.LinkClicked
        ' Passes sender cast to Control rather than the field. The method handles only Lkl_DB_HR,
        ' so sender is that label and the effect is the same.
        evento(CType(sender, Control), "DB_HR")
    End Sub


    ''' <summary>
    ''' The method name differs from the control in its Handles clause. The key "Calefaccion" is
    ''' distinct from the "Calefaccion_CTE" sent by LinkLabel10, so subscribers see these as two
    ''' separate options.
    ''' </summary>
    Private Sub Lkl_calculo_calefaccion_CT79_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_instal_calefaccion_CT79.LinkClicked
        evento(Lkl_instal_calefaccion_CT79, "Calefaccion")
    End Sub
    Private Sub Lkl_PCCTE_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_PCCTE.LinkClicked
        evento(Lkl_PCCTE, "pliego_condiciones_CTE")
    End Sub

    Private Sub Lkl_PGCTE_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_PGCTE.LinkClicked
        evento(CType(sender, Control), "PGCTE")
    End Sub

    Private Sub Lkl_PGCSS_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_PGCSS.LinkClicked
        evento(Lkl_PGCSS, "seguridad_salud_CTE")
    End Sub

    ''' <summary>
    ''' DB_HE_S1 to DB_HE_S5 form one group in evento, so each of these five handlers moves the
    ''' highlight to Lkl_DB_HE.
    ''' </summary>
    Private Sub Lkl_DB_HE_S1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HE_S1.LinkClicked
        evento(Lkl_DB_HE_S1, "DB_HE_S1")
    End Sub
    Private Sub Lkl_DB_HE_S2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HE_S2.LinkClicked
        evento(Lkl_DB_HE_S2, "DB_HE_S2")
    End Sub
    Private Sub Lkl_DB_HE_S3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HE_S3.LinkClicked
        evento(Lkl_DB_HE_S3, "DB_HE_S3")
    End Sub
    Private Sub Lkl_DB_HE_S4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HE_S4.LinkClicked
        evento(Lkl_DB_HE_S4, "DB_HE_S4")
    End Sub
    Private Sub Lkl_DB_HE_S5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_HE_S5.LinkClicked
        evento(Lkl_DB_HE_S5, "DB_HE_S5")
    End Sub

    ''' <summary>
    ''' DB_SU_S1 to DB_SU_S8 form one group of eight keys in evento, so each of these handlers moves
    ''' the highlight to Lkl_DB_SU, not to the clicked sub-link.
    ''' </summary>
    Private Sub Lkl_DB_SU_S1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SU_S1.LinkClicked
        evento(Lkl_DB_SU_S1, "DB_SU_S1")
    End Sub

    Private Sub Lkl_DB_SU_S2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SU_S2.LinkClicked
        evento(Lkl_DB_SU_S2, "DB_SU_S2")
    End Sub

    Private Sub Lkl_DB_SU_S3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SU_S3.LinkClicked
        evento(Lkl_DB_SU_S3, "DB_SU_S3")
    End Sub

    Private Sub Lkl_DB_SU_S4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SU_S4.LinkClicked
        evento(Lkl_DB_SU_S4, "DB_SU_S4")
    End Sub

    Private Sub Lkl_DB_SU_S5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SU_S5.LinkClicked
        evento(Lkl_DB_SU_S5, "DB_SU_S5")
    End Sub

    Private Sub Lkl_DB_SU_S6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SU_S6.LinkClicked
        evento(Lkl_DB_SU_S6, "DB_SU_S6")
    End Sub

    Private Sub Lkl_DB_SU_S7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SU_S7.LinkClicked
        evento(Lkl_DB_SU_S7, "DB_SU_S7")
    End Sub

    Private Sub Lkl_DB_SU_S8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_DB_SU_S8.LinkClicked
        evento(Lkl_DB_SU_S8, "DB_SU_S8")
    End Sub

    Private Sub Lkl_EE_certificacion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_EE_certificacion.LinkClicked
        ' The four LE_ keys are not grouped in evento, so each falls to Case Else and the clicked
        ' label itself becomes the highlighted one.
        evento(CType(sender, Control), "LE_certificacion_proyecto")
    End Sub

    Private Sub Lkl_EE_certificado_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_EE_certificado.LinkClicked
        evento(CType(sender, Control), "LE_certificado_proyecto")
    End Sub

    Private Sub Lkl_Eficiencia_energetica_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eficiencia_energetica.LinkClicked
        evento(CType(sender, Control), "LE_eficiencia_proyecto")
    End Sub


    Private Sub Lkl_EE_etiqueta_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_EE_etiqueta.LinkClicked
        evento(CType(sender, Control), "LE_etiqueta_EE_proyecto")
    End Sub

    ''' <summary>
    ''' Only the definition panel starts collapsed, and the nine other panels listed start expanded.
    ''' carga_estado_desarrollo runs only after every panel has its starting state.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CollapsiblePanel_definicion.Collapsed = True
        CollapsiblePanel_memoria_constructiva.Collapsed = False
        CollapsiblePanel_presupuesto.Collapsed = False
        CollapsiblePanel_Outros_documentos.Collapsed = False
        CollapsiblePanel_planos.Collapsed = False
        CollapsiblePanel_Normas_derogadas.Collapsed = False
        CollapsiblePanel_Anexos_a_memoria.Collapsed = False
        CollapsiblePanel_Prego_de_condicions.Collapsed = False
        CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
        CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False

        carga_estado_desarrollo()
    End Sub


    ''' <summary>
    ''' Public so that code outside the link handlers can drive the same path. Only one label is
    ''' highlighted at a time, and lklabel_actual refers to it until the next call replaces or
    ''' clears it.
    ''' </summary>
    Public Sub evento(ByVal oControl As Windows.Forms.Control, ByVal stext_opcion As String)
        opcion = stext_opcion
        ' Compares the exact runtime type name. A control whose class derives from LinkLabel has a
        ' different name, fails this test and takes the Else branch, which clears the highlight
        ' instead of setting one.
        If oControl.GetType().ToString = "System.Windows.Forms.LinkLabel" Then
            Select Case opcion

                ' Example: clicking Lkl_DB_HS_S2 while Lkl_DB_SU is highlighted sends "DB_HS2".
                ' This case resets Lkl_DB_SU to the plain look, stores Lkl_DB_HS and gives it the
                ' selected look, and then lanza_evento carries "DB_HS2".
                Case "DB_HS1", "DB_HS2", "DB_HS3", "DB_HS4", "DB_HS5"
                    ' With no previous highlight there is nothing to revert, so the group label
                    ' only receives the selected look: single border, white background, black link
                    ' text.
                    If lklabel_actual Is Nothing Then
                        lklabel_actual = Lkl_DB_HS
                        lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                        lklabel_actual.BackColor = Color.White
                        lklabel_actual.LinkColor = Color.Black
                    Else
                        ' The unselected look is no border, transparent background and white link
                        ' text. If the previous label is already Lkl_DB_HS, it is reset here and
                        ' set again just below, so it stays highlighted.
                        lklabel_actual.BorderStyle = BorderStyle.None
                        lklabel_actual.BackColor = Color.Transparent
                        lklabel_actual.LinkColor = Color.White
                        lklabel_actual = Lkl_DB_HS
                        Lkl_DB_HS.BorderStyle = BorderStyle.FixedSingle
                        Lkl_DB_HS.BackColor = Color.White
                        Lkl_DB_HS.LinkColor = Color.Black
                    End If
                Case "DB_HE_S1", "DB_HE_S2", "DB_HE_S3", "DB_HE_S4", "DB_HE_S5"
                    If lklabel_actual Is Nothing Then
                        lklabel_actual = Lkl_DB_HE
                        lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                        lklabel_actual.BackColor = Color.White
                        lklabel_actual.LinkColor = Color.Black
                    Else
                        lklabel_actual.BorderStyle = BorderStyle.None
                        lklabel_actual.BackColor = Color.Transparent
                        lklabel_actual.LinkColor = Color.White
                        lklabel_actual = Lkl_DB_HE
                        Lkl_DB_HE.BorderStyle = BorderStyle.FixedSingle
                        Lkl_DB_HE.BackColor = Color.White
                        Lkl_DB_HE.LinkColor = Color.Black
                    End If
                Case "DB_SU_S1", "DB_SU_S2", "DB_SU_S3", "DB_SU_S4", "DB_SU_S5", "DB_SU_S6", "DB_SU_S7", "DB_SU_S8"
                    If lklabel_actual Is Nothing Then
                        lklabel_actual = Lkl_DB_SU
                        lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                        lklabel_actual.BackColor = Color.White
                        lklabel_actual.LinkColor = Color.Black
                    Else
                        lklabel_actual.BorderStyle = BorderStyle.None
                        lklabel_actual.BackColor = Color.Transparent
                        lklabel_actual.LinkColor = Color.White
                        lklabel_actual = Lkl_DB_SU
                        Lkl_DB_SU.BorderStyle = BorderStyle.FixedSingle
                        Lkl_DB_SU.BackColor = Color.White
                        Lkl_DB_SU.LinkColor = Color.Black
                    End If
                ' Every other key, including the group labels' own keys DB_HS, DB_HE and
                ' justificativa_DB_SU, highlights the control that was passed in. The cast to
                ' LinkLabel holds because the type-name test above already passed.
                Case Else
                    If lklabel_actual Is Nothing Then
                        lklabel_actual = CType(oControl, LinkLabel)
                        lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                        lklabel_actual.BackColor = Color.White
                        lklabel_actual.LinkColor = Color.Black
                    Else
                        lklabel_actual.BorderStyle = BorderStyle.None
                        lklabel_actual.BackColor = Color.Transparent
                        lklabel_actual.LinkColor = Color.White
                        lklabel_actual = CType(oControl, LinkLabel)
                        lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                        lklabel_actual.BackColor = Color.White
                        lklabel_actual.LinkColor = Color.Black
                    End If

            End Select
            ' Raised only after the highlight has been updated, so a subscriber that inspects the
            ' labels sees the new selection. It is raised for every key, whether or not a group
            ' case matched.
            RaiseEvent lanza_evento(opcion)
        Else
            ' For a control that is not a LinkLabel, the current label returns to the unselected
            ' look and the reference is cleared. The next LinkLabel click then takes the
            ' no-previous-highlight path, and the key is still raised.
            lklabel_actual.BorderStyle = BorderStyle.None
            lklabel_actual.BackColor = Color.Transparent
            lklabel_actual.LinkColor = Color.White
            lklabel_actual = Nothing
            RaiseEvent lanza_evento(opcion)
        End If
    End Sub
    ''' <summary>
    ''' Sets opcion to "nuevo" without raising lanza_evento and without touching the highlight, then
    ''' gives focus to the parent control. Its signature matches EventHandler, so it can be attached
    ''' to an event with AddHandler.
    ''' </summary>
    Private Sub nuevo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        opcion = "nuevo"
        Parent.Focus()
    End Sub

End Class
