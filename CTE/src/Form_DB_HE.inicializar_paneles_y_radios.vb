' Sets up form controls in code when the form is built: it locks a set of derived-value text
' boxes, creates warning controls and links them to the radio buttons that trigger them, builds a
' notice panel from an embedded language-specific RTF resource, and moves or resizes several
' labels and panels. carga_valores_controles_por_fallo runs the main sequence and ends by calling
' initialize_modif_16_04_07. inicializar_paneles_y_radios is separate and sets the default choice
' of every option group, then shows or hides the TransPanels that depend on those choices. Both
' fill warning fields on the form and use the same shared handler, radio_check_panel. Each radio's
' sAdvertencia string must match the Name of its warning control.
Imports forms_comunes.funciones_resx
Imports formulario_resx
Imports CTE.CalculoDemandaCarga
Imports Cyrinex.Expertos.Soporte
Imports Cyrinex.Expertos.General
Imports Cyrinex.Expertos.Calculos
Imports Cyrinex.Expertos.ACS_ENERGIAS
Imports Cyrinex.Expertos

Imports iTextSharp.text.pdf
Imports Cyrinex.Expertos.Dimensionado

Imports str_calculos
Imports Cyrinex.Expertos.acceso_datos

Imports Idiomas
Imports CTE.he_definiciones


