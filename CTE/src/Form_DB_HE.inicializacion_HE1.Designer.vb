Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Private Sub inicializar_controles_010208()
        ck_espacio_habitable_baja_carga.Text = "Espacios habitables de carga interna baja"
        lb_alta_zona_baja_carga_inicio.Text = "ZONAS DE CARGA INTERNA BAJA"
        lb_baja_zona_baja_carga_inicio.Text = "ZONAS DE CARGA INTERNA BAJA"

        Label64.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna baja"
        Label26.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna baja"
        Label10.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna baja"
        Label188.Text = "CONFORMIDAD- Condensaciones. Zonas de carga interna baja"
        Label146.Text = "CONFORMIDAD- Demanda energética. Zonas de carga interna baja"
        Label379.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna baja"
        Label166.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna baja"
        Label401.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna baja"

        ck_espacio_habitable_alta_carga.Text = "Espacios habitables de carga interna alta"
        lb_alta_zona_alta_carga_inicio.Text = "ZONAS DE CARGA INTERNA ALTA"
        lb_baja_zona_alta_carga_inicio.Text = "ZONAS DE CARGA INTERNA ALTA"

        Label300.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna alta"
        Label268.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna alta"
        Label193.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna alta"
        Label450.Text = "CONFORMIDAD- Condensaciones. Zonas de carga interna alta"
        Label492.Text = "CONFORMIDAD- Demanda enerxética. Zonas de carga interna alta"
        Label359.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna alta"
        Label231.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna alta"
        Label331.Text = "Ficha justificativa de la opción simplificada . Zonas de carga interna alta"
    End Sub

#Region "Control_ir_a"

    Friend WithEvents Control_ir_a_AlturaLocalidad As controles.Control_ir_a

    Private Sub inicializar_controles_180608()
        With TPanel_Determinacion_zona_climatica_valores_tabulados
            .Ancho_fijo = 532
            .Width = 532
        End With
        With TPanel_Determinacion_zona_climatica
            .Ancho_fijo = 532
            .Width = 532
        End With

        Control_informacion_HE1_3.Left = 480
        Control_informacion_HE1_1.Left = 496

        Control_ir_a_AlturaLocalidad = New controles.Control_ir_a
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.Control_ir_a_AlturaLocalidad)
        Me.Control_ir_a_AlturaLocalidad.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Control_ir_a_AlturaLocalidad.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Control_ir_a_AlturaLocalidad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_AlturaLocalidad.Location = New System.Drawing.Point(480, Me.tb_altura_localidad.Top)
        Me.Control_ir_a_AlturaLocalidad.Name = "Control_ir_a_01"
        Me.Control_ir_a_AlturaLocalidad.Size = New System.Drawing.Size(32, 24)
        Me.Control_ir_a_AlturaLocalidad.TabIndex = 344

        Me.tb_altura_localidad.ReadOnly = True
        Me.tb_altura_localidad.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))

    End Sub

    Private Sub inicializacion_HE1()
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                  "Medianería en contacto con el aire",
                                                                                                  "Partición interior vertical en contacto con espacios no habitables",
                                                                                                  "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                  "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                  "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}

        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.arrayTiposPeches = New String(5) {"Muro en contacto con el aire",
                                                                                                     "Medianería en contacto con el aire",
                                                                                                     "Partición interior vertical en contacto con espacios no habitables",
                                                                                                     "Puente térmico (contorno de huecos > 0.5 m²)",
                                                                                                     "Puente térmico (pilares en fachada > 0.5 m²)",
                                                                                                     "Puente térmico (caja de persianas > 0.5 m²)"}
    End Sub

#End Region

