' Keeps the soil and wall record being edited in this user control in step with its editors. Each
' combo box, check box and text box handler writes the edited value into _elementos.Solos at
' _posicion_control_actual and then runs the same follow-up sequence. That sequence recomputes the
' derived CTE impermeability grade through actualizar_control and refreshes the record's warning
' through Cargar_o_mensaxe_da_advertencia. Unless _cargando_datos is set, it also sets Modificado
' and raises Evento_cambiou_os_datos_do_elemento_seleccionado for the owner. Because
' actualizar_control writes Txt_grao_impermeabilidade_CTE, a change to water presence or
' permeability cascades into that text box's own handler before the outer handler continues. The
' link label handlers are a separate path that only open embedded help documents, picked by the
' current language, in a modal window.
Imports CTE.DatosMemoriaXML
Imports funciones
Imports controles
Imports Tipos_de_datos.Constantes.Nova_Construccion
Partial Public Class Control_solos
    Inherits System.Windows.Forms.UserControl
#Region "Declaración de eventos"

    'Solos
    Private Sub Lkl_presencia_auga_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_presencia_auga.LinkClicked
        ' Each help link builds a fresh viewer, loads one embedded RTF resource into it, shows it
        ' modally and disposes it afterwards. The ata_que_se_peche mode is passed to the viewer's
        ' constructor as it stands.
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        ' The title is looked up in the message table by key for the current _idioma, and both
        ' titulo_formulario and Titulo end up holding the same string.
        formulario.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_titulo_01", Me._idioma)
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        ' The resource name is the topic constant with the language-specific RTF extension
        ' appended, so each language needs its own embedded copy of the document. RichText makes
        ' the loader parse the stream as RTF rather than plain text.
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_PRESENCIA_AUGA & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        ' ShowDialog blocks until the user closes the viewer, so Dispose runs only afterwards. A
        ' form shown modally is hidden rather than disposed when it closes, which is why Dispose
        ' is called explicitly.
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub



#End Region