Partial Public Class Form_DB_HE
    Inherits form_resx



    ''' <summary>
    ''' Fixed setup sequence: the five helper routines run first, then this method sets control
    ''' properties, creates the notice panel and the warnings, and calls initialize_modif_16_04_07
    ''' last. That call adds the condensation and permeability warnings after everything else here
    ''' exists.
    ''' </summary>
    Private Sub carga_valores_controles_por_fallo()
        modifica_texto_termica_interna()
        cambios_lucernarios_cubiertas()
        cambios_combo_muros_cto_terreo()
        cambios_HE4_sistema_enexia_auxiliar()
        carga_paneles_manualmente()
        PictureBox5.Visible = False
        radio_DB_HE4_condiciones_componentes_usuario.Checked = True
        tb_altura_localidad.Text = "0"
        lb_nome_peche_3_alta.Cursor = Cursors.Hand
        ' Each label here gets a hand cursor and its matching result box is made read-only. The
        ' FromArgb(226, 236, 242) tint is opaque, because the three-argument overload sets alpha
        ' to 255. The same tint marks every locked box below and group boxes Groupb4 to Groupb21.
        ' The nested CType calls leave the values unchanged, since 226, 236 and 242 all fit in a
        ' Byte.
        tbFactorSolar3_alta.ReadOnly = True
        tbFactorSolar3_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                            CType(CType(242, Byte), Integer))
        lb_nome_peche_3b_alta.Cursor = Cursors.Hand
        tbTransmitancias3_alta.ReadOnly = True
        tbTransmitancias3_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                            CType(CType(242, Byte), Integer))
        lb_nome_peche_4_alta.Cursor = Cursors.Hand
        tbTransmitanciaHuecosN_alta.ReadOnly = True
        tbTransmitanciaHuecosN_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                            CType(CType(242, Byte), Integer))
        lb_nome_peche_4b_alta.Cursor = Cursors.Hand
        tbFactorSolarHuecosOtros_alta.ReadOnly = True
        tbFactorSolarHuecosOtros_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                           CType(CType(242, Byte), Integer))
        tbTransmitanciasHuecosOtros_alta.ReadOnly = True
        tbTransmitanciasHuecosOtros_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                           CType(CType(242, Byte), Integer))
        lb_nome_peche_5_alta.Cursor = Cursors.Hand
        tbTransmitanciaHuecosS_alta.ReadOnly = True
        tbTransmitanciaHuecosS_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                            CType(CType(242, Byte), Integer))
        tbFactorSolarHuecosS_alta.ReadOnly = True
        tbFactorSolarHuecosS_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                            CType(CType(242, Byte), Integer))
        lb_nome_peche_6_alta.Cursor = Cursors.Hand
        tbTransmitanciaHuecosSO_alta.ReadOnly = True
        tbTransmitanciaHuecosSO_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                            CType(CType(242, Byte), Integer))
        tbFactorSolarHuecosSO_alta.ReadOnly = True
        tbFactorSolarHuecosSO_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                            CType(CType(242, Byte), Integer))

        ' A single Font instance is shared by both labels: Tahoma, 9.75 pt, bold and underlined,
        ' with character set 0.
        Dim fuente As New Font("Tahoma", 9.75F, System.Drawing.FontStyle.Underline Or System.Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label218.Font = fuente
        Label189.Font = fuente
        Label218.Cursor = Cursors.Hand
        Label189.Cursor = Cursors.Hand

        ' The Umax warnings are created before the two warnings built below.
        crear_advertencias_Umax()


        ' The warnings are created in code. Their Location is relative to the group box they are
        ' added to, so (482, 72) is measured inside Groupb2. Each radio's sAdvertencia holds the
        ' same text as its warning's Name. If you rename either one, change both to match.
        adv_caracteristicas_productos = New controles.control_advertencia
        adv_apartado5 = New controles.control_advertencia
        Groupb2.Controls.Add(adv_caracteristicas_productos)
        Groupb3.Controls.Add(adv_apartado5)
        adv_caracteristicas_productos.Location = (New System.Drawing.Point(482, 72))
        adv_caracteristicas_productos.Name = "adv_caracteristicas_productos"
        adv_caracteristicas_productos.Cursor = Cursors.Hand
        adv_caracteristicas_productos.mensaxe = "Se deben cumplir las características"
        adv_caracteristicas_productos.Visible = False
        radio_productos_construccion_no.sAdvertencia = "adv_caracteristicas_productos"
        ' radio_check_panel is the handler shared by every "no" radio that has a warning in this
        ' file.
        AddHandler radio_productos_construccion_no.cambia_check, AddressOf radio_check_panel
        adv_apartado5.Name = "adv_apartado5"
        adv_apartado5.Location = (New System.Drawing.Point(484, 72))
        adv_apartado5.Cursor = Cursors.Hand
        adv_apartado5.mensaxe = "Se deben comprobar las indicaciones"
        radio_apartado5_no.sAdvertencia = "adv_apartado5"
        AddHandler radio_apartado5_no.cambia_check, AddressOf radio_check_panel
        ' The handler is attached before Checked is set. Any change notification raised by this
        ' assignment therefore already reaches radio_check_panel.
        radio_apartado5_no.Checked = True

        ' Panel_00 and its group box are configured while layout is suspended. Layout resumes only
        ' after Panel_00 has been added to the form, so the size and position are applied in one
        ' pass. Panel_00 occupies 817 x 520 px starting at (4, 32) on the form.
        Panel_00.SuspendLayout()
        Groupb_panel00.SuspendLayout()

        Panel_00.BackColor = Color.White
        Panel_00.Controls.Add(Groupb_panel00)
        Panel_00.Font = New Font("Tahoma", 10)
        Panel_00.ForeColor = Color.Black
        Panel_00.Location = New System.Drawing.Point(4, 32)
        Panel_00.Name = "Panel_00"
        Panel_00.Size = New System.Drawing.Size(817, 520)
        Panel_00.TabIndex = 387

        Groupb_panel00.BackColor = Color.White
        Groupb_panel00.BorderColor = Color.Black
        Groupb_panel00.Controls.Add(Rtb_P00_01)
        Groupb_panel00.Font = New Font("Tahoma", 11.25, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Groupb_panel00.Location = New System.Drawing.Point(4, 130)
        Groupb_panel00.Name = "Groupb103"
        Groupb_panel00.Size = New System.Drawing.Size(809, 228)
        Groupb_panel00.TabIndex = 155
        Groupb_panel00.TabStop = False
        Groupb_panel00.Text = Nothing

        ' The rich text box has no border, no scroll bars and a fixed size of 700 x 168 px. Any
        ' notice text longer than that area cannot be scrolled into view.
        Rtb_P00_01.BorderStyle = BorderStyle.None
        Rtb_P00_01.Font = New Font("Tahoma", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Rtb_P00_01.Location = New System.Drawing.Point(32, 32)
        Rtb_P00_01.Name = "Rtb_P00_01"
        Rtb_P00_01.ReadOnly = True
        Rtb_P00_01.ScrollBars = RichTextBoxScrollBars.None
        Rtb_P00_01.Size = New System.Drawing.Size(700, 168)
        Rtb_P00_01.TabIndex = 0
        ' The resource name is "Aviso_DB_SI_y_SU" plus the RTF extension that IdiomasUtilidades
        ' returns for the current idiomaToInt. The text therefore follows the selected language.
        ' Because the stream type is RichText, the stream must contain valid RTF, or LoadFile
        ' throws an ArgumentException.
        Rtb_P00_01.LoadFile(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Aviso_DB_SI_y_SU" & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idiomaToInt)), RichTextBoxStreamType.RichText)

        Me.Controls.Add(Panel_00)

        Panel_00.ResumeLayout(False)
        Groupb_panel00.ResumeLayout(False)

        Groupb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                           CType(CType(242, Byte), Integer))

        Groupb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                          CType(CType(242, Byte), Integer))
        Groupb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        Groupb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))

        Groupb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                              CType(CType(242, Byte), Integer))
        Groupb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                              CType(CType(242, Byte), Integer))
        Groupb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        Groupb11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        Groupb12.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        Groupb13.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        Groupb14.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        Groupb15.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        Groupb16.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        Groupb17.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        Groupb18.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                          CType(CType(242, Byte), Integer))
        Groupb19.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                         CType(CType(242, Byte), Integer))

        Groupb20.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))

        Groupb21.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), _
                             CType(CType(242, Byte), Integer))
        ' lb_numero_puntos spans x 8 to 160 and y 200 to 248. The value label starts at x 152 and
        ' y 208, so the two overlap by 8 px. BringToFront keeps the value drawn on top.
        lb_numero_puntos.Size = New System.Drawing.Size(152, 48)
        lb_numero_puntos.Location = New System.Drawing.Point(8, 200)
        lb_numero_puntos_valor.Location = New System.Drawing.Point(152, 200 + 8)
        lb_numero_puntos_valor.BringToFront()
        ' Height is 88 + 88 * 2 = 264 px. That leaves room for the labels moved in below, whose
        ' lowest edge is at y 248.
        Gb_CaracteristicasLocal.Size = New System.Drawing.Size(432, 88 + 88 * 2)
        Gb_CaracteristicasLocal.SuspendLayout()
        Gb_CaracteristicasLocal.Controls.Add(Me.lb_numero_puntos_valor)
        Gb_CaracteristicasLocal.Controls.Add(Me.lb_numero_puntos)
        Gb_CaracteristicasLocal.ResumeLayout()
        ' The label is placed at x = 3 * 82 + 2 = 248, y = 2. It is brought to front after being
        ' added, so existing panel contents do not cover it.
        Dim etiqueta_veei As New lb_VEEI
        etiqueta_veei.Location = New System.Drawing.Point(3 * 82 + 2, 2)
        TPanel_Local_caracteristicas_calculo.SuspendLayout()
        TPanel_Local_caracteristicas_calculo.Controls.Add(etiqueta_veei)
        TPanel_Local_caracteristicas_calculo.ResumeLayout()
        etiqueta_veei.BringToFront()

        ' Same pattern as above: added to the panel at (272, 160), then raised above the panel's
        ' other children.
        Dim etiqueta_k_ilum As New lb_K_ilum
        etiqueta_k_ilum.Location = New System.Drawing.Point(272, 160)
        TPanel_Local_caracteristicas.SuspendLayout()
        TPanel_Local_caracteristicas.Controls.Add(etiqueta_k_ilum)
        TPanel_Local_caracteristicas.ResumeLayout()
        etiqueta_k_ilum.BringToFront()


        ' These four check boxes are hidden when the form is set up.
        ck_ficha2_baixa3.Visible = False
        ck_ficha2_baixa6.Visible = False
        ck_ficha2_alta6.Visible = False
        ck_ficha2_alta3.Visible = False
        initialize_modif_16_04_07()
    End Sub


    ''' <summary>
    ''' Widens three group boxes to 600 px and two TransPanels to 632 px. Each group box then
    ''' receives a warning at x = 544, which keeps the warning inside the new width. Each warning is
    ''' linked to its "no" radio in the same way as in carga_valores_controles_por_fallo.
    ''' </summary>
    Private Sub initialize_modif_16_04_07()
        Groupb247.Width = 600
        TransPanel3.Width = 632

        Groupb248.Width = 600
        TransPanel4.Width = 632


        Groupb249.Width = 600

        adv_condensaciones_superficiales = New controles.control_advertencia
        adv_condensaciones_intersticiales = New controles.control_advertencia
        adv_permeabilidad = New controles.control_advertencia
        Groupb247.Controls.Add(adv_condensaciones_superficiales)
        Groupb248.Controls.Add(adv_condensaciones_intersticiales)
        Groupb249.Controls.Add(adv_permeabilidad)

        ' The y offsets differ per group box: 52, 40 and 32 px from the top.
        adv_condensaciones_superficiales.Location = (New System.Drawing.Point(544, 52))
        adv_condensaciones_superficiales.Name = "adv_condensaciones_superficiales"
        adv_condensaciones_superficiales.Cursor = Cursors.Hand
        adv_condensaciones_superficiales.mensaxe = "Deben cumplirse las condiciones"
        adv_condensaciones_superficiales.Visible = False
        ' The sAdvertencia string must equal the Name set just above.
        radio_condensaciones_superficiales_no.sAdvertencia = "adv_condensaciones_superficiales"
        AddHandler radio_condensaciones_superficiales_no.cambia_check, AddressOf radio_check_panel


        adv_condensaciones_intersticiales.Location = (New System.Drawing.Point(544, 40))
        adv_condensaciones_intersticiales.Name = "adv_condensaciones_intersticiales"
        adv_condensaciones_intersticiales.Cursor = Cursors.Hand
        adv_condensaciones_intersticiales.mensaxe = "Deben cumplirse las condiciones"
        adv_condensaciones_intersticiales.Visible = False
        radio_condensaciones_intersticiales_no.sAdvertencia = "adv_condensaciones_intersticiales"
        AddHandler radio_condensaciones_intersticiales_no.cambia_check, AddressOf radio_check_panel


        adv_permeabilidad.Location = (New System.Drawing.Point(544, 32))
        adv_permeabilidad.Name = "adv_permeabilidad"
        adv_permeabilidad.Cursor = Cursors.Hand
        adv_permeabilidad.mensaxe = "Deben cumplirse las condiciones."
        adv_permeabilidad.Visible = False
        radio_permeabilidad_aire_no.sAdvertencia = "adv_permeabilidad"
        AddHandler radio_permeabilidad_aire_no.cambia_check, AddressOf radio_check_panel
    End Sub

    ''' <summary>
    ''' Sets the default option in each radio group. It then calls ocultar_des or mostrar_des on the
    ''' TransPanels tied to those options. Each panel call follows its radio assignment, so the
    ''' explicit call decides the panel's final state even if the radio's own handlers changed it.
    ''' If you change a default radio, review the panel call that follows it.
    ''' </summary>
    Private Sub inicializar_paneles_y_radios()
        RichTb_noprefabricada_tratamiento_antilegionela.Visible = False
        RichTb_metodo_antilegionela.Visible = False

        Control_radio_flat1.Checked = True
        Control_radio_flat13.Checked = True

        Control_radio_flat3.Checked = True

        Control_radio_flat23.Checked = True
        radio_fluido_trabajo_fluido_circuito_primario_red.Checked = True
        ' Panel calls come after the radios they depend on; the same order is used throughout this
        ' method.
        TransPanel30.ocultar_des()

        radio_fluido_trabajo_fluido_agua_ph20_si.Checked = True

        radio_recinto_bajo_0_no.Checked = True


        radio_sistema_proteccion_heladas_producto_quimico.Checked = True

        TransPanel34.ocultar_des()


        radio_sistema_control_sobrecalentamientos_manual.Checked = True

        Control_radio_flat47.Checked = True

        radio_aguas_duras_no.Checked = True

        radio_sistemas_mayor_60_no.Checked = True

        radio_sistemas_consumo_abierto_no.Checked = True

        radio_acumulador_debajo_captador_no.Checked = True

        radio_flujo_natural_si.Checked = True

        TransPanel76.ocultar_des()

        Control_radio_flat103.Checked = True


        radio_sistema_acumulacion_solar_1_si.Checked = True

        TransPanel85.ocultar_des()


        ' sPanel is set before Checked, so the radio already names its dependent panel when the
        ' check is applied. The string is the Name of the control that mostrar_des is called on
        ' two lines later.
        radio_sistema_acumulacion_solar_4_si.sPanel = "radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos"
        radio_sistema_acumulacion_solar_4_si.Checked = True
        radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.mostrar_des()

        TransPanel86.ocultar_des()

        Control_radio_flat151.Checked = True

        radio_sistema_acumulacion_solar_17_no.Checked = True

        radio_sistema_intercambiador_incorporado.Checked = True


        TransPanel96.ocultar_des()

        ' Unlike most panels here, TransPanel97 is shown rather than hidden.
        TransPanel97.mostrar_des()


        radio_circuito_hidraulico_1_si.Checked = True

        TransPanel46.ocultar_des()


        radio_circuito_hidraulico_especificaciones_fabricantes.Checked = True

        TransPanel45.ocultar_des()

        ' TransPanel99 is shown by default, while its neighbours TransPanel45 and TransPanel46 are
        ' hidden.
        TransPanel99.mostrar_des()

        Control_radio_flat59.Checked = True

        radio_circuito_hidraulico_8_no.Checked = True

        Control_radio_flat179.Checked = True

        Control_radio_flat217.Checked = True

        TransPanel124.ocultar_des()

        TransPanel123.ocultar_des()

        TransPanel125.ocultar_des()

        radio_sistema_control_radiacion.Checked = True


        TransPanel_he4_tipo_control.ocultar_des()


        radio_sistema_control_aplicaciones_no.Checked = True

        TransPanel121.ocultar_des()


        Control_radio_flat251.Checked = True

        Control_radio_flat207.Checked = True

        Control_radio_flat265.Checked = True

        Control_radio_flat203.Checked = True


        Control_radio_flat275.Checked = True


        TransPanel116.ocultar_des()

        TransPanel120.ocultar_des()


        TransPanel130.ocultar_des()
        ' TransPanel115 is shown while TransPanel130 is hidden.
        TransPanel115.mostrar_des()

        radio_componentes_intercambiador_si.Checked = True

        radio_componentes_valvulas_si.Checked = True

        radio_componentes_vasos_expansion_abiertos_no.Checked = True

        ' Both expansion-vessel panels are hidden, in line with the "no" defaults set for open and
        ' closed vessels.
        TransPanel126.ocultar_des()
        TransPanel127.ocultar_des()

        radio_componentes_vasos_expansion_cerrados_no.Checked = True
        radio_sistema_llenado_anticongelante_no.Checked = True

        Control_radio_flat355.Checked = True


        Label222.Visible = False
        lb_valor_zona_climatica_registros_climaticos.Visible = False
        ' Fixes the size of each characteristics panel. The width is 212 px in every case, and
        ' only the height differs per panel.
        TPanel_Caracteristicas1.Alto_fijo = 416
        TPanel_Caracteristicas1.Ancho_fijo = 212
        TPanel_Caracteristicas2.Alto_fijo = 328
        TPanel_Caracteristicas2.Ancho_fijo = 212
        TPanel_Caracteristicas3.Alto_fijo = 358
        TPanel_Caracteristicas3.Ancho_fijo = 212
        TPanel_Caracteristicas4.Alto_fijo = 422
        TPanel_Caracteristicas4.Ancho_fijo = 212
        TPanel_Caracteristicas5.Alto_fijo = 376
        TPanel_Caracteristicas5.Ancho_fijo = 212

        Panel15.Location = New System.Drawing.Point(4, 4)
        ' Height is 14 * 30 = 420 px.
        TPanel_Caracteristicas1_AltaCarga.Alto_fijo = 14 * 30
        TPanel_Caracteristicas1_AltaCarga.Ancho_fijo = 212

        ' Height is 8 * 40 = 320 px.
        TPanel_Caracteristicas2_AltaCarga.Alto_fijo = 8 * 40
        TPanel_Caracteristicas2_AltaCarga.Ancho_fijo = 212
        TPanel_Caracteristicas3_AltaCarga.Alto_fijo = 372
        TPanel_Caracteristicas3_AltaCarga.Ancho_fijo = 212
        TPanel_Caracteristicas4_AltaCarga.Alto_fijo = 424
        TPanel_Caracteristicas4_AltaCarga.Ancho_fijo = 212


        TPanel_Caracteristicas5_AltaCarga.Alto_fijo = 358
        TPanel_Caracteristicas5_AltaCarga.Ancho_fijo = 212


        Panel12.Width = 212
        ' Height is 5 * 30 + 2 = 152 px.
        Panel12.Height = 5 * 30 + 2


        ' Groupb210 is sized to 568 x 176 px before the five controls below are moved into it.
        Groupb210.Width = 568
        Groupb210.Height = 176


        ' The positions resolve to Panel43 at (444, 24), lb_Umedia at (444, 52), lb_Ulimite at
        ' (512, 52), the warning at (448, 80) and PictureBox24 at (492, 56). All of these lie
        ' within Groupb210's 568 x 176 px. The coordinates are relative to Groupb210, because each
        ' control is re-parented there below.
        Panel43.Location = New System.Drawing.Point(16 + 22 + 406, 16 + 8)
        lb_Umedia_OcosSO_alta_carga.Location = New System.Drawing.Point(16 + 22 + 406, 16 + 8 + 28)

        lb_Ulimite_OcosSO_alta_carga.Location = New System.Drawing.Point(16 + 22 + 474, 16 + 8 + 28)

        ctr_advertencia_alta_ocosSO.Location = New System.Drawing.Point(16 + 22 + 410, 16 + 8 + 32 + 24)

        PictureBox24.Location = New System.Drawing.Point(16 + 22 + 432 + 22, 16 + 8 + 32)

        Panel_00.SuspendLayout()

        ' Adding a control to another container's collection removes it from its previous parent.
        ' These five controls therefore now belong only to Groupb210.
        Groupb210.Controls.Add(Panel43)
        Groupb210.Controls.Add(lb_Umedia_OcosSO_alta_carga)
        Groupb210.Controls.Add(lb_Ulimite_OcosSO_alta_carga)
        Groupb210.Controls.Add(ctr_advertencia_alta_ocosSO)
        Groupb210.Controls.Add(PictureBox24)

        Panel_00.ResumeLayout(False)


        ' Ten header labels get the same fixed "Nombre" caption here.
        Label297.Text = "Nombre"
        Label266.Text = "Nombre"
        Label190.Text = "Nombre"
        Label61.Text = "Nombre"
        Label23.Text = "Nombre"
        Label8.Text = "Nombre"
        Label229.Text = "Nombre"
        Label377.Text = "Nombre"
        Label41.Text = "Nombre"
        Label399.Text = "Nombre"
    End Sub

End Class