#Region "informacion HE1 ficha_2.1"
    Friend WithEvents Control_informacion_HE1_ficha2_1 As controles.Control_informacion
    Friend WithEvents Control_informacion_HE1_ficha2_2 As controles.Control_informacion
    Friend WithEvents Control_informacion_HE1_medianerias_1 As controles.Control_informacion
    Friend WithEvents Control_informacion_HE1_medianerias_2 As controles.Control_informacion
    Friend WithEvents Control_informacion_HE1_PrimerMetro_1 As controles.Control_informacion
    Friend WithEvents Control_informacion_HE1_PrimerMetro_2 As controles.Control_informacion

    Private Sub inicializar_controles_0922()
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_baixa1.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_baixa2.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_baixa3.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_baixa4.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_baixa5.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_baixa6.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_baixa7.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_baixa8.EventEditaPeche, AddressOf editaPecheCondensaciones

        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_alta1.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_alta2.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_alta3.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_alta4.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_alta5.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_alta6.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_alta7.EventEditaPeche, AddressOf editaPecheCondensaciones
        AddHandler Control_DB_HE_ficha_condensaciones_paramentos_alta8.EventEditaPeche, AddressOf editaPecheCondensaciones

        Dim gris_trans As Color = Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))

        With tb_ficha2_alta6
            .ReadOnly = True
            .BackColor = gris_trans
        End With

        With tb_ficha2_alta3
            .ReadOnly = True
            .BackColor = gris_trans
        End With

        With tb_ficha2_baixa6
            .ReadOnly = True
            .BackColor = gris_trans
        End With

        With tb_ficha2_baixa3
            .ReadOnly = True
            .BackColor = gris_trans
        End With

        With tb_ficha2_baixa1
            .ReadOnly = True
            .BackColor = gris_trans
        End With
        With tb_ficha2_baixa4
            .ReadOnly = True
            .BackColor = gris_trans
        End With
        With tb_ficha2_alta1
            .ReadOnly = True
            .BackColor = gris_trans
        End With

        With tb_ficha2_alta4
            .ReadOnly = True
            .BackColor = gris_trans
        End With

        Control_informacion_HE1_ficha2_1 = New controles.Control_informacion
        Control_informacion_HE1_ficha2_2 = New controles.Control_informacion
        Control_informacion_HE1_medianerias_1 = New controles.Control_informacion
        Control_informacion_HE1_medianerias_2 = New controles.Control_informacion
        Control_informacion_HE1_PrimerMetro_1 = New controles.Control_informacion
        Control_informacion_HE1_PrimerMetro_2 = New controles.Control_informacion

        Me.Control_informacion_HE1_ficha2_1.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_ficha2_1.CorDeFondo = gris_trans
        Me.Control_informacion_HE1_ficha2_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_ficha2_1.Location = New System.Drawing.Point(456, 16)
        Me.Control_informacion_HE1_ficha2_1.Name = "Control_informacion_HE1_ficha2_1"
        Me.Control_informacion_HE1_ficha2_1.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_ficha2_1.TabIndex = 169
        Me.Groupb6.Controls.Add(Me.Control_informacion_HE1_ficha2_1)


        Me.Control_informacion_HE1_ficha2_2.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_ficha2_2.CorDeFondo = gris_trans
        Me.Control_informacion_HE1_ficha2_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_ficha2_2.Location = New System.Drawing.Point(456, 16)
        Me.Control_informacion_HE1_ficha2_2.Name = "Control_informacion_HE1_ficha2_2"
        Me.Control_informacion_HE1_ficha2_2.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_ficha2_2.TabIndex = 169
        Me.Groupb15.Controls.Add(Me.Control_informacion_HE1_ficha2_2)

        Me.Control_informacion_HE1_medianerias_1.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_medianerias_1.CorDeFondo = gris_trans
        Me.Control_informacion_HE1_medianerias_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_medianerias_1.Location = New System.Drawing.Point(456, 12)
        Me.Control_informacion_HE1_medianerias_1.Name = "Control_informacion_HE1_medianerias_1"
        Me.Control_informacion_HE1_medianerias_1.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_medianerias_1.TabIndex = 169
        Me.Groupb11.Controls.Add(Me.Control_informacion_HE1_medianerias_1)

        Me.Control_informacion_HE1_medianerias_2.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_medianerias_2.CorDeFondo = gris_trans
        Me.Control_informacion_HE1_medianerias_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_medianerias_2.Location = New System.Drawing.Point(456, 12)
        Me.Control_informacion_HE1_medianerias_2.Name = "Control_informacion_HE1_medianerias_2"
        Me.Control_informacion_HE1_medianerias_2.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_medianerias_2.TabIndex = 169
        Me.Groupb20.Controls.Add(Me.Control_informacion_HE1_medianerias_2)

        Me.Control_informacion_HE1_PrimerMetro_1.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_PrimerMetro_1.CorDeFondo = gris_trans
        Me.Control_informacion_HE1_PrimerMetro_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_PrimerMetro_1.Location = New System.Drawing.Point(456, 20)
        Me.Control_informacion_HE1_PrimerMetro_1.Name = "Control_informacion_HE1_PrimerMetro_1"
        Me.Control_informacion_HE1_PrimerMetro_1.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_PrimerMetro_1.TabIndex = 169
        Me.Groupb5.Controls.Add(Me.Control_informacion_HE1_PrimerMetro_1)

        Me.Control_informacion_HE1_PrimerMetro_2.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_PrimerMetro_2.CorDeFondo = gris_trans
        Me.Control_informacion_HE1_PrimerMetro_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_PrimerMetro_2.Location = New System.Drawing.Point(456, 20)
        Me.Control_informacion_HE1_PrimerMetro_2.Name = "Control_informacion_HE1_PrimerMetro_2"
        Me.Control_informacion_HE1_PrimerMetro_2.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_PrimerMetro_2.TabIndex = 169
        Me.Groupb14.Controls.Add(Me.Control_informacion_HE1_PrimerMetro_2)

        Me.Control_informacion_HE1_ficha2_1.BringToFront()
        Me.Control_informacion_HE1_ficha2_2.BringToFront()
        Me.Control_informacion_HE1_medianerias_1.BringToFront()
        Me.Control_informacion_HE1_medianerias_2.BringToFront()
        Me.Control_informacion_HE1_PrimerMetro_1.BringToFront()
        Me.Control_informacion_HE1_PrimerMetro_2.BringToFront()

        Me.Label490.Visible = False
        Me.Label143.Visible = False

    End Sub

#End Region

End Class