#Region "Solo"
    ''' <summary>
    ''' Derives the CTE impermeability grade shown in Txt_grao_impermeabilidade_CTE from two fields
    ''' of the current record: water presence picks the row and the permeability coefficient picks
    ''' the column. For valores_menores_a, valores_menores_b and valores_mayores the rows are
    ''' pequena 5/5/4, media 4/4/3 and grande 2/2/1. For example, media with valores_mayores gives
    ''' "3". Any other enum value on either axis leaves the text box as it was.
    ''' </summary>
    Private Sub actualizar_control()
        ' Actualizamos la etiqueta si es necesario
        Dim cPermeabilidad As Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade
        Dim cPresencia_auga As Tipos_de_datos.Enumerados.Tipo_de_dato_Presencia_auga
        ' Does nothing when there is no list or no selected position (-1). And evaluates both
        ' sides, which does no harm here because neither side indexes the list.
        If Not _elementos.Solos Is Nothing And _posicion_control_actual > -1 Then
            cPresencia_auga = _elementos.Solos(_posicion_control_actual).ePresencia_de_auga
            ' Only the water-presence value decides which row is used. Permeability is read inside
            ' each branch, so a record with an unlisted presence value never has its permeability
            ' consulted.
            Select Case cPresencia_auga
                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Presencia_auga.pequena
                    cPermeabilidad = _elementos.Solos(_posicion_control_actual).eCoeficiente_permeabilidade
                    Select Case cPermeabilidad
                        ' Within each row the two valores_menores cases give the same grade, and
                        ' valores_mayores gives one less.
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.valores_menores_a
                            ' Writing a string different from the current text raises TextChanged
                            ' on the grade box, whose handler copies the grade into
                            ' sGrado_impermeabilidade_CTE of the record.
                            Txt_grao_impermeabilidade_CTE.Text = "5"
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.valores_menores_b
                            Txt_grao_impermeabilidade_CTE.Text = "5"
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.valores_mayores
                            Txt_grao_impermeabilidade_CTE.Text = "4"
                    End Select
                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Presencia_auga.media
                    cPermeabilidad = _elementos.Solos(_posicion_control_actual).eCoeficiente_permeabilidade
                    Select Case cPermeabilidad
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.valores_menores_a
                            Txt_grao_impermeabilidade_CTE.Text = "4"
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.valores_menores_b
                            Txt_grao_impermeabilidade_CTE.Text = "4"
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.valores_mayores
                            Txt_grao_impermeabilidade_CTE.Text = "3"
                    End Select
                Case Tipos_de_datos.Enumerados.Tipo_de_dato_Presencia_auga.grande
                    cPermeabilidad = _elementos.Solos(_posicion_control_actual).eCoeficiente_permeabilidade
                    Select Case cPermeabilidad
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.valores_menores_a
                            Txt_grao_impermeabilidade_CTE.Text = "2"
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.valores_menores_b
                            Txt_grao_impermeabilidade_CTE.Text = "2"
                        Case Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.valores_mayores
                            Txt_grao_impermeabilidade_CTE.Text = "1"
                    End Select
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Maps a two-item selector onto bE_in_situ: index 0 means True and index 1 means False. The
    ''' flag and the follow-up sequence change only when the selection actually flips the stored
    ''' value. Reselecting the current value, or any index other than 0 or 1, is ignored.
    ''' </summary>
    Private Sub Ccf_e_in_situ_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_e_in_situ.SelectedIndexChanged
        Dim item As Integer = Ccf_e_in_situ.SelectedIndex
        Dim cambiado As Boolean = False
        If item > -1 Then
            ' Indexes the list without a Nothing check, so this handler relies on
            ' _posicion_control_actual pointing at an existing entry whenever the selector has a
            ' selection.
            If item = 0 And Not _elementos.Solos(_posicion_control_actual).bE_in_situ Then
                _elementos.Solos(_posicion_control_actual).bE_in_situ = True
                cambiado = True
            ElseIf item = 1 And _elementos.Solos(_posicion_control_actual).bE_in_situ Then
                _elementos.Solos(_posicion_control_actual).bE_in_situ = False
                cambiado = True
            End If
        End If
        ' cambiado keeps the follow-up sequence from running when the event fires without a real
        ' change, such as selecting the item that already matches the record.
        If cambiado Then

            ' The grade is recomputed first, so the warning is built after the text box and the
            ' record's CTE grade have been brought up to date.
            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            ' While _cargando_datos is set, values pushed into the controls still reach the
            ' record, but the control is not flagged as Modificado and the owner is not notified.
            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The combo handlers share one pattern. The text of the selected item goes into the s field
    ''' whenever there is a selection, while the enum e field and the follow-up sequence change only
    ''' when the index differs from the stored value. The index is compared and assigned directly to
    ''' the enum, so the item order in each combo must match its enum order: item 2 becomes enum
    ''' value 2.
    ''' </summary>
    Private Sub Ccf_tipo_de_intervencion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_tipo_de_intervencion.SelectedIndexChanged
        Dim cbo As ComboBox = Ccf_tipo_de_intervencion
        Dim item As Integer = cbo.SelectedIndex
        If item > -1 Then
            ' This is stored even when the index already matches the enum, so the saved text
            ' always mirrors the item currently shown.
            _elementos.Solos(_posicion_control_actual).sTipo_intervencion_no_terreo = cbo.SelectedItem
        End If
        ' item > -1 excludes a cleared combo, so clearing the selection never resets the enum or
        ' marks the record modified.
        If item <> _elementos.Solos(_posicion_control_actual).eTipo_intervencion_no_terreo And item > -1 Then
            'Asignamos a memoria ram
            _elementos.Solos(_posicion_control_actual).eTipo_intervencion_no_terreo = Ccf_tipo_de_intervencion.SelectedIndex
            ' Intervention type is not an input of the grade table, so this recomputation rewrites
            ' the grade already implied by the record.
            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Permeability is the column input of the grade table in actualizar_control. For example, with
    ''' water presence pequena, switching from valores_menores_a to valores_mayores changes the
    ''' grade from "5" to "4".
    ''' </summary>
    Private Sub Ccf_coef_permeabilidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_coef_permeabilidade.SelectedIndexChanged

        Dim cbo As ComboBox = Ccf_coef_permeabilidade
        Dim item As Integer = cbo.SelectedIndex
        If item > -1 Then
            _elementos.Solos(_posicion_control_actual).sCoeficiente_permeabilidade = cbo.SelectedItem
        End If
        If item <> _elementos.Solos(_posicion_control_actual).eCoeficiente_permeabilidade And item > -1 Then
            'Asignamos a memoria ram
            _elementos.Solos(_posicion_control_actual).eCoeficiente_permeabilidade = Ccf_coef_permeabilidade.SelectedIndex
            ' Here the recomputation matters. The new grade text fires the grade box handler,
            ' which stores the grade and runs the warning and notification once. That handler
            ' returns before this one runs them again.
            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stores the wall impermeability grade the user picks in eGrado_impermeabilidade_muro and
    ''' sGrado_impermeabilidade_muro. These are separate from sGrado_impermeabilidade_CTE, the grade
    ''' that actualizar_control derives and writes to the text box.
    ''' </summary>
    Private Sub Ccf_grado_impermeabilidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_grado_impermeabilidade.SelectedIndexChanged
        Dim cbo As ComboBox = Ccf_grado_impermeabilidade
        Dim item As Integer = cbo.SelectedIndex
        If item > -1 Then
            _elementos.Solos(_posicion_control_actual).sGrado_impermeabilidade_muro = cbo.SelectedItem
        End If
        If item <> _elementos.Solos(_posicion_control_actual).eGrado_impermeabilidade_muro And item > -1 Then
            'Asignamos a memoria ram
            _elementos.Solos(_posicion_control_actual).eGrado_impermeabilidade_muro = Ccf_grado_impermeabilidade.SelectedIndex
            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Water presence is the row input of the grade table. For example, with valores_menores_b
    ''' permeability, moving from pequena to grande changes the grade from "5" to "2".
    ''' </summary>
    Private Sub Ccf_presencia_auga_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_presencia_auga.SelectedIndexChanged


        Dim cbo As ComboBox = Ccf_presencia_auga
        Dim item As Integer = cbo.SelectedIndex
        If item > -1 Then
            _elementos.Solos(_posicion_control_actual).sPresencia_de_auga = cbo.SelectedItem
        End If
        ' Compared against the stored enum before it is overwritten, so the recomputation below
        ' sees the new presence value only when it really changed.
        If item <> _elementos.Solos(_posicion_control_actual).ePresencia_de_auga And item > -1 Then
            'Asignamos a memoria ram
            _elementos.Solos(_posicion_control_actual).ePresencia_de_auga = Ccf_presencia_auga.SelectedIndex
            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Soil type here and wall type below follow the shared combo pattern and are not inputs of the
    ''' grade table.
    ''' </summary>
    Private Sub Ccf_tipo_solo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_tipo_solo.SelectedIndexChanged

        Dim cbo As ComboBox = Ccf_tipo_solo
        Dim item As Integer = cbo.SelectedIndex
        If item > -1 Then
            _elementos.Solos(_posicion_control_actual).sTipo_de_solo = cbo.SelectedItem
        End If
        If item <> _elementos.Solos(_posicion_control_actual).eTipo_de_solo And item > -1 Then
            'Asignamos a memoria ram
            _elementos.Solos(_posicion_control_actual).eTipo_de_solo = Ccf_tipo_solo.SelectedIndex
            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    Private Sub ccf_tipo_muro_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_tipo_muro.SelectedIndexChanged
        Dim cbo As ComboBox = Ccf_tipo_muro
        Dim item As Integer = cbo.SelectedIndex
        If item > -1 Then
            _elementos.Solos(_posicion_control_actual).sTipo_de_muro = cbo.SelectedItem
        End If
        ' Only a new wall type index reaches the record's enum and triggers the warning refresh
        ' and change notification.
        If item <> _elementos.Solos(_posicion_control_actual).eTipo_de_muro And item > -1 Then
            'Asignamos a memoria ram
            _elementos.Solos(_posicion_control_actual).eTipo_de_muro = Ccf_tipo_muro.SelectedIndex
            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The check box handlers copy Checked into one boolean of the record and then run the
    ''' follow-up sequence. Unlike the combo handlers they have no change test, so every
    ''' CheckedChanged runs the sequence, including those raised while values are loaded into the
    ''' boxes. Only _cargando_datos keeps those loading events from setting Modificado.
    ''' </summary>
    Private Sub Ckb_C1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_C1.CheckedChanged
        ' Guarded against a missing list and against position -1, so a box toggled with nothing
        ' selected changes neither the record nor the modified state.
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bConstitucion_do_muro_C1 = Ckb_C1.Checked

            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' C1, C2 and C3 each write their own flag, so any combination of them can be set on the same
    ''' record.
    ''' </summary>
    Private Sub Ckb_C2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_C2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bConstitucion_do_muro_C2 = Ckb_C2.Checked

            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    Private Sub Ckb_C3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_C3.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bConstitucion_do_muro_C3 = Ckb_C3.Checked

            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' D1 to D4 follow the same pattern, each writing its own bDrenaxe_evacuacion_do_muro flag
    ''' independently of the others.
    ''' </summary>
    Private Sub Ckb_D1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_D1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bDrenaxe_evacuacion_do_muro_D1 = Ckb_D1.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    Private Sub Ckb_D2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_D2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bDrenaxe_evacuacion_do_muro_D2 = Ckb_D2.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    Private Sub Ckb_D3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_D3.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bDrenaxe_evacuacion_do_muro_D3 = Ckb_D3.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    Private Sub Ckb_D4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_D4.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bDrenaxe_evacuacion_do_muro_D4 = Ckb_D4.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' None of the check box flags feeds the grade table, so actualizar_control only rewrites the
    ''' existing grade from these handlers. The warning refresh is the step that reacts to the flag.
    ''' </summary>
    Private Sub Ckb_P1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bTratamento_pemimetrico_P1 = Ckb_P1.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    Private Sub Ckb_P2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bTratamento_pemimetrico_P2 = Ckb_P2.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' S1, S2 and S3 each write their own bSelado_de_xuntas flag and run the same sequence.
    ''' </summary>
    Private Sub Ckb_S1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_S1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bSelado_de_xuntas_S1 = Ckb_S1.Checked
            actualizar_control()
            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    Private Sub Ckb_S2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_S2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bSelado_de_xuntas_S2 = Ckb_S2.Checked

            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    Private Sub Ckb_S3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_S3.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bSelado_de_xuntas_S3 = Ckb_S3.Checked

            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' I1 and I2 set independent flags, so both can be on at once.
    ''' </summary>
    Private Sub Ckb_I1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_I1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bImpermeabilizacion_do_muro_I1 = Ckb_I1.Checked

            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    Private Sub Ckb_I2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_I2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bImpermeabilizacion_do_muro_I2 = Ckb_I2.Checked

            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' V1 is the only box for its bVentilacion_camara_do_muro flag and runs the same sequence.
    ''' </summary>
    Private Sub Ckb_V1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_V1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).bVentilacion_camara_do_muro_V1 = Ckb_V1.Checked

            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs both when the user types and when actualizar_control sets the text. When water presence
    ''' and permeability both hold table values, a typed value is stored and then replaced at once.
    ''' The nested actualizar_control writes the table grade, the resulting inner TextChanged stores
    ''' that grade, and the chain stops once the text already matches. Typed text remains only when
    ''' either input lies outside the table.
    ''' </summary>
    Private Sub Txt_grao_impermeabilidade_CTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_grao_impermeabilidade_CTE.TextChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            ' The record receives whatever text is in the box at this moment, so during the
            ' cascade above it briefly holds the typed value before the table grade overwrites it.
            _elementos.Solos(_posicion_control_actual).sGrado_impermeabilidade_CTE = Txt_grao_impermeabilidade_CTE.Text

            actualizar_control()

            Cargar_o_mensaxe_da_advertencia(_elementos.Solos(_posicion_control_actual), _posicion_control_actual)

            If Not _cargando_datos Then
                Modificado = True
                RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only stores the soil-conditions text. It does not recompute the grade, refresh the warning,
    ''' set Modificado or raise the change event, so editing this box alone does not mark the
    ''' control as modified.
    ''' </summary>
    Private Sub Txt_condicions_solo_CTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_condicions_solo_CTE.TextChanged
        If _posicion_control_actual > -1 And Not _elementos.Solos Is Nothing Then
            _elementos.Solos(_posicion_control_actual).sCondicions_do_solo = Txt_condicions_solo_CTE.Text
        End If
    End Sub


    ''' <summary>
    ''' Lkl_03 and Lkl_2_2_1 open the same C_RTF_SOLOS_2_2_1 document. This link adds a localized
    ''' title, while the other leaves the title empty.
    ''' </summary>
    Private Sub Lkl_03_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_03.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_titulo_02", Me._idioma)
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_2_2_1 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub

    ''' <summary>
    ''' Shares C_RTF_SOLOS_2_2_2 with Lkl_2_2_2 and is titled from the DB_HS_muros_titulo_03
    ''' message.
    ''' </summary>
    Private Sub Lkl_condicions_muro_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_condicions_muro.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_muros_titulo_03", Me._idioma)
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_2_2_2 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub

    ''' <summary>
    ''' The help links from here down set both title fields and the footer to empty strings and
    ''' differ only in the resource constant they load.
    ''' </summary>
    Private Sub Lkl_2_2_1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_2_2_1.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = ""
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_2_2_1 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub
    Private Sub Lkl_2_2_2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_2_2_2.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = ""
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_2_2_2 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub
    ''' <summary>
    ''' The C, D, I, P, S and V links each open the embedded document whose constant ends in the
    ''' same letter as the link.
    ''' </summary>
    Private Sub Lkl_C_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_C.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = ""
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_C & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub
    Private Sub Lkl_D_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_D.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = ""
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_D & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub

    Private Sub Lkl_I_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_I.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = ""
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_I & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub

    Private Sub Lkl_P_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = ""
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_P & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub
    Private Sub Lkl_S_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_S.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = ""
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_S & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub

    Private Sub Lkl_V_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_V.LinkClicked
        Dim formulario As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        formulario.titulo_formulario = ""
        formulario.Titulo = formulario.titulo_formulario
        formulario.pe_de_paxina = ""
        ' The extension comes from get_extenxion_rtf_del_idioma on each click, so changing _idioma
        ' changes which embedded copy the next click loads.
        formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(C_RTF_SOLOS_V & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        formulario.ShowDialog()
        formulario.Dispose()
    End Sub


#End Region

End Class
