' Keeps the selected wall record in _elementos.Muros in step with this user control's inputs. Each
' combo, checkbox and text-box handler writes its value into the wall at _posicion_control_actual,
' then calls actualizar_control to recompute the displayed CTE impermeability grade and
' Cargar_o_mensaxe_da_advertencia to refresh that wall's warning. Except while _cargando_datos is
' set, a change also sets Modificado and raises Evento_cambiou_os_datos_do_elemento_seleccionado.
' Writing the grade into its text box feeds back into the record through that box's TextChanged
' handler. Link labels open modal RTF help pages in the current language, and two helpers push the
' basement count to every wall and size the combo drop-downs.
Imports Tipos_de_datos.Enumerados
Imports Idiomas.IdiomasUtilidades
Imports funciones
Imports forms_comunes
Imports TxTextControl
Imports CTE.clases_xeradores_de_documentos
Imports System.Runtime.InteropServices


Partial Public Class Control_muros
    Inherits System.Windows.Forms.UserControl

#Region "Propiedadades Eventos e Delegados do control"

    ''' <summary>
    ''' Each handler passes Me as c, so a listener receives this control rather than the widget that
    ''' fired the WinForms event.
    ''' </summary>
    Public Delegate Sub Evento_cambiou_os_datos_do_elemento_seleccionadoEventHandler(ByVal c As Control_muros)
    ''' <summary>
    ''' The removal, addition and modification notifications use the same shape as the
    ''' selection-change one above: only the control itself is passed.
    ''' </summary>
    Public Delegate Sub Evento_eliminouse_elementoEventHandler(ByVal c As Control_muros)
    Public Delegate Sub Evento_engadiuse_elementoEventHandler(ByVal c As Control_muros)
    Public Delegate Sub Evento_modificouseEventHandler(ByVal c As Control_muros)

#End Region

#Region "Validacion dos Datos"
    ''' <summary>
    ''' Derives the CTE impermeability grade from two fields of the current wall, water presence and
    ''' permeability coefficient, and shows it in Txt_grao_impermeabilidade_CTE. It reads the
    ''' record, not the combos, so callers must store their new value in the wall before calling it.
    ''' Every handler in this class follows that order.
    ''' </summary>
    Private Sub actualizar_control()
        ' With no wall array or no selected position (-1), nothing is recomputed and the text box
        ' keeps whatever it showed before.
        If Not _elementos.Muros Is Nothing And _posicion_control_actual > -1 Then
            ' An enum value not named in the cases below, for either field, also leaves the text
            ' box unchanged rather than clearing it.
            Select Case _elementos.Muros(_posicion_control_actual).ePresencia_de_auga
                Case Tipo_de_dato_Presencia_auga.Nula

                    ' Nula row: both low-permeability coefficients give 5 and K_9 gives 4.
                    Select Case _elementos.Muros(_posicion_control_actual).eCoeficiente_permeabilidade

                        Case Tipo_de_dato_Coeficiente_de_permeabilidade.K_10_a_16
                            ' Assigning Text raises TextChanged when the value differs, which runs
                            ' Txt_grao_impermeabilidade_CTE_TextChanged. That stores the grade in
                            ' sGrado_impermeabilidade_CTE and calls this method again. The second
                            ' pass writes the same text, so no further TextChanged follows and the
                            ' loop stops.
                            Me.Txt_grao_impermeabilidade_CTE.Text = "5"
                        Case Tipo_de_dato_Coeficiente_de_permeabilidade.k_10_a_15
                            Me.Txt_grao_impermeabilidade_CTE.Text = "5"
                        Case Tipo_de_dato_Coeficiente_de_permeabilidade.K_9
                            Me.Txt_grao_impermeabilidade_CTE.Text = "4"
                    End Select

                ' Baixa row: K_10_a_16 gives 3, while k_10_a_15 and K_9 both give 2. For example,
                ' Baixa with k_10_a_15 shows "2".
                Case Tipo_de_dato_Presencia_auga.Baixa

                    Select Case _elementos.Muros(_posicion_control_actual).eCoeficiente_permeabilidade

                        Case Tipo_de_dato_Coeficiente_de_permeabilidade.K_10_a_16
                            Me.Txt_grao_impermeabilidade_CTE.Text = "3"
                        Case Tipo_de_dato_Coeficiente_de_permeabilidade.k_10_a_15
                            Me.Txt_grao_impermeabilidade_CTE.Text = "2"
                        Case Tipo_de_dato_Coeficiente_de_permeabilidade.K_9
                            Me.Txt_grao_impermeabilidade_CTE.Text = "2"
                    End Select

                ' Alta row: the grade is 1 whatever the coefficient, so changing the coefficient
                ' under high water presence never changes the shown value.
                Case Tipo_de_dato_Presencia_auga.Alta

                    Select Case _elementos.Muros(_posicion_control_actual).eCoeficiente_permeabilidade

                        Case Tipo_de_dato_Coeficiente_de_permeabilidade.K_10_a_16
                            Me.Txt_grao_impermeabilidade_CTE.Text = "1"
                        Case Tipo_de_dato_Coeficiente_de_permeabilidade.k_10_a_15
                            Me.Txt_grao_impermeabilidade_CTE.Text = "1"
                        Case Tipo_de_dato_Coeficiente_de_permeabilidade.K_9
                            Me.Txt_grao_impermeabilidade_CTE.Text = "1"
                    End Select
            End Select
        End If
    End Sub

