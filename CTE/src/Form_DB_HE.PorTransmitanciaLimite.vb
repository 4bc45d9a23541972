' Keeps the form's limit-transmittance labels and the shared ValoresUlimite values in step, and
' handles several of the form's user events. The PorTransmitancia and PorFactorSolar methods write
' one value into the high-load and low-load labels of an envelope kind and store it in
' ValoresUlimite. obtener_Umedia_inferior stores a value picked from the first letter of
' sZona_climatica. Check and radio toggles re-run coloca_paneles, and opening-percentage lists
' copy their text into the matching envelope card and recompute that orientation. The name
' handlers either compare a card's name with the gathered element names or write a renamed element
' back into the high-load arrays.
Imports System.Math
Imports System.Data.SqlClient
Imports System.Windows.Forms.ListView
Imports BD = Acceso_a_base_datos_S
Imports CTE_DEFS
Imports TIPOS_CONSTRUCCION_SEGUN_CTE
Imports ESTADO_ELEMENTO_LISTA_CON_CONTENIDO
Imports ESTADO_CONSTRUCCION
Imports CalificacionEnergetica

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Writes the same value to all seven wall labels (N, E, O, S, SE, SO and CTer) of both the
    ''' high-load and low-load panels, then stores it in ValoresUlimite so later checks read the
    ''' figure the user sees. Assigning a Double to Text converts it to a string with the current
    ''' culture's decimal separator.
    ''' </summary>
    Private Sub PorTransmitanciaLimiteMuros(ByVal valor As Double)
        Me.lb_Ulimite_murosN_alta_carga.Text = valor : Me.lb_Ulimite_murosE_alta_carga.Text = valor : Me.lb_Ulimite_murosO_alta_carga.Text = valor : Me.lb_Ulimite_murosS_alta_carga.Text = valor : Me.lb_Ulimite_murosSE_alta_carga.Text = valor : Me.lb_Ulimite_murosSO_alta_carga.Text = valor : Me.lb_Ulimite_murosCTer_alta_carga.Text = valor
        Me.lb_Ulimite_murosN_baja_carga.Text = valor : Me.lb_Ulimite_murosE_baja_carga.Text = valor : Me.lb_Ulimite_murosO_baja_carga.Text = valor : Me.lb_Ulimite_murosS_baja_carga.Text = valor : Me.lb_Ulimite_murosSE_baja_carga.Text = valor : Me.lb_Ulimite_murosSO_baja_carga.Text = valor : Me.lb_Ulimite_murosCTer_baja_carga.Text = valor
        ValoresUlimite.Ulimite_muros = funciones.funciones.obten_doble(valor)
    End Sub
    ''' <summary>
    ''' Same pattern as the wall setter, but floors have one label per load panel, so only two
    ''' labels are set before Ulimite_chan is stored.
    ''' </summary>
    Private Sub PorTransmitanciaLimiteChan(ByVal valor As Double)
        Me.lb_Ulimite_Solo_alta_carga.Text = valor : Me.lb_Ulimite_Solo_baja_carga.Text = valor
        ValoresUlimite.Ulimite_chan = funciones.funciones.obten_doble(valor)
    End Sub
    ''' <summary>
    ''' Same two-label pattern for roofs, stored in Ulimite_cuberta.
    ''' </summary>
    Private Sub PorTransmitanciaLimiteCuberta(ByVal valor As Double)
        Me.lb_Ulimite_Cuberta_alta_carga.Text = valor : Me.lb_Ulimite_Cuberta_baja_carga.Text = valor
        ValoresUlimite.Ulimite_cuberta = funciones.funciones.obten_doble(valor)
    End Sub
    ''' <summary>
    ''' Despite the factor-solar wording, this writes the skylight U-limit labels of both panels and
    ''' Ulimite_lucernario, just like the other three setters.
    ''' </summary>
    Private Sub PorFactorSolarLimiteLucernario(ByVal valor As Double)
        Me.lb_Ulimite_Lucernario_alta_carga.Text = valor : Me.lb_Ulimite_Lucernario_baja_carga.Text = valor
        ValoresUlimite.Ulimite_lucernario = funciones.funciones.obten_doble(valor)
    End Sub
    ''' <summary>
    ''' Picks a value from the first letter of the climate zone and stores it in
    ''' ValoresUlimite.Valor_Umedia_inferior. An empty zone string skips everything, leaving the
    ''' stored value as it was.
    ''' </summary>
    Private Sub obtener_Umedia_inferior()
        Dim valor As Double
        Dim letra As Char
        If sZona_climatica = "" Then
        Else
            ' Only the first character counts, and it is upper-cased, so "c2" and "C4" both give C
            ' and store 0.52.
            letra = UCase(sZona_climatica(0))
            ' A letter outside A to E matches no case, so valor keeps its default of 0 and 0 is
            ' stored.
            Select Case letra
                Case "A" : valor = 0.67
                Case "B" : valor = 0.58
                Case "C" : valor = 0.52
                Case "D" : valor = 0.47
                Case "E" : valor = 0.43
            End Select
            ValoresUlimite.Valor_Umedia_inferior = valor
        End If
    End Sub
    ''' <summary>
    ''' Splits a text of the form "value(alternative)" into its parts. Example: "0.82(0.57)" splits
    ''' at "(" into {"0.82", "0.57)"}, and removing ")" gives {"0.82", "0.57"}.
    ''' </summary>
    Private Function ObtenerValoresPosibles(ByVal texto As String) As String()
        If texto <> "" Then
            Dim Cadena = texto
            ' IndexOf gives -1 when there is no "(", which also passes this test; Split then
            ' returns a one-element array holding the whole text. A text beginning with "(" fails
            ' here and, like an empty text, falls through to the end, so the function returns
            ' Nothing.
            If Cadena.IndexOf("(") <> 0 Then
                Dim Trozos() As String
                Trozos = Cadena.Split("(")
                If Trozos.Length > 1 Then
                    ' Only the second piece has ")" stripped; with more than one "(" the later
                    ' pieces keep theirs, so "a(b)(c)" gives {"a", "b", "c)"}.
                    Trozos(1) = Replace(Trozos(1), ")", "")
                End If
                Return Trozos
            End If
        End If
    End Function
    ''' <summary>
    ''' Each of these toggles (habitable space on either load panel, the general or simplified
    ''' check, the lighting-efficiency option) only re-lays out the panels through coloca_paneles
    ''' and changes no data here.
    ''' </summary>
    Private Sub ck_espacio_habitable_baja_carga_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_espacio_habitable_baja_carga.CheckedChanged
        coloca_paneles()
    End Sub
    Private Sub ck_espacio_habitable_alta_carga_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_espacio_habitable_alta_carga.CheckedChanged
        coloca_paneles()
    End Sub
    Private Sub radio_comprobacion_general_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_comprobacion_general.CheckedChanged
        coloca_paneles()
    End Sub
    Private Sub radio_comprobacion_simplificada_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_comprobacion_simplificada_si.CheckedChanged
        coloca_paneles()
    End Sub
    Private Sub radio_aplicacion_limitacion_eficiencia_iluminacion_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_aplicacion_limitacion_eficiencia_iluminacion_si.CheckedChanged
        coloca_paneles()
    End Sub
    ''' <summary>
    ''' One handler serves the six low-load opening-percentage lists, and the sender's Name picks
    ''' the orientation. Late binding on sender (Name, Text) needs Option Strict Off. The selected
    ''' text is copied to that orientation's envelope card, and its transmittance is recomputed with
    ''' the Calor load type.
    ''' </summary>
    Private Sub ccf_PorcentaxeOcos_baixa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_PorcentaxeOcos_baixa_O.SelectedIndexChanged, ccf_PorcentaxeOcos_baixa_E.SelectedIndexChanged, ccf_PorcentaxeOcos_baixa_N.SelectedIndexChanged, ccf_PorcentaxeOcos_baixa_SE.SelectedIndexChanged, ccf_PorcentaxeOcos_baixa_S.SelectedIndexChanged, ccf_PorcentaxeOcos_baixa_SO.SelectedIndexChanged
        Dim nome_control = sender.name
        Select Case nome_control
            Case "ccf_PorcentaxeOcos_baixa_N"
                ' North uses a card of the general envelope control, while the other five
                ' orientations use the five-element variant. A new orientation therefore needs a
                ' Handles entry, a case here and its own card.
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("N", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Calor)
            Case "ccf_PorcentaxeOcos_baixa_E"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("E", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Calor)
            Case "ccf_PorcentaxeOcos_baixa_O"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("O", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Calor)
            Case "ccf_PorcentaxeOcos_baixa_S"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("S", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Calor)
            Case "ccf_PorcentaxeOcos_baixa_SE"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("SE", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Calor)
            Case "ccf_PorcentaxeOcos_baixa_SO"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("SO", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Calor)
        End Select
    End Sub
    ''' <summary>
    ''' Mirror of the low-load handler for the high-load lists: the same name-to-card dispatch, but
    ''' the recalculation uses the Frio load type.
    ''' </summary>
    Private Sub ccf_PorcentaxeOcos_alta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_PorcentaxeOcos_alta_O.SelectedIndexChanged, ccf_PorcentaxeOcos_alta_E.SelectedIndexChanged, ccf_PorcentaxeOcos_alta_N.SelectedIndexChanged, ccf_PorcentaxeOcos_alta_SO.SelectedIndexChanged, ccf_PorcentaxeOcos_alta_SE.SelectedIndexChanged, ccf_PorcentaxeOcos_alta_S.SelectedIndexChanged
        Dim nome_control = sender.name
        Select Case nome_control
            Case "ccf_PorcentaxeOcos_alta_N"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("N", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Frio)
            Case "ccf_PorcentaxeOcos_alta_E"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("E", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Frio)
            Case "ccf_PorcentaxeOcos_alta_O"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("O", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Frio)
            Case "ccf_PorcentaxeOcos_alta_S"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("S", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Frio)
            Case "ccf_PorcentaxeOcos_alta_SE"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("SE", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Frio)
            Case "ccf_PorcentaxeOcos_alta_SO"
                Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.PorcentaxeOcos = sender.text
                obter_transmitancia_orientacion("SO", Tipos_de_datos.Enumerados.Tipo_carga_Termica.Frio)
        End Select
    End Sub
    ''' <summary>
    ''' Switches one low-load maximum-U card on or off. Checked gives the active border colour and
    ''' an editable text box; unchecked greys the border, locks the text box and hides that card's
    ''' warning control.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If sender.checked = True Then
            Me.Groupb5.BorderColor = Color.FromArgb(92, 120, 143)
            Me.tb_ficha2_baixa1.ReadOnly = False
            ' The warnings are rechecked only once the first entry of Advertencias_Umax_baja holds
            ' a value; until then this step is skipped.
            If Advertencias_Umax_baja(0).valor IsNot Nothing Then
                ComprobaAdvertencias_max_baja()
            End If
        Else
            Me.Groupb5.BorderColor = Color.Gray
            Me.tb_ficha2_baixa1.ReadOnly = True
            Me.ctr_advertencia_max_baja2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same behaviour for the second low-load card, hiding ctr_advertencia_max_baja3 when
    ''' unchecked.
    ''' </summary>
    Private Sub ck_ficha2_baixa2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If sender.checked = True Then
            Me.Groupb6.BorderColor = Color.FromArgb(92, 120, 143)
            Me.tb_ficha2_baixa2.ReadOnly = False
            If Advertencias_Umax_baja(0).valor IsNot Nothing Then
                ComprobaAdvertencias_max_baja()
            End If
        Else
            Me.Groupb6.BorderColor = Color.Gray
            Me.tb_ficha2_baixa2.ReadOnly = True
            Me.ctr_advertencia_max_baja3.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same behaviour for the fourth low-load card, whose warning control is
    ''' ctr_advertencia_max_baja8.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If sender.checked = True Then
            Me.Groupb11.BorderColor = Color.FromArgb(92, 120, 143)
            Me.tb_ficha2_baixa4.ReadOnly = False
            If Advertencias_Umax_baja(0).valor IsNot Nothing Then
                ComprobaAdvertencias_max_baja()
            End If
        Else
            Me.Groupb11.BorderColor = Color.Gray
            Me.tb_ficha2_baixa4.ReadOnly = True
            Me.ctr_advertencia_max_baja8.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' High-load counterpart: it rechecks warnings through Advertencias_Umax_alta and
    ''' ComprobaAdvertencias_max_alta, and hides ctr_advertencia_max_alta2 when unchecked.
    ''' </summary>
    Private Sub ck_ficha2_alta1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_ficha2_alta1.CheckedChanged
        If sender.checked = True Then
            Me.Groupb14.BorderColor = Color.FromArgb(92, 120, 143)
            Me.tb_ficha2_alta1.ReadOnly = False
            If Advertencias_Umax_alta(0).valor IsNot Nothing Then
                ComprobaAdvertencias_max_alta()
            End If
        Else
            Me.Groupb14.BorderColor = Color.Gray
            Me.tb_ficha2_alta1.ReadOnly = True
            Me.ctr_advertencia_max_alta2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same high-load behaviour for the second card, with warning control
    ''' ctr_advertencia_max_alta3.
    ''' </summary>
    Private Sub ck_ficha2_alta2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_ficha2_alta2.CheckedChanged
        If sender.checked = True Then
            Me.Groupb15.BorderColor = Color.FromArgb(92, 120, 143)
            Me.tb_ficha2_alta2.ReadOnly = False
            If Advertencias_Umax_alta(0).valor IsNot Nothing Then
                ComprobaAdvertencias_max_alta()
            End If
        Else
            Me.Groupb15.BorderColor = Color.Gray
            Me.tb_ficha2_alta2.ReadOnly = True
            Me.ctr_advertencia_max_alta3.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same high-load behaviour for the fourth card, with warning control
    ''' ctr_advertencia_max_alta8.
    ''' </summary>
    Private Sub ck_ficha2_alta4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_ficha2_alta4.CheckedChanged
        If sender.checked = True Then
            Me.Groupb20.BorderColor = Color.FromArgb(92, 120, 143)
            Me.tb_ficha2_alta4.ReadOnly = False
            If Advertencias_Umax_alta(0).valor IsNot Nothing Then
                ComprobaAdvertencias_max_alta()
            End If
        Else
            Me.Groupb20.BorderColor = Color.Gray
            Me.tb_ficha2_alta4.ReadOnly = True
            Me.ctr_advertencia_max_alta8.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs when a name box in an envelope card loses focus. It gathers the element names of each
    ''' enabled load panel into one buffer. If the name just typed appears there more than once, it
    ''' shows message 473 and returns focus to the box.
    ''' </summary>
    Private Sub evento_perde_foco_textbox_nome_peche(ByVal tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As System.Object) Handles Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.evento_perde_foco, Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.evento_perde_foco
        ' comprobara si existe algun cerramiento con el mismo nombre, de ser afirmativo le saldra msg y al mismo tiempo le dara el foco
        Dim arrayTmp(57) As String
        ' Both buffers have 58 slots (indexes 0 to 57) and are shared, together with pos, by every
        ' recorreArray call below, so all gathered lists land in this one space.
        Dim arrayTmp2(57) As String

        Dim pos As Integer = 0

        ' Names are gathered only when the simplified check and its "si" option are both on;
        ' otherwise the buffer stays empty and the loop below finds nothing. And evaluates both
        ' conditions.
        If Me.radio_comprobacion_simplificada.Checked = True And Me.radio_comprobacion_simplificada_si.Checked = True Then
            'alta y baja
            If Me.ck_espacio_habitable_alta_carga.Checked = True Then
                ' Each load panel adds sixteen lists in a fixed order: walls by orientation,
                ' floors, roofs, skylights, then openings by orientation. A panel whose
                ' habitable-space box is unchecked adds nothing.
                recorreArray(Me.arrayMurosN_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosE_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosO_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosS_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosSE_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosSO_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosC_Ter_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arraySuelos_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayCubiertasLucernarios_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayLucernarios_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosN_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosE_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosO_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosS_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosSE_alta, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosSO_alta, pos, arrayTmp, arrayTmp2)
            End If
            If Me.ck_espacio_habitable_baja_carga.Checked = True Then
                recorreArray(Me.arrayMurosN_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosE_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosO_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosS_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosSE_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosSO_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayMurosC_Ter_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arraySuelos_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayCubiertasLucernarios_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayLucernarios_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosN_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosE_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosO_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosS_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosSE_baja, pos, arrayTmp, arrayTmp2)
                recorreArray(Me.arrayHuecosSO_baja, pos, arrayTmp, arrayTmp2)
            End If

        End If

        ' cont counts matches, and the first match is let through, so only a second occurrence
        ' counts as a duplicate. Example: if "M1" sits at slots 3 and 9, slot 3 sets cont to 1 and
        ' slot 9 shows the message. An empty box or an empty slot never matches.
        Dim cont As Integer = 0
        For i = 0 To arrayTmp.Length - 1
            If arrayTmp(i) <> "" And sender.peches(id).TextBox1.Text <> "" Then
                If arrayTmp(i) = sender.peches(id).TextBox1.Text Then

                    If cont = 0 Then
                        cont = cont + 1
                    Else
                        mostrar_mensaje(473, True, MsgBoxStyle.Exclamation)
                        sender.peches(id).TextBox1.Focus()
                        ' Leaving after the first warning keeps the message to one per focus loss.
                        Exit For
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes a renamed element back into the high-load array for the card's envelope kind, then
    ''' refreshes the high-load names. Every card in the Handles list is a high-load one.
    ''' </summary>
    Private Sub Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5_evento_CambiaNome(ByVal tipo As Tipos_de_datos.Enumerados.Tipo_Paramento_Peche, ByVal id As Integer, ByVal sender As System.Object, ByVal nome As String) Handles Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.evento_CambiaNome, Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.evento_CambiaNome
        Dim arrayPeches() As Tipos_de_datos.Estructuras.paramentos_peches = Nothing
        ' The array is chosen by the sender card's TipoEnvolvente, not by the tipo parameter. A
        ' kind outside these sixteen cases leaves arrayPeches as Nothing.
        Select Case sender.TipoEnvolvente
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MurosN : arrayPeches = arrayMurosN_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MurosE : arrayPeches = arrayMurosE_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MurosO : arrayPeches = arrayMurosO_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MurosS : arrayPeches = arrayMurosS_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MurosSE : arrayPeches = arrayMurosSE_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MurosSO : arrayPeches = arrayMurosSO_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MurosC_Ter : arrayPeches = arrayMurosC_Ter_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Suelos : arrayPeches = arraySuelos_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.CubiertasLucernarios : arrayPeches = arrayCubiertasLucernarios_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Lucernarios : arrayPeches = arrayLucernarios_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.HuecosN : arrayPeches = arrayHuecosN_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.HuecosE : arrayPeches = arrayHuecosE_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.HuecosO : arrayPeches = arrayHuecosO_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.HuecosS : arrayPeches = arrayHuecosS_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.HuecosSE : arrayPeches = arrayHuecosSE_alta
            Case Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.HuecosSO : arrayPeches = arrayHuecosSO_alta
        End Select
        ' Arrays are reference types and indexing an array element changes it in place, so this
        ' writes into the form's own array. The refresh must come after this write so it sees the
        ' new name. A card of a single kind (windows, skylights) shows no type list: its kind is the
        ' element's type, which the document's row needs.
        arrayPeches(id).sNome = nome
        If sender.arrayTiposPeches.Length = 1 Then arrayPeches(id).sTipo = sender.arrayTiposPeches(0)
        actualizaNomePeches_alta()
    End Sub


End Class
