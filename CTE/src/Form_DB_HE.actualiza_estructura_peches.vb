' Pushes a chosen peche (name, Kc and optional solar factor) into the form and into the stored
' parameter arrays, splitting into low-load (baja) and high-load (alta) branches. The clicked
' label's name picks which text boxes to fill and which follow-up steps to run. Several branches
' call Ponher_nome_peche_ocos, which picks a control by the current parameter group. It then
' recomputes the largest frame and glass Kc over six hueco arrays through vidrios_marcos_max_* and
' obtener_valores_maximos, and writes the name. Every branch indexes by
' ParamentoActual.iParamentoSeleccionado, so that selection must be set before a call.
#Region "Imports"

Imports Tipos_de_datos
#End Region

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "Procedimientos Propios"

#Region "actualiza Estructuras"

    ''' <summary>
    ''' Routes a selected peche to the row whose label was clicked. label is late-bound, so any
    ''' control exposing name and Text works. factor_solar defaults to 0 and matters only in the
    ''' branches that display it.
    ''' </summary>
    Private Sub actualiza_estructura_peches(ByVal peche_modif As Estructuras.peche, ByVal label As Object, Optional ByVal factor_solar As Double = 0)

        Dim arrayPaxPechesOscuros() As Estructuras.paramentos_peches
        ' A peche without a name changes nothing: no label, text box or stored entry is touched.
        If peche_modif.nome Is Nothing Or peche_modif.nome = "" Then Exit Sub

        ' Each Case accepts both the link_ and the lb_ control name for the same row, so either
        ' control drives one update. A name matching no Case returns silently.
        Select Case label.name

            Case "link_nome_peche_1_baja", "lb_nome_peche_1_baja"
                label.Text = peche_modif.nome
                Me.lb_nome_peche_1_baja.Refresh()

                '13/06/2014
                arrayPaxPechesOscuros = ObtenDatosParamentos()
                ' The name is written into the entry of the currently selected paramento, so the
                ' index must be valid for the returned array.
                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome
                ' "0.00##" keeps at least two and at most four decimals: Kc 1.5 gives "1.50", and
                ' 0.45678 gives "0.4568".
                cambio_transmitancia_baja(Format(peche_modif.Kc, "0.00##"))

                actualizaNomePeches_baixa()
                ' The condensation check receives the entry's sNome, not the sNomePeche just set,
                ' and is told which load type (BAIXA) applies.
                comproba_condensacions(arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNome, Tipos_de_datos.Enumerados.Tipo_carga_Termica.BAIXA)

            Case "link_nome_peche_2_baja", "lb_nome_peche_2_baja"

                ' Same steps as row 1, but the transmittance is applied first and the label text
                ' is set last.
                cambio_transmitancia_baja(Format(peche_modif.Kc, "0.00##"))

                arrayPaxPechesOscuros = ObtenDatosParamentos()
                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome
                actualizaNomePeches_baixa()
                comproba_condensacions(arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNome, Tipos_de_datos.Enumerados.Tipo_carga_Termica.BAIXA)

                label.Text = peche_modif.nome
                Me.lb_nome_peche_2_baja.Refresh()

            Case "link_nome_peche_3_baja", "lb_nome_peche_3_baja"

                ' Row 3 only fills the text box, stores the name and sets the label. It runs no
                ' condensation check and no Ponher_nome_peche_ocos.
                Me.tbTransmitancia3.Text = Format(peche_modif.Kc, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos()
                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome
                label.Text = peche_modif.nome
                Me.lb_nome_peche_3_baja.Refresh()

            Case "link_nome_peche_3b_baja", "lb_nome_peche_3b_baja"

                ' This row shows factor_solar, not Kc. If the caller omits it, the box shows
                ' "0.00".
                Me.tbTransmitancia3_lucernarios.Text = Format(factor_solar, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos()
                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome

                Me.lb_nome_peche_3b_baja.Refresh()

            Case "link_nome_peche_4_baja", "lb_nome_peche_4_baja"

                Me.tbTransmitanciaHuecosOtros.Text = Format(peche_modif.Kc, "0.00##") + ""
                Me.tbFactorSolarHuecosOtros.Text = Format(factor_solar, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome
                Me.lb_nome_peche_4_baja.Refresh()

                ' Rows 4 to 6 also hand the name to the matching ficha control. That call also
                ' refreshes the max frame and glass boxes for the baja side.
                Ponher_nome_peche_ocos(Me.ParamentoActual, Tipos_de_datos.Enumerados.Tipo_carga_Termica.BAIXA, peche_modif.nome)

            Case "link_nome_peche_4b_baja", "lb_nome_peche_4b_baja"

                Me.tbTransmitanciaHuecosN.Text = Format(peche_modif.Kc, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome

                Me.lb_nome_peche_4b_baja.Refresh()

                Ponher_nome_peche_ocos(Me.ParamentoActual, Tipos_de_datos.Enumerados.Tipo_carga_Termica.BAIXA, peche_modif.nome)

            Case "link_nome_peche_5_baja", "lb_nome_peche_5_baja"

                Me.lb_nome_peche_5_baja.Refresh()

                Me.tbTransmitanciaHuecosS.Text = Format(peche_modif.Kc, "0.00##") + ""

                Me.tbFactorSolarHuecosS.Text = Format(factor_solar, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome

                ' Row 5 baja is the only branch that also overwrites sNome with the peche name,
                ' besides sNomePeche.
                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNome = peche_modif.nome

                Ponher_nome_peche_ocos(Me.ParamentoActual, Tipos_de_datos.Enumerados.Tipo_carga_Termica.BAIXA, peche_modif.nome)

            Case "link_nome_peche_6_baja", "lb_nome_peche_6_baja"

                Me.lb_nome_peche_6_baja.Refresh()

                Me.tbTransmitanciaHuecosSO.Text = Format(peche_modif.Kc, "0.00##") + ""
                Me.tbFactorSolarHuecosSO.Text = Format(factor_solar, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome

                Ponher_nome_peche_ocos(Me.ParamentoActual, Tipos_de_datos.Enumerados.Tipo_carga_Termica.BAIXA, peche_modif.nome)

                'ALTA CARGA
            Case "link_nome_peche_1_alta", "lb_nome_peche_1_alta"

                ' Alta rows read their entries from ObtenDatosParamentos_AltaCarga, and use the
                ' same selected index as the baja rows.
                Me.tbTransmitancia1_alta.Text = Format(peche_modif.Kc, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos_AltaCarga()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                actualizaNomePeches_alta()
                ' Alta rows 1 and 2 mirror baja rows 1 and 2, with the ALTA load type passed to
                ' the condensation check.
                comproba_condensacions(arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNome, Tipos_de_datos.Enumerados.Tipo_carga_Termica.ALTA)

                label.Text = peche_modif.nome

            Case "link_nome_peche_2_alta", "lb_nome_peche_2_alta"
                Me.tbTransmitancia2_alta.Text = Format(peche_modif.Kc, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos_AltaCarga()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                actualizaNomePeches_alta()
                comproba_condensacions(arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNome, Tipos_de_datos.Enumerados.Tipo_carga_Termica.ALTA)

                label.Text = peche_modif.nome

            Case "link_nome_peche_3_alta", "lb_nome_peche_3_alta"

                ' Alta row 3 fills the solar-factor box from factor_solar, while alta row 3b fills
                ' a transmittance box from Kc.
                Me.tbFactorSolar3_alta.Text = Format(factor_solar, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos_AltaCarga()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome


            Case "link_nome_peche_3b_alta", "lb_nome_peche_3b_alta"

                Me.tbTransmitancias3_alta.Text = Format(peche_modif.Kc, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos_AltaCarga()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome

            Case "link_nome_peche_4_alta", "lb_nome_peche_4_alta"

                Me.tbTransmitanciaHuecosN_alta.Text = Format(peche_modif.Kc, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos_AltaCarga()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome
                ' The alta hueco rows pass ALTA, so the ficha control and the max boxes updated
                ' are the alta ones.
                Ponher_nome_peche_ocos(Me.ParamentoActual, Tipos_de_datos.Enumerados.Tipo_carga_Termica.ALTA, peche_modif.nome)


            Case "link_nome_peche_4b_alta", "lb_nome_peche_4b_alta"

                Me.tbTransmitanciasHuecosOtros_alta.Text = Format(peche_modif.Kc, "0.00##") + ""

                Me.tbFactorSolarHuecosOtros_alta.Text = Format(factor_solar, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos_AltaCarga()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome

                Ponher_nome_peche_ocos(Me.ParamentoActual, Tipos_de_datos.Enumerados.Tipo_carga_Termica.ALTA, peche_modif.nome)

            Case "link_nome_peche_5_alta", "lb_nome_peche_5_alta"

                Me.tbTransmitanciaHuecosS_alta.Text = Format(peche_modif.Kc, "0.00##") + ""

                Me.tbFactorSolarHuecosS_alta.Text = Format(factor_solar, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos_AltaCarga()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome

                Ponher_nome_peche_ocos(Me.ParamentoActual, Tipos_de_datos.Enumerados.Tipo_carga_Termica.ALTA, peche_modif.nome)

            Case "link_nome_peche_6_alta", "lb_nome_peche_6_alta"

                Me.tbTransmitanciaHuecosSO_alta.Text = Format(peche_modif.Kc, "0.00##") + ""

                Me.tbFactorSolarHuecosSO_alta.Text = Format(factor_solar, "0.00##") + ""

                arrayPaxPechesOscuros = ObtenDatosParamentos_AltaCarga()

                arrayPaxPechesOscuros(ParamentoActual.iParamentoSeleccionado).sNomePeche = peche_modif.nome

                label.Text = peche_modif.nome

                Ponher_nome_peche_ocos(Me.ParamentoActual, Tipos_de_datos.Enumerados.Tipo_carga_Termica.ALTA, peche_modif.nome)

        End Select

    End Sub

    ''' <summary>
    ''' Chooses the ficha control for the current group and load type, refreshes the max frame and
    ''' glass summary for that load, then writes nome into the control's selected peche.
    ''' temp_paramento is late-bound, so the peches member is resolved at run time.
    ''' </summary>
    Private Sub Ponher_nome_peche_ocos(ByVal paramento_actual As Estructuras.paramentos_peches_seleccionado, ByVal tipo_carga As Tipos_de_datos.Enumerados.Tipo_carga_Termica, ByVal nome As String)
        Dim temp_paramento As Object
        Dim enunciado_valido As Boolean = True

        Select Case tipo_carga

            Case Tipos_de_datos.Enumerados.Tipo_carga_Termica.ALTA

                ' Only six groups have a control here. Any other group clears enunciado_valido,
                ' and the name is then not written.
                Select Case paramento_actual.sNombreGrupoParamentos
                    Case Enumerados.Tipo_Paramento_Peche.TIPO_ENVOLVENTE
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11

                    Case Enumerados.Tipo_Paramento_Peche.Esquina_Cerr_Exter
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1

                    Case Enumerados.Tipo_Paramento_Peche.Paso_rugoso
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2

                    Case Enumerados.Tipo_Paramento_Peche.Separacion_VN
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3

                    Case Enumerados.Tipo_Paramento_Peche.Conexion_cubierta_fachada
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4

                    Case Enumerados.Tipo_Paramento_Peche.Conexion_solera_fachada
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5

                    Case Else
                        enunciado_valido = False
                End Select

                ' The max summary is recomputed whatever the group, and before the name is written
                ' to the control.
                vidrios_marcos_max_alta()

            Case Tipos_de_datos.Enumerados.Tipo_carga_Termica.BAIXA

                Select Case paramento_actual.sNombreGrupoParamentos
                    Case Enumerados.Tipo_Paramento_Peche.TIPO_ENVOLVENTE
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11

                    Case Enumerados.Tipo_Paramento_Peche.Esquina_Cerr_Exter
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1


                    Case Enumerados.Tipo_Paramento_Peche.Paso_rugoso
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2

                    Case Enumerados.Tipo_Paramento_Peche.Separacion_VN
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3

                    Case Enumerados.Tipo_Paramento_Peche.Conexion_cubierta_fachada
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4

                    Case Enumerados.Tipo_Paramento_Peche.Conexion_solera_fachada
                        temp_paramento = Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5
                    Case Else
                        enunciado_valido = False
                End Select

                vidrios_marcos_max_baja()
        End Select

        ' Writes only when a group matched, using the same iParamentoSeleccionado index used by
        ' the callers.
        If enunciado_valido Then
            temp_paramento.peches(paramento_actual.iParamentoSeleccionado).sNombre = nome
        End If

    End Sub

    ''' <summary>
    ''' Fills the two baja summary boxes with the largest frame Kc and glass Kc found across the six
    ''' baja hueco arrays, then runs the baja warning check.
    ''' </summary>
    Private Sub vidrios_marcos_max_baja()
        Dim valor_max_vidrio As Double = 0
        Dim valor_max_marco As Double = 0

        ' Both maxima start at 0 and are passed ByRef, so each call can only raise them. The
        ' result is the maximum over all six arrays. If no named peche exists, or all Kc values
        ' are at most 0, the boxes show "0".
        obtener_valores_maximos(arrayHuecosN_baja, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosE_baja, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosO_baja, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosS_baja, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosSE_baja, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosSO_baja, valor_max_vidrio, valor_max_marco)

        ' The frame maximum goes to box 6 and the glass maximum to box 3. "0.##" drops trailing
        ' zeros: 2.456 gives "2.46", and 3 gives "3". The boxes are made read-only because their
        ' values are derived.
        With tb_ficha2_baixa6
            .Text = Format(valor_max_marco, "0.##")
            .TextAlign = HorizontalAlignment.Center
            .ReadOnly = True
            .BackColor = Color.FromArgb(226, 236, 242)
        End With

        With tb_ficha2_baixa3
            .Text = Format(valor_max_vidrio, "0.##")
            .TextAlign = HorizontalAlignment.Center
            .ReadOnly = True
            .BackColor = Color.FromArgb(226, 236, 242)
        End With

        ComprobaAdvertencias_max_baja()
    End Sub

    ''' <summary>
    ''' Alta counterpart of vidrios_marcos_max_baja, reading the six alta hueco arrays and filling
    ''' the alta summary boxes.
    ''' </summary>
    Private Sub vidrios_marcos_max_alta()
        Dim valor_max_vidrio As Double = 0
        Dim valor_max_marco As Double = 0

        obtener_valores_maximos(arrayHuecosN_alta, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosE_alta, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosO_alta, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosS_alta, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosSE_alta, valor_max_vidrio, valor_max_marco)
        obtener_valores_maximos(arrayHuecosSO_alta, valor_max_vidrio, valor_max_marco)

        With tb_ficha2_alta6
            .Text = Format(valor_max_marco, "0.##")
            .TextAlign = HorizontalAlignment.Center
            .ReadOnly = True
            .BackColor = Color.FromArgb(226, 236, 242)
        End With

        With tb_ficha2_alta3
            .Text = Format(valor_max_vidrio, "0.##")
            .TextAlign = HorizontalAlignment.Center
            .ReadOnly = True
            .BackColor = Color.FromArgb(226, 236, 242)
        End With

        ' Ticks the alta and the baixa boxes 3 and 6 alike, although only the alta values were
        ' recomputed here. The baja version ticks none.
        Me.ck_ficha2_alta3.Checked = True
        Me.ck_ficha2_baixa3.Checked = True
        Me.ck_ficha2_alta6.Checked = True
        Me.ck_ficha2_baixa6.Checked = True

        ComprobaAdvertencias_max_alta()
    End Sub

    ''' <summary>
    ''' Raises valor_max_marco with Kc of element 0 and valor_max_vidrio with Kc of element 1 of
    ''' each entry's peches_ocos.peches. For example, frame Kc 2.1 and 3.4 across two entries leave
    ''' valor_max_marco at 3.4, unless it was already higher.
    ''' </summary>
    Private Sub obtener_valores_maximos(ByVal array_huecos() As Estructuras.paramentos_peches, ByRef valor_max_vidrio As Double, ByRef valor_max_marco As Double)
        Dim i As Integer
        ' array_huecos must not be Nothing, or reading Length throws. An empty array leaves both
        ' maxima unchanged.
        For i = 0 To array_huecos.Length - 1
            ' Entries whose peches array was never created are skipped. A created array must hold
            ' at least two elements, since indices 0 and 1 are read.
            If Not array_huecos(i).peches_ocos.peches Is Nothing Then

                ' An unnamed slot does not count, even if its Kc is set, so leftover values in an
                ' empty slot cannot raise the maximum.
                If array_huecos(i).peches_ocos.peches(0).nome <> "" Then
                    If array_huecos(i).peches_ocos.peches(0).Kc > valor_max_marco Then
                        valor_max_marco = array_huecos(i).peches_ocos.peches(0).Kc
                    End If
                End If

                If array_huecos(i).peches_ocos.peches(1).nome <> "" Then
                    If array_huecos(i).peches_ocos.peches(1).Kc > valor_max_vidrio Then
                        valor_max_vidrio = array_huecos(i).peches_ocos.peches(1).Kc
                    End If
                End If
            End If
        Next
    End Sub
#End Region


    ''' <summary>
    ''' Maps the current parameter group to the category used when creating a peche. Most wall
    ''' groups collapse to Parede_contra_solo, except the teito_NC_VC and garaxe groups. A group not
    ''' listed falls through and returns the enum's default value, zero.
    ''' </summary>
    Private Function Obter_Tipo_peche_creacion() As Enumerados.DB_HE_Tipo_Peche_creacion
        Select Case Me.ParamentoActual.sNombreGrupoParamentos
            Case Enumerados.Tipo_Paramento_Peche.PAREDE_CONTRA_SOLO
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Parede_contra_solo
            Case Enumerados.Tipo_Paramento_Peche.PAREDE_CON_SOLO_FORXADO
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Parede_contra_solo
            Case Enumerados.Tipo_Paramento_Peche.PAREDE_CON_ESPACIO_SOBRE_TERREO
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Parede_contra_solo
            Case Enumerados.Tipo_Paramento_Peche.PAREDE_CONTRA_CUBERTA_INCLI_MEN_50
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Parede_contra_solo
            Case Enumerados.Tipo_Paramento_Peche.PAREDE_CONTRA_CUBERTA_INCLI_MAI_50
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Parede_contra_solo
            Case Enumerados.Tipo_Paramento_Peche.PAREDE_CONTRA_PELVA_DE_SOLAR
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Parede_contra_solo
            Case Enumerados.Tipo_Paramento_Peche.PAREDE_CONTRA_TEITO_NC_VC
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Parede_contra_teito_NC_VC
            Case Enumerados.Tipo_Paramento_Peche.PAREDE_CONTRA_GARAXE
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Parede_contra_garaxe
            Case Enumerados.Tipo_Paramento_Peche.PAREDE_CONTRA_FOXO_XERAL
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Parede_contra_solo
            ' TERREO_SOBRE_SOLO is grouped with the envelope and junction types, not with the wall
            ' types above.
            Case Enumerados.Tipo_Paramento_Peche.TERREO_SOBRE_SOLO
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Tipos_envolventes
            Case Enumerados.Tipo_Paramento_Peche.TIPO_ENVOLVENTE
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Tipos_envolventes
            Case Enumerados.Tipo_Paramento_Peche.Esquina_Cerr_Exter
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Tipos_envolventes
            Case Enumerados.Tipo_Paramento_Peche.Paso_rugoso
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Tipos_envolventes
            Case Enumerados.Tipo_Paramento_Peche.Separacion_VN
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Tipos_envolventes
            Case Enumerados.Tipo_Paramento_Peche.Conexion_cubierta_fachada
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Tipos_envolventes
            Case Enumerados.Tipo_Paramento_Peche.Conexion_solera_fachada
                Return Enumerados.DB_HE_Tipo_Peche_creacion.Tipos_envolventes
        End Select
    End Function

#End Region

End Class