#End Region

#Region "Tratamento dos CheckBoxs"

    ''' <summary>
    ''' Maps the two-entry yes/no combo onto bE_de_fabrica: index 0 means True and index 1 means
    ''' False.
    ''' </summary>
    Private Sub Ccf_muro_fabrica_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_muro_fabrica.SelectedIndexChanged
        Dim cambiou As Boolean
        Dim posicion_desprazable As Integer = Me.ccf_muro_fabrica.SelectedIndex

        cambiou = False

        ' SelectedIndex is -1 when the combo has no selection; that case leaves the record
        ' untouched and skips the refresh.
        If posicion_desprazable > -1 Then
            ' The flag is written only when it differs from the stored value. For example, picking
            ' index 0 while bE_de_fabrica is already True leaves cambiou False, so no refresh
            ' happens and Modificado is not set.
            If posicion_desprazable = 0 And Not _elementos.Muros(_posicion_control_actual).bE_de_fabrica Then
                _elementos.Muros(_posicion_control_actual).bE_de_fabrica = True
                cambiou = True
            ElseIf posicion_desprazable = 1 And _elementos.Muros(_posicion_control_actual).bE_de_fabrica = True Then
                _elementos.Muros(_posicion_control_actual).bE_de_fabrica = False
                cambiou = True
            End If
        End If
        ' The refresh follows the write so that both the grade and the warning see the new value.
        If cambiou Then
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)

            ' While _cargando_datos is set, the combos are being filled from a record. Skipping
            ' Modificado and the event there stops a plain load from marking the document as
            ' edited.
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same two-entry mapping as the fabric combo, applied to bE_in_situ: index 0 means True and
    ''' index 1 means False. It also refreshes and notifies only on a real change.
    ''' </summary>
    Private Sub Ccf_e_in_situ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_e_in_situ.SelectedIndexChanged
        Dim cambiou As Boolean
        Dim posicion_desprazable As Integer = Me.Ccf_e_in_situ.SelectedIndex

        cambiou = False

        If posicion_desprazable > -1 Then
            If posicion_desprazable = 0 And Not _elementos.Muros(_posicion_control_actual).bE_in_situ Then
                _elementos.Muros(_posicion_control_actual).bE_in_situ = True
                cambiou = True
            ElseIf posicion_desprazable = 1 And _elementos.Muros(_posicion_control_actual).bE_in_situ = True Then
                _elementos.Muros(_posicion_control_actual).bE_in_situ = False
                cambiou = True
            End If
        End If
        If cambiou Then
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the combo's display text in sCoeficiente_permeabilidade and its index as the enum
    ''' eCoeficiente_permeabilidade. This relies on the combo items being in the same order as the
    ''' enum's values, because the index is compared with the enum and assigned to it directly.
    ''' </summary>
    Private Sub Ccf_coef_permeabilidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_coef_permeabilidade.SelectedIndexChanged
        Dim posicion_combo As Integer = Me.Ccf_coef_permeabilidade.SelectedIndex

        ' The text is stored whenever something is selected, even when the index equals the stored
        ' enum. The string therefore follows the item text shown in the combo, while the enum
        ' drives the logic.
        If posicion_combo > -1 Then _elementos.Muros(_posicion_control_actual).sCoeficiente_permeabilidade = Ccf_coef_permeabilidade.SelectedItem

        ' If the stored enum is 2 and the user re-selects item 2, the test is False. Nothing is
        ' recomputed and the control is not marked modified.
        If Not posicion_combo = _elementos.Muros(_posicion_control_actual).eCoeficiente_permeabilidade And posicion_combo > -1 Then
            ' The permeability coefficient is one of the two inputs to the grade table in
            ' actualizar_control, so this change can alter the shown grade immediately.
            _elementos.Muros(_posicion_control_actual).eCoeficiente_permeabilidade = Me.Ccf_coef_permeabilidade.SelectedIndex
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same text-plus-enum pattern for the wall's own impermeability grade. This value is stored
    ''' separately from the CTE grade that actualizar_control derives.
    ''' </summary>
    Private Sub Ccf_grado_impermeabilidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_grado_impermeabilidade.SelectedIndexChanged
        Dim posicion_combo As Integer = Me.Ccf_grado_impermeabilidade.SelectedIndex

        If posicion_combo > -1 Then _elementos.Muros(_posicion_control_actual).sGrado_impermeabilidade_muro = Ccf_grado_impermeabilidade.SelectedItem

        If Not posicion_combo = _elementos.Muros(_posicion_control_actual).eGrado_impermeabilidade_muro And posicion_combo > -1 Then
            _elementos.Muros(_posicion_control_actual).eGrado_impermeabilidade_muro = Me.Ccf_grado_impermeabilidade.SelectedIndex
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Water presence picks the row of the grade table in actualizar_control. Moving from Nula to
    ''' Alta, for example, turns a shown 5 into 1.
    ''' </summary>
    Private Sub Ccf_presencia_auga_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_presencia_auga.SelectedIndexChanged
        Dim posicion_combo As Integer = Me.Ccf_presencia_auga.SelectedIndex

        If posicion_combo > -1 Then _elementos.Muros(_posicion_control_actual).sPresencia_de_auga = Ccf_presencia_auga.SelectedItem

        If Not posicion_combo = _elementos.Muros(_posicion_control_actual).ePresencia_de_auga And posicion_combo > -1 Then
            _elementos.Muros(_posicion_control_actual).ePresencia_de_auga = Me.Ccf_presencia_auga.SelectedIndex
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the waterproofing type: the string is always stored, and the enum, refresh
    ''' and notification happen only when the index differs.
    ''' </summary>
    Private Sub Ccf_tipo_impermeabilizacion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_tipo_impermeabilizacion.SelectedIndexChanged
        Dim posicion_combo As Integer = Me.Ccf_tipo_impermeabilizacion.SelectedIndex

        If posicion_combo > -1 Then _elementos.Muros(_posicion_control_actual).sTipo_impermeabilizacion_muro = Ccf_tipo_impermeabilizacion.SelectedItem

        If Not posicion_combo = _elementos.Muros(_posicion_control_actual).eTipo_impermeabilizacion_muro And posicion_combo > -1 Then
            _elementos.Muros(_posicion_control_actual).eTipo_impermeabilizacion_muro = Me.Ccf_tipo_impermeabilizacion.SelectedIndex
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the wall type, stored in sTipo_de_muro and eTipo_de_muro. The combo order
    ''' must again match the enum values.
    ''' </summary>
    Private Sub ccf_tipo_muro_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_tipo_muro.SelectedIndexChanged
        Dim posicion_combo As Integer = Me.ccf_tipo_muro.SelectedIndex

        If posicion_combo > -1 Then _elementos.Muros(_posicion_control_actual).sTipo_de_muro = Me.ccf_tipo_muro.SelectedItem

        If Not posicion_combo = _elementos.Muros(_posicion_control_actual).eTipo_de_muro And posicion_combo > -1 Then
            _elementos.Muros(_posicion_control_actual).eTipo_de_muro = Me.ccf_tipo_muro.SelectedIndex
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

#End Region

#Region "Funciones destinadas ao control dos checkBoxs"

    ''' <summary>
    ''' Checkbox handlers copy Checked into one boolean of the current wall. Unlike the combos, they
    ''' do not compare with the stored value first, so every CheckedChanged refreshes the grade and
    ''' warning. They are guarded against a missing array or no selection.
    ''' </summary>
    Private Sub Ckb_C1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_C1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bConstitucion_do_muro_C1 = Ckb_C1.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as C1 for construction option C2.
    ''' </summary>
    Private Sub Ckb_C2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_C2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bConstitucion_do_muro_C2 = Ckb_C2.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as C1 for construction option C3.
    ''' </summary>
    Private Sub Ckb_C3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_C3.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bConstitucion_do_muro_C3 = Ckb_C3.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' First of five drainage and evacuation flags (D1 to D5), each handled identically: copy the
    ''' flag, refresh, and notify unless loading.
    ''' </summary>
    Private Sub Ckb_D1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_D1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bDrenaxe_evacuacion_do_muro_D1 = Ckb_D1.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Drainage flag D2.
    ''' </summary>
    Private Sub Ckb_D2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_D2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bDrenaxe_evacuacion_do_muro_D2 = Ckb_D2.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Drainage flag D3.
    ''' </summary>
    Private Sub Ckb_D3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_D3.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bDrenaxe_evacuacion_do_muro_D3 = Ckb_D3.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Drainage flag D4.
    ''' </summary>
    Private Sub Ckb_D4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_D4.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bDrenaxe_evacuacion_do_muro_D4 = Ckb_D4.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Drainage flag D5.
    ''' </summary>
    Private Sub Ckb_D5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_D5.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bDrenaxe_evacuacion_do_muro_D5 = Ckb_D5.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' First of three waterproofing flags (I1 to I3), using the same copy, refresh and notify
    ''' sequence.
    ''' </summary>
    Private Sub Ckb_I1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_I1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bImpermeabilizacion_do_muro_I1 = Ckb_I1.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Waterproofing flag I2.
    ''' </summary>
    Private Sub Ckb_I2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_I2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bImpermeabilizacion_do_muro_I2 = Ckb_I2.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Waterproofing flag I3.
    ''' </summary>
    Private Sub Ckb_I3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_I3.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bImpermeabilizacion_do_muro_I3 = Ckb_I3.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Single chamber-ventilation flag V1, handled like the other checkboxes.
    ''' </summary>
    Private Sub Ckb_V1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_V1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then

            _elementos.Muros(_posicion_control_actual).bVentilacion_camara_do_muro_V1 = Ckb_V1.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

#End Region

#Region "Actualizar numero de Sotos da coleccion de Muros"
    ''' <summary>
    ''' Copies _numero_sotos into iNumero_de_sotos of every wall, so all walls share one basement
    ''' count. Only the wall at Posicion_muro_seleccionado has its display and warning refreshed. An
    ''' absent array leaves everything as is.
    ''' </summary>
    Private Sub Actualizar_Numero_Sotos_Muros()
        Dim i As Integer = 0
        If Not _elementos.Muros Is Nothing Then
            For i = 0 To _elementos.Muros.Length - 1
                _elementos.Muros(i).iNumero_de_sotos = _numero_sotos
                ' actualizar_control reads the wall at _posicion_control_actual, while the warning
                ' here is loaded for index i.
                If i = _elementos.Posicion_muro_seleccionado Then
                    actualizar_control()
                    Cargar_o_mensaxe_da_advertencia(_elementos.Muros(i), i)
                End If
            Next
        End If
    End Sub
#End Region

#Region "Textos d'interface de usuario"

    ''' <summary>
    ''' Writes the displayed grade back to sGrado_impermeabilidade_CTE. It fires both for user
    ''' typing and for the value actualizar_control sets, so a typed grade is replaced by the table
    ''' value whenever the table covers the current inputs.
    ''' </summary>
    Private Sub Txt_grao_impermeabilidade_CTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_grao_impermeabilidade_CTE.TextChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then
            _elementos.Muros(_posicion_control_actual).sGrado_impermeabilidade_CTE = Txt_grao_impermeabilidade_CTE.Text
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only stores the conditions text in the record. Unlike the other handlers, it does not
    ''' refresh, set Modificado or raise the change event.
    ''' </summary>
    Private Sub Txt_condicions_muro_CTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_condicions_muro_CTE.TextChanged
        If _posicion_control_actual > -1 And Not _elementos.Muros Is Nothing Then
            _elementos.Muros(_posicion_control_actual).sCondicions_do_muro = Txt_condicions_muro_CTE.Text
        End If
    End Sub

#End Region

#Region "Links de axuda"

    ''' <summary>
    ''' Each help link opens a Form_Informacion_Rtf in the ata_que_se_peche mode. It loads an
    ''' embedded RTF resource whose name is a section constant plus the language-specific extension.
    ''' </summary>
    Private Sub Lkl_03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_03.LinkClicked
        ' This link and Lkl_condicions_muro take a localized title from cargar_mensaxe; the other
        ' links pass an empty title.
        Dim titulo As String = cargar_mensaxe("DB_HS_muros_titulo_02", _idioma)

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        ' Appending get_extenxion_rtf_del_idioma(_idioma) to the constant selects the resource
        ' variant for the current language.
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_MUROS_2_1_1 & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        ' ShowDialog blocks the control until the help window is closed.
        f.ShowDialog()


    End Sub

    ''' <summary>
    ''' Shows the same C_RTF_MUROS_2_1_2 page as Lkl_2_1_2, but with the localized title.
    ''' </summary>
    Private Sub Lkl_condicions_muro_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_condicions_muro.LinkClicked
        Dim titulo As String = cargar_mensaxe("DB_HS_muros_titulo_03", _idioma)

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_MUROS_2_1_2 & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        f.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the C_RTF_MUROS_2_1_2 page with an empty title.
    ''' </summary>
    Private Sub Lkl_2_1_2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_2_1_2.LinkClicked
        Dim titulo As String = ""

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_MUROS_2_1_2 & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        f.ShowDialog()

    End Sub
    ''' <summary>
    ''' Handles Lkl_2_2_1 and opens the C_RTF_MUROS_2_1_1 page, the same resource that Lkl_03 shows.
    ''' </summary>
    Private Sub Lkl_2_1_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_2_2_1.LinkClicked
        Dim titulo As String = ""

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_MUROS_2_1_1 & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        f.ShowDialog()

    End Sub

    ''' <summary>
    ''' Help page for the C construction options.
    ''' </summary>
    Private Sub Lkl_C_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_C.LinkClicked
        Dim titulo As String = ""

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_MUROS_C & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        f.ShowDialog()
    End Sub

    Private Sub Lkl_I_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_I.LinkClicked
        Dim titulo As String = ""

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_MUROS_I & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Help page for the D drainage options.
    ''' </summary>
    Private Sub Lkl_D_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_D.LinkClicked
        Dim titulo As String = ""

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_MUROS_D & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Help page for the V ventilation option.
    ''' </summary>
    Private Sub Lkl_V_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_V.LinkClicked
        Dim titulo As String = ""

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_MUROS_V & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Help page explaining the impermeability grade that actualizar_control computes.
    ''' </summary>
    Private Sub Lkl_grao_impermeabilidade_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_grao_impermeabilidade.LinkClicked
        Dim titulo As String = ""

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_GRAO_IMPERMEABILIDADE & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        f.ShowDialog()

    End Sub
    ''' <summary>
    ''' Help page for the wall-type choice.
    ''' </summary>
    Private Sub Lkl_muros_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_muros.LinkClicked
        Dim titulo As String = ""

        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Get_Stream_Recurso_Incrustado(C_RTF_MUROS_TIPO_MURO & get_extenxion_rtf_del_idioma(_idioma)), _
                     RichTextBoxStreamType.RichText)

        f.ShowDialog()
    End Sub

#End Region

#Region "Mensaxes tooltip"
    ''' <summary>
    ''' On hover over any of the three text boxes, the tooltip is set to the box's current text, so
    ''' long content that is cut off in the box can be read in full.
    ''' </summary>
    Private Sub control_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_condicions_muro_CTE.MouseHover, Txt_num_sotos.MouseHover, Txt_grao_impermeabilidade_CTE.MouseHover
        ' The match is on the lower-cased full type name, so only an exact TextBox gets a tooltip;
        ' a subclass would produce a different name and fall through.
        Dim str_nome_control As String = sender.GetType.ToString.ToLower

        Select Case str_nome_control
            Case "system.windows.forms.textbox"
                Dim selected_text_box As TextBox
                selected_text_box = CType(sender, TextBox)
                ToolTip.SetToolTip(selected_text_box, selected_text_box.Text)
        End Select
    End Sub

#End Region

#Region "Calculo de ancho de controis"

    ''' <summary>
    ''' Sets the DropDownWidth of each of the seven combos from
    ''' Calcular_ancho_do_control_combo_flat, so the open list can be wider than the closed combo.
    ''' </summary>
    Private Sub Calcular_o_ancho_dos_controis_control_combo_flat()

        Me.Ccf_coef_permeabilidade.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_coef_permeabilidade)
        Me.Ccf_e_in_situ.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_e_in_situ)
        Me.Ccf_grado_impermeabilidade.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_grado_impermeabilidade)
        Me.ccf_muro_fabrica.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.ccf_muro_fabrica)
        Me.Ccf_presencia_auga.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_presencia_auga)
        Me.Ccf_tipo_impermeabilizacion.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_tipo_impermeabilizacion)
        Me.ccf_tipo_muro.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.ccf_tipo_muro)

    End Sub
#End Region

End Class
