Partial Public Class frm_instal_electricidad
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_instal_electricidad))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Tb_acometida_red = New System.Windows.Forms.TextBox
        Me.Label_Tipo = New System.Windows.Forms.Label
        Me.Label_ubic_acometida_red = New System.Windows.Forms.Label
        Me.Label_instruccion_conductores = New System.Windows.Forms.Label
        Me.Panel_conductores = New System.Windows.Forms.Panel
        Me.Label_carac_red_suministro = New System.Windows.Forms.Label
        Me.Panel_caract_red_suministro = New System.Windows.Forms.Panel
        Me.Label_Normativa = New System.Windows.Forms.Label
        Me.Panel_normativa = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Tb_potencia_total = New System.Windows.Forms.TextBox
        Me.Label_potencia_total = New System.Windows.Forms.Label
        Me.Label_grado_electrificacion = New System.Windows.Forms.Label
        Me.Label_prevision_cargas = New System.Windows.Forms.Label
        Me.Panel_grado_electrificacion = New System.Windows.Forms.Panel
        Me.Label_acometida = New System.Windows.Forms.Label
        Me.Panel_acometida = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Tb_int_control_pot = New System.Windows.Forms.TextBox
        Me.Label_Int_Control_Pot = New System.Windows.Forms.Label
        Me.Label_derivacion_individual = New System.Windows.Forms.Label
        Me.Panel_derivacion_individual = New System.Windows.Forms.Panel
        Me.Label_Descripcion_instalacion = New System.Windows.Forms.Label
        Me.Label_conjunto_medida = New System.Windows.Forms.Label
        Me.Panel_conjunto_medida = New System.Windows.Forms.Panel
        Me.Label_caja_proteccion = New System.Windows.Forms.Label
        Me.Panel_caja_proteccion = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Tb_cuadro_mando = New System.Windows.Forms.TextBox
        Me.Label_caract_cuadro_mando = New System.Windows.Forms.Label
        Me.Label_ubic_cuadro_mando = New System.Windows.Forms.Label
        Me.Label_aseo = New System.Windows.Forms.Label
        Me.Panel_aseo = New System.Windows.Forms.Panel
        Me.Label_puntos_utilizacion = New System.Windows.Forms.Label
        Me.Panel_puntos_utilizacion = New System.Windows.Forms.Panel
        Me.Label_cuadro_mando = New System.Windows.Forms.Label
        Me.Panel_cuadro_mando = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label_grado_elect = New System.Windows.Forms.Label
        Me.Label_lineas = New System.Windows.Forms.Label
        Me.Panel_secciones_conductores = New System.Windows.Forms.Panel
        Me.Label_Justif_calculo = New System.Windows.Forms.Label
        Me.Panel_grado_elect = New System.Windows.Forms.Panel
        Me.Label_pto_tierra = New System.Windows.Forms.Label
        Me.Panel_pto_tierra = New System.Windows.Forms.Panel
        Me.Label_int_puesta_tierra = New System.Windows.Forms.Label
        Me.Panel_puesta_tierra = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label_ITC = New System.Windows.Forms.Label
        Me.Panel_ITC = New System.Windows.Forms.Panel
        Me.Label_anillo_enlace_tierra = New System.Windows.Forms.Label
        Me.Panel_anillo_enlace_tierra = New System.Windows.Forms.Panel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.WinButton3 = New System.Windows.Forms.Button
        Me.WinButton2 = New System.Windows.Forms.Button
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.Lkl_Seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_Anterior = New System.Windows.Forms.LinkLabel
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Lbl_P06_01 = New System.Windows.Forms.Label
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label12 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.Ctrl_seccion_item_09 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_10 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_11 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_13 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_12 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_02 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_03 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_04 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_05 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_06 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_08 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_07 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_01 = New Ctrl_seccion_item
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Ctrl_seccion_item_15 = New Ctrl_seccion_item
        Me.Ctrl_seccion_item_14 = New Ctrl_seccion_item
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Tb_acometida_red)
        Me.Panel1.Controls.Add(Me.Label_Tipo)
        Me.Panel1.Controls.Add(Me.Label_ubic_acometida_red)
        Me.Panel1.Controls.Add(Me.Label_instruccion_conductores)
        Me.Panel1.Controls.Add(Me.Panel_conductores)
        Me.Panel1.Controls.Add(Me.Label_carac_red_suministro)
        Me.Panel1.Controls.Add(Me.Panel_caract_red_suministro)
        Me.Panel1.Controls.Add(Me.Label_Normativa)
        Me.Panel1.Controls.Add(Me.Panel_normativa)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 520)
        Me.Panel1.TabIndex = 48
        '
        'Tb_acometida_red
        '
        Me.Tb_acometida_red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb_acometida_red.Location = New System.Drawing.Point(440, 200)
        Me.Tb_acometida_red.Name = "Tb_acometida_red"
        Me.Tb_acometida_red.Size = New System.Drawing.Size(360, 24)
        Me.Tb_acometida_red.TabIndex = 83
        Me.Tb_acometida_red.Text = ""
        '
        'Label_Tipo
        '
        Me.Label_Tipo.Location = New System.Drawing.Point(32, 232)
        Me.Label_Tipo.Name = "Label_Tipo"
        Me.Label_Tipo.Size = New System.Drawing.Size(152, 16)
        Me.Label_Tipo.TabIndex = 82
        Me.Label_Tipo.Text = "Tipo:"
        '
        'Label_ubic_acometida_red
        '
        Me.Label_ubic_acometida_red.Location = New System.Drawing.Point(32, 208)
        Me.Label_ubic_acometida_red.Name = "Label_ubic_acometida_red"
        Me.Label_ubic_acometida_red.Size = New System.Drawing.Size(336, 16)
        Me.Label_ubic_acometida_red.TabIndex = 81
        Me.Label_ubic_acometida_red.Text = "La acometida en la red eléctrica urbana se realiza en:"
        '
        'Label_instruccion_conductores
        '
        Me.Label_instruccion_conductores.Location = New System.Drawing.Point(32, 336)
        Me.Label_instruccion_conductores.Name = "Label_instruccion_conductores"
        Me.Label_instruccion_conductores.Size = New System.Drawing.Size(304, 16)
        Me.Label_instruccion_conductores.TabIndex = 80
        Me.Label_instruccion_conductores.Text = "Los conductores cumplirán"
        '
        'Panel_conductores
        '
        Me.Panel_conductores.AutoScroll = True
        Me.Panel_conductores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_conductores.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_conductores.Location = New System.Drawing.Point(32, 360)
        Me.Panel_conductores.Name = "Panel_conductores"
        Me.Panel_conductores.Size = New System.Drawing.Size(400, 120)
        Me.Panel_conductores.TabIndex = 79
        '
        'Label_carac_red_suministro
        '
        Me.Label_carac_red_suministro.BackColor = System.Drawing.Color.White
        Me.Label_carac_red_suministro.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_carac_red_suministro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_carac_red_suministro.Location = New System.Drawing.Point(32, 176)
        Me.Label_carac_red_suministro.Name = "Label_carac_red_suministro"
        Me.Label_carac_red_suministro.Size = New System.Drawing.Size(532, 24)
        Me.Label_carac_red_suministro.TabIndex = 76
        Me.Label_carac_red_suministro.Text = "Situación y características de la red urbana de suministro"
        '
        'Panel_caract_red_suministro
        '
        Me.Panel_caract_red_suministro.AutoScroll = True
        Me.Panel_caract_red_suministro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_caract_red_suministro.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_caract_red_suministro.Location = New System.Drawing.Point(32, 248)
        Me.Panel_caract_red_suministro.Name = "Panel_caract_red_suministro"
        Me.Panel_caract_red_suministro.Size = New System.Drawing.Size(400, 72)
        Me.Panel_caract_red_suministro.TabIndex = 77
        '
        'Label_Normativa
        '
        Me.Label_Normativa.BackColor = System.Drawing.Color.White
        Me.Label_Normativa.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Normativa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Normativa.Location = New System.Drawing.Point(32, 24)
        Me.Label_Normativa.Name = "Label_Normativa"
        Me.Label_Normativa.Size = New System.Drawing.Size(264, 20)
        Me.Label_Normativa.TabIndex = 74
        Me.Label_Normativa.Text = "Normativa"
        '
        'Panel_normativa
        '
        Me.Panel_normativa.AutoScroll = True
        Me.Panel_normativa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_normativa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_normativa.Location = New System.Drawing.Point(32, 48)
        Me.Panel_normativa.Name = "Panel_normativa"
        Me.Panel_normativa.Size = New System.Drawing.Size(400, 104)
        Me.Panel_normativa.TabIndex = 75
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Tb_potencia_total)
        Me.Panel2.Controls.Add(Me.Label_potencia_total)
        Me.Panel2.Controls.Add(Me.Label_grado_electrificacion)
        Me.Panel2.Controls.Add(Me.Label_prevision_cargas)
        Me.Panel2.Controls.Add(Me.Panel_grado_electrificacion)
        Me.Panel2.Controls.Add(Me.Label_acometida)
        Me.Panel2.Controls.Add(Me.Panel_acometida)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 520)
        Me.Panel2.TabIndex = 49
        '
        'Tb_potencia_total
        '
        Me.Tb_potencia_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb_potencia_total.Location = New System.Drawing.Point(424, 176)
        Me.Tb_potencia_total.Name = "Tb_potencia_total"
        Me.Tb_potencia_total.Size = New System.Drawing.Size(360, 24)
        Me.Tb_potencia_total.TabIndex = 87
        Me.Tb_potencia_total.Text = ""
        '
        'Label_potencia_total
        '
        Me.Label_potencia_total.Location = New System.Drawing.Point(16, 184)
        Me.Label_potencia_total.Name = "Label_potencia_total"
        Me.Label_potencia_total.Size = New System.Drawing.Size(232, 16)
        Me.Label_potencia_total.TabIndex = 86
        Me.Label_potencia_total.Text = "Potencia activa total del edificio"
        '
        'Label_grado_electrificacion
        '
        Me.Label_grado_electrificacion.Location = New System.Drawing.Point(16, 216)
        Me.Label_grado_electrificacion.Name = "Label_grado_electrificacion"
        Me.Label_grado_electrificacion.Size = New System.Drawing.Size(304, 16)
        Me.Label_grado_electrificacion.TabIndex = 85
        Me.Label_grado_electrificacion.Text = "El grado de electrificación previsto en el edificio es:"
        '
        'Label_prevision_cargas
        '
        Me.Label_prevision_cargas.BackColor = System.Drawing.Color.White
        Me.Label_prevision_cargas.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_prevision_cargas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_prevision_cargas.Location = New System.Drawing.Point(16, 152)
        Me.Label_prevision_cargas.Name = "Label_prevision_cargas"
        Me.Label_prevision_cargas.Size = New System.Drawing.Size(432, 24)
        Me.Label_prevision_cargas.TabIndex = 83
        Me.Label_prevision_cargas.Text = "Previsión de cargas"
        '
        'Panel_grado_electrificacion
        '
        Me.Panel_grado_electrificacion.AutoScroll = True
        Me.Panel_grado_electrificacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_grado_electrificacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_grado_electrificacion.Location = New System.Drawing.Point(16, 240)
        Me.Panel_grado_electrificacion.Name = "Panel_grado_electrificacion"
        Me.Panel_grado_electrificacion.Size = New System.Drawing.Size(400, 248)
        Me.Panel_grado_electrificacion.TabIndex = 84
        '
        'Label_acometida
        '
        Me.Label_acometida.Location = New System.Drawing.Point(16, 16)
        Me.Label_acometida.Name = "Label_acometida"
        Me.Label_acometida.Size = New System.Drawing.Size(304, 16)
        Me.Label_acometida.TabIndex = 82
        Me.Label_acometida.Text = "La acometida es"
        '
        'Panel_acometida
        '
        Me.Panel_acometida.AutoScroll = True
        Me.Panel_acometida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_acometida.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_acometida.Location = New System.Drawing.Point(16, 40)
        Me.Panel_acometida.Name = "Panel_acometida"
        Me.Panel_acometida.Size = New System.Drawing.Size(400, 104)
        Me.Panel_acometida.TabIndex = 81
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Tb_int_control_pot)
        Me.Panel3.Controls.Add(Me.Label_Int_Control_Pot)
        Me.Panel3.Controls.Add(Me.Label_derivacion_individual)
        Me.Panel3.Controls.Add(Me.Panel_derivacion_individual)
        Me.Panel3.Controls.Add(Me.Label_Descripcion_instalacion)
        Me.Panel3.Controls.Add(Me.Label_conjunto_medida)
        Me.Panel3.Controls.Add(Me.Panel_conjunto_medida)
        Me.Panel3.Controls.Add(Me.Label_caja_proteccion)
        Me.Panel3.Controls.Add(Me.Panel_caja_proteccion)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 520)
        Me.Panel3.TabIndex = 50
        '
        'Tb_int_control_pot
        '
        Me.Tb_int_control_pot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb_int_control_pot.Location = New System.Drawing.Point(424, 448)
        Me.Tb_int_control_pot.Name = "Tb_int_control_pot"
        Me.Tb_int_control_pot.Size = New System.Drawing.Size(360, 24)
        Me.Tb_int_control_pot.TabIndex = 94
        Me.Tb_int_control_pot.Text = ""
        '
        'Label_Int_Control_Pot
        '
        Me.Label_Int_Control_Pot.Location = New System.Drawing.Point(16, 456)
        Me.Label_Int_Control_Pot.Name = "Label_Int_Control_Pot"
        Me.Label_Int_Control_Pot.Size = New System.Drawing.Size(312, 16)
        Me.Label_Int_Control_Pot.TabIndex = 93
        Me.Label_Int_Control_Pot.Text = "Interruptor de control de potencia (ICP)"
        '
        'Label_derivacion_individual
        '
        Me.Label_derivacion_individual.Location = New System.Drawing.Point(16, 304)
        Me.Label_derivacion_individual.Name = "Label_derivacion_individual"
        Me.Label_derivacion_individual.Size = New System.Drawing.Size(304, 16)
        Me.Label_derivacion_individual.TabIndex = 92
        Me.Label_derivacion_individual.Text = "Derivación individual"
        '
        'Panel_derivacion_individual
        '
        Me.Panel_derivacion_individual.AutoScroll = True
        Me.Panel_derivacion_individual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_derivacion_individual.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_derivacion_individual.Location = New System.Drawing.Point(16, 328)
        Me.Panel_derivacion_individual.Name = "Panel_derivacion_individual"
        Me.Panel_derivacion_individual.Size = New System.Drawing.Size(400, 112)
        Me.Panel_derivacion_individual.TabIndex = 91
        '
        'Label_Descripcion_instalacion
        '
        Me.Label_Descripcion_instalacion.BackColor = System.Drawing.Color.White
        Me.Label_Descripcion_instalacion.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Descripcion_instalacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Descripcion_instalacion.Location = New System.Drawing.Point(16, 16)
        Me.Label_Descripcion_instalacion.Name = "Label_Descripcion_instalacion"
        Me.Label_Descripcion_instalacion.Size = New System.Drawing.Size(432, 24)
        Me.Label_Descripcion_instalacion.TabIndex = 90
        Me.Label_Descripcion_instalacion.Text = "Descripción de la instalación"
        '
        'Label_conjunto_medida
        '
        Me.Label_conjunto_medida.Location = New System.Drawing.Point(16, 184)
        Me.Label_conjunto_medida.Name = "Label_conjunto_medida"
        Me.Label_conjunto_medida.Size = New System.Drawing.Size(304, 16)
        Me.Label_conjunto_medida.TabIndex = 89
        Me.Label_conjunto_medida.Text = "Conjunto de medida"
        '
        'Panel_conjunto_medida
        '
        Me.Panel_conjunto_medida.AutoScroll = True
        Me.Panel_conjunto_medida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_conjunto_medida.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_conjunto_medida.Location = New System.Drawing.Point(16, 208)
        Me.Panel_conjunto_medida.Name = "Panel_conjunto_medida"
        Me.Panel_conjunto_medida.Size = New System.Drawing.Size(400, 80)
        Me.Panel_conjunto_medida.TabIndex = 88
        '
        'Label_caja_proteccion
        '
        Me.Label_caja_proteccion.Location = New System.Drawing.Point(16, 56)
        Me.Label_caja_proteccion.Name = "Label_caja_proteccion"
        Me.Label_caja_proteccion.Size = New System.Drawing.Size(304, 16)
        Me.Label_caja_proteccion.TabIndex = 87
        Me.Label_caja_proteccion.Text = "Caja de proteccion y medida"
        '
        'Panel_caja_proteccion
        '
        Me.Panel_caja_proteccion.AutoScroll = True
        Me.Panel_caja_proteccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_caja_proteccion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_caja_proteccion.Location = New System.Drawing.Point(16, 80)
        Me.Panel_caja_proteccion.Name = "Panel_caja_proteccion"
        Me.Panel_caja_proteccion.Size = New System.Drawing.Size(400, 96)
        Me.Panel_caja_proteccion.TabIndex = 86
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Tb_cuadro_mando)
        Me.Panel4.Controls.Add(Me.Label_caract_cuadro_mando)
        Me.Panel4.Controls.Add(Me.Label_ubic_cuadro_mando)
        Me.Panel4.Controls.Add(Me.Label_aseo)
        Me.Panel4.Controls.Add(Me.Panel_aseo)
        Me.Panel4.Controls.Add(Me.Label_puntos_utilizacion)
        Me.Panel4.Controls.Add(Me.Panel_puntos_utilizacion)
        Me.Panel4.Controls.Add(Me.Label_cuadro_mando)
        Me.Panel4.Controls.Add(Me.Panel_cuadro_mando)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(816, 520)
        Me.Panel4.TabIndex = 51
        '
        'Tb_cuadro_mando
        '
        Me.Tb_cuadro_mando.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb_cuadro_mando.Location = New System.Drawing.Point(424, 24)
        Me.Tb_cuadro_mando.Name = "Tb_cuadro_mando"
        Me.Tb_cuadro_mando.Size = New System.Drawing.Size(360, 24)
        Me.Tb_cuadro_mando.TabIndex = 101
        Me.Tb_cuadro_mando.Text = ""
        '
        'Label_caract_cuadro_mando
        '
        Me.Label_caract_cuadro_mando.Location = New System.Drawing.Point(16, 56)
        Me.Label_caract_cuadro_mando.Name = "Label_caract_cuadro_mando"
        Me.Label_caract_cuadro_mando.Size = New System.Drawing.Size(232, 16)
        Me.Label_caract_cuadro_mando.TabIndex = 100
        Me.Label_caract_cuadro_mando.Text = "Características del cuadro de mando"
        '
        'Label_ubic_cuadro_mando
        '
        Me.Label_ubic_cuadro_mando.Location = New System.Drawing.Point(16, 32)
        Me.Label_ubic_cuadro_mando.Name = "Label_ubic_cuadro_mando"
        Me.Label_ubic_cuadro_mando.Size = New System.Drawing.Size(232, 16)
        Me.Label_ubic_cuadro_mando.TabIndex = 99
        Me.Label_ubic_cuadro_mando.Text = "Cuadro de mando y protección"
        '
        'Label_aseo
        '
        Me.Label_aseo.Location = New System.Drawing.Point(16, 248)
        Me.Label_aseo.Name = "Label_aseo"
        Me.Label_aseo.Size = New System.Drawing.Size(248, 16)
        Me.Label_aseo.TabIndex = 98
        Me.Label_aseo.Text = "Cuartos de baño o aseo"
        '
        'Panel_aseo
        '
        Me.Panel_aseo.AutoScroll = True
        Me.Panel_aseo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_aseo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_aseo.Location = New System.Drawing.Point(16, 264)
        Me.Panel_aseo.Name = "Panel_aseo"
        Me.Panel_aseo.Size = New System.Drawing.Size(400, 232)
        Me.Panel_aseo.TabIndex = 97
        '
        'Label_puntos_utilizacion
        '
        Me.Label_puntos_utilizacion.Location = New System.Drawing.Point(16, 160)
        Me.Label_puntos_utilizacion.Name = "Label_puntos_utilizacion"
        Me.Label_puntos_utilizacion.Size = New System.Drawing.Size(304, 16)
        Me.Label_puntos_utilizacion.TabIndex = 96
        Me.Label_puntos_utilizacion.Text = "Puntos de utilización"
        '
        'Panel_puntos_utilizacion
        '
        Me.Panel_puntos_utilizacion.AutoScroll = True
        Me.Panel_puntos_utilizacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_puntos_utilizacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_puntos_utilizacion.Location = New System.Drawing.Point(16, 176)
        Me.Panel_puntos_utilizacion.Name = "Panel_puntos_utilizacion"
        Me.Panel_puntos_utilizacion.Size = New System.Drawing.Size(400, 72)
        Me.Panel_puntos_utilizacion.TabIndex = 95
        '
        'Label_cuadro_mando
        '
        Me.Label_cuadro_mando.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_cuadro_mando.Location = New System.Drawing.Point(16, 8)
        Me.Label_cuadro_mando.Name = "Label_cuadro_mando"
        Me.Label_cuadro_mando.Size = New System.Drawing.Size(304, 16)
        Me.Label_cuadro_mando.TabIndex = 94
        Me.Label_cuadro_mando.Text = "Cuadro de mando y protección y circuitos"
        '
        'Panel_cuadro_mando
        '
        Me.Panel_cuadro_mando.AutoScroll = True
        Me.Panel_cuadro_mando.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cuadro_mando.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cuadro_mando.Location = New System.Drawing.Point(16, 72)
        Me.Panel_cuadro_mando.Name = "Panel_cuadro_mando"
        Me.Panel_cuadro_mando.Size = New System.Drawing.Size(400, 88)
        Me.Panel_cuadro_mando.TabIndex = 93
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label_grado_elect)
        Me.Panel5.Controls.Add(Me.Label_lineas)
        Me.Panel5.Controls.Add(Me.Panel_secciones_conductores)
        Me.Panel5.Controls.Add(Me.Label_Justif_calculo)
        Me.Panel5.Controls.Add(Me.Panel_grado_elect)
        Me.Panel5.Controls.Add(Me.Label_pto_tierra)
        Me.Panel5.Controls.Add(Me.Panel_pto_tierra)
        Me.Panel5.Controls.Add(Me.Label_int_puesta_tierra)
        Me.Panel5.Controls.Add(Me.Panel_puesta_tierra)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel5.Location = New System.Drawing.Point(8, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(816, 520)
        Me.Panel5.TabIndex = 52
        '
        'Label_grado_elect
        '
        Me.Label_grado_elect.Location = New System.Drawing.Point(16, 288)
        Me.Label_grado_elect.Name = "Label_grado_elect"
        Me.Label_grado_elect.Size = New System.Drawing.Size(176, 24)
        Me.Label_grado_elect.TabIndex = 107
        Me.Label_grado_elect.Text = "Grado de electrificación"
        '
        'Label_lineas
        '
        Me.Label_lineas.Location = New System.Drawing.Point(16, 384)
        Me.Label_lineas.Name = "Label_lineas"
        Me.Label_lineas.Size = New System.Drawing.Size(192, 16)
        Me.Label_lineas.TabIndex = 106
        Me.Label_lineas.Text = "Secciones de los conductores"
        '
        'Panel_secciones_conductores
        '
        Me.Panel_secciones_conductores.AutoScroll = True
        Me.Panel_secciones_conductores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_secciones_conductores.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_secciones_conductores.Location = New System.Drawing.Point(16, 408)
        Me.Panel_secciones_conductores.Name = "Panel_secciones_conductores"
        Me.Panel_secciones_conductores.Size = New System.Drawing.Size(400, 56)
        Me.Panel_secciones_conductores.TabIndex = 105
        '
        'Label_Justif_calculo
        '
        Me.Label_Justif_calculo.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Justif_calculo.Location = New System.Drawing.Point(16, 256)
        Me.Label_Justif_calculo.Name = "Label_Justif_calculo"
        Me.Label_Justif_calculo.Size = New System.Drawing.Size(392, 24)
        Me.Label_Justif_calculo.TabIndex = 104
        Me.Label_Justif_calculo.Text = "Justificación del cálculo"
        '
        'Panel_grado_elect
        '
        Me.Panel_grado_elect.AutoScroll = True
        Me.Panel_grado_elect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_grado_elect.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_grado_elect.Location = New System.Drawing.Point(16, 312)
        Me.Panel_grado_elect.Name = "Panel_grado_elect"
        Me.Panel_grado_elect.Size = New System.Drawing.Size(400, 56)
        Me.Panel_grado_elect.TabIndex = 103
        '
        'Label_pto_tierra
        '
        Me.Label_pto_tierra.Location = New System.Drawing.Point(16, 152)
        Me.Label_pto_tierra.Name = "Label_pto_tierra"
        Me.Label_pto_tierra.Size = New System.Drawing.Size(248, 16)
        Me.Label_pto_tierra.TabIndex = 102
        Me.Label_pto_tierra.Text = "Punto de puesta a tierra"
        '
        'Panel_pto_tierra
        '
        Me.Panel_pto_tierra.AutoScroll = True
        Me.Panel_pto_tierra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_pto_tierra.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_pto_tierra.Location = New System.Drawing.Point(16, 176)
        Me.Panel_pto_tierra.Name = "Panel_pto_tierra"
        Me.Panel_pto_tierra.Size = New System.Drawing.Size(400, 64)
        Me.Panel_pto_tierra.TabIndex = 101
        '
        'Label_int_puesta_tierra
        '
        Me.Label_int_puesta_tierra.Location = New System.Drawing.Point(16, 16)
        Me.Label_int_puesta_tierra.Name = "Label_int_puesta_tierra"
        Me.Label_int_puesta_tierra.Size = New System.Drawing.Size(248, 16)
        Me.Label_int_puesta_tierra.TabIndex = 100
        Me.Label_int_puesta_tierra.Text = "Instalación de puesta a tierra"
        '
        'Panel_puesta_tierra
        '
        Me.Panel_puesta_tierra.AutoScroll = True
        Me.Panel_puesta_tierra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_puesta_tierra.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_puesta_tierra.Location = New System.Drawing.Point(16, 40)
        Me.Panel_puesta_tierra.Name = "Panel_puesta_tierra"
        Me.Panel_puesta_tierra.Size = New System.Drawing.Size(400, 72)
        Me.Panel_puesta_tierra.TabIndex = 99
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label_ITC)
        Me.Panel6.Controls.Add(Me.Panel_ITC)
        Me.Panel6.Controls.Add(Me.Label_anillo_enlace_tierra)
        Me.Panel6.Controls.Add(Me.Panel_anillo_enlace_tierra)
        Me.Panel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel6.Location = New System.Drawing.Point(8, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(816, 520)
        Me.Panel6.TabIndex = 53
        '
        'Label_ITC
        '
        Me.Label_ITC.Location = New System.Drawing.Point(24, 224)
        Me.Label_ITC.Name = "Label_ITC"
        Me.Label_ITC.Size = New System.Drawing.Size(304, 16)
        Me.Label_ITC.TabIndex = 110
        Me.Label_ITC.Text = "Según  ITC-BT-26 al anillo de enlace con tierra"
        '
        'Panel_ITC
        '
        Me.Panel_ITC.AutoScroll = True
        Me.Panel_ITC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_ITC.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_ITC.Location = New System.Drawing.Point(24, 256)
        Me.Panel_ITC.Name = "Panel_ITC"
        Me.Panel_ITC.Size = New System.Drawing.Size(400, 96)
        Me.Panel_ITC.TabIndex = 109
        '
        'Label_anillo_enlace_tierra
        '
        Me.Label_anillo_enlace_tierra.Location = New System.Drawing.Point(24, 40)
        Me.Label_anillo_enlace_tierra.Name = "Label_anillo_enlace_tierra"
        Me.Label_anillo_enlace_tierra.Size = New System.Drawing.Size(192, 16)
        Me.Label_anillo_enlace_tierra.TabIndex = 108
        Me.Label_anillo_enlace_tierra.Text = "Anillo enlace con tierra"
        '
        'Panel_anillo_enlace_tierra
        '
        Me.Panel_anillo_enlace_tierra.AutoScroll = True
        Me.Panel_anillo_enlace_tierra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_anillo_enlace_tierra.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_anillo_enlace_tierra.Location = New System.Drawing.Point(24, 72)
        Me.Panel_anillo_enlace_tierra.Name = "Panel_anillo_enlace_tierra"
        Me.Panel_anillo_enlace_tierra.Size = New System.Drawing.Size(400, 112)
        Me.Panel_anillo_enlace_tierra.TabIndex = 107
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.WinButton3)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton2)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton1)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 60
        '
        'WinButton3
        '
        Me.WinButton3.BackColor = System.Drawing.Color.White
        Me.WinButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton3.Location = New System.Drawing.Point(6, 6)
        Me.WinButton3.Name = "WinButton3"
        Me.WinButton3.Size = New System.Drawing.Size(120, 24)
        Me.WinButton3.TabIndex = 31
        Me.WinButton3.Text = "Finalizar"
        '
        'WinButton2
        '
        Me.WinButton2.BackColor = System.Drawing.Color.White
        Me.WinButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton2.Location = New System.Drawing.Point(130, 6)
        Me.WinButton2.Name = "WinButton2"
        Me.WinButton2.Size = New System.Drawing.Size(120, 24)
        Me.WinButton2.TabIndex = 30
        Me.WinButton2.Text = "Visualizar"
        '
        'WinButton1
        '
        Me.WinButton1.BackColor = System.Drawing.Color.White
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton1.Location = New System.Drawing.Point(254, 6)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(120, 24)
        Me.WinButton1.TabIndex = 29
        Me.WinButton1.Text = "&Grabar"
        '
        'Lkl_Seguinte
        '
        Me.Lkl_Seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_Seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_Seguinte.Name = "Lkl_Seguinte"
        Me.Lkl_Seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Seguinte.TabIndex = 59
        Me.Lkl_Seguinte.TabStop = True
        Me.Lkl_Seguinte.Text = "&Siguiente"
        Me.Lkl_Seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_Anterior
        '
        Me.Lkl_Anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_Anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_Anterior.Name = "Lkl_Anterior"
        Me.Lkl_Anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Anterior.TabIndex = 58
        Me.Lkl_Anterior.TabStop = True
        Me.Lkl_Anterior.Text = "&Anterior"
        Me.Lkl_Anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 1
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 57
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 337
        Me.lb_titulo.Text = "Memoria de instalaciones para vivienda unifamiliar.  Electricidad"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 340
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(816, 520)
        Me.Pnl_08_invisible.TabIndex = 370
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(60, 48)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(660, 402)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.Lbl_P06_01)
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(816, 520)
        Me.Panel0.TabIndex = 371
        '
        'Lbl_P06_01
        '
        Me.Lbl_P06_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P06_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_01.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P06_01.Location = New System.Drawing.Point(45, 8)
        Me.Lbl_P06_01.Name = "Lbl_P06_01"
        Me.Lbl_P06_01.Size = New System.Drawing.Size(723, 40)
        Me.Lbl_P06_01.TabIndex = 321
        Me.Lbl_P06_01.Text = "Electricidad"
        Me.Lbl_P06_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = 384
        Me.TPanel.Ancho_fijo = 725
        Me.TPanel.Controls.Add(Me.TextControl_011)
        Me.TPanel.DATO10 = Nothing
        Me.TPanel.DATO11 = Nothing
        Me.TPanel.DATO11a = Nothing
        Me.TPanel.DATO12 = Nothing
        Me.TPanel.DATO3 = Nothing
        Me.TPanel.DATO8 = Nothing
        Me.TPanel.DATO9 = Nothing
        Me.TPanel.Location = New System.Drawing.Point(45, 120)
        Me.TPanel.Name = "TPanel"
        Me.TPanel.Size = New System.Drawing.Size(725, 384)
        Me.TPanel.TabIndex = 319
        Me.TPanel.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 11
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label12)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(560, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "¿De que manera desea describir y justificar esta instalación?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 3
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia del programa"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'Ctrl_seccion_item_09
        '
        Me.Ctrl_seccion_item_09.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_09.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_09.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_09.Denominacion = "Circuito C6"
        Me.Ctrl_seccion_item_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_09.Location = New System.Drawing.Point(24, 292)
        Me.Ctrl_seccion_item_09.Name = "Ctrl_seccion_item_09"
        Me.Ctrl_seccion_item_09.Seccion = ""
        Me.Ctrl_seccion_item_09.Seleccionado = False
        Me.Ctrl_seccion_item_09.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_09.TabIndex = 90
        Me.Ctrl_seccion_item_09.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_10
        '
        Me.Ctrl_seccion_item_10.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_10.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_10.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_10.Denominacion = "Circuito C7"
        Me.Ctrl_seccion_item_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_10.Location = New System.Drawing.Point(24, 316)
        Me.Ctrl_seccion_item_10.Name = "Ctrl_seccion_item_10"
        Me.Ctrl_seccion_item_10.Seccion = ""
        Me.Ctrl_seccion_item_10.Seleccionado = False
        Me.Ctrl_seccion_item_10.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_10.TabIndex = 89
        Me.Ctrl_seccion_item_10.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_11
        '
        Me.Ctrl_seccion_item_11.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_11.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_11.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_11.Denominacion = "Circuito C8"
        Me.Ctrl_seccion_item_11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_11.Location = New System.Drawing.Point(24, 340)
        Me.Ctrl_seccion_item_11.Name = "Ctrl_seccion_item_11"
        Me.Ctrl_seccion_item_11.Seccion = ""
        Me.Ctrl_seccion_item_11.Seleccionado = False
        Me.Ctrl_seccion_item_11.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_11.TabIndex = 88
        Me.Ctrl_seccion_item_11.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_13
        '
        Me.Ctrl_seccion_item_13.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_13.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_13.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_13.Denominacion = "Circuito C10"
        Me.Ctrl_seccion_item_13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_13.Location = New System.Drawing.Point(24, 388)
        Me.Ctrl_seccion_item_13.Name = "Ctrl_seccion_item_13"
        Me.Ctrl_seccion_item_13.Seccion = ""
        Me.Ctrl_seccion_item_13.Seleccionado = False
        Me.Ctrl_seccion_item_13.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_13.TabIndex = 87
        Me.Ctrl_seccion_item_13.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_12
        '
        Me.Ctrl_seccion_item_12.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_12.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_12.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_12.Denominacion = "Circuito C9"
        Me.Ctrl_seccion_item_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_12.Location = New System.Drawing.Point(24, 364)
        Me.Ctrl_seccion_item_12.Name = "Ctrl_seccion_item_12"
        Me.Ctrl_seccion_item_12.Seccion = ""
        Me.Ctrl_seccion_item_12.Seleccionado = False
        Me.Ctrl_seccion_item_12.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_12.TabIndex = 86
        Me.Ctrl_seccion_item_12.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_02
        '
        Me.Ctrl_seccion_item_02.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_02.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_02.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_02.Denominacion = "Derivación individual empotrada bajo tubo"
        Me.Ctrl_seccion_item_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_02.Location = New System.Drawing.Point(24, 124)
        Me.Ctrl_seccion_item_02.Name = "Ctrl_seccion_item_02"
        Me.Ctrl_seccion_item_02.Seccion = ""
        Me.Ctrl_seccion_item_02.Seleccionado = False
        Me.Ctrl_seccion_item_02.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_02.TabIndex = 85
        Me.Ctrl_seccion_item_02.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_03
        '
        Me.Ctrl_seccion_item_03.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_03.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_03.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_03.Denominacion = "Derivación individual enterrada bajo tubo"
        Me.Ctrl_seccion_item_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_03.Location = New System.Drawing.Point(24, 148)
        Me.Ctrl_seccion_item_03.Name = "Ctrl_seccion_item_03"
        Me.Ctrl_seccion_item_03.Seccion = ""
        Me.Ctrl_seccion_item_03.Seleccionado = False
        Me.Ctrl_seccion_item_03.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_03.TabIndex = 84
        Me.Ctrl_seccion_item_03.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_04
        '
        Me.Ctrl_seccion_item_04.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_04.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_04.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_04.Denominacion = "Circuito C1"
        Me.Ctrl_seccion_item_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_04.Location = New System.Drawing.Point(24, 172)
        Me.Ctrl_seccion_item_04.Name = "Ctrl_seccion_item_04"
        Me.Ctrl_seccion_item_04.Seccion = ""
        Me.Ctrl_seccion_item_04.Seleccionado = False
        Me.Ctrl_seccion_item_04.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_04.TabIndex = 83
        Me.Ctrl_seccion_item_04.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_05
        '
        Me.Ctrl_seccion_item_05.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_05.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_05.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_05.Denominacion = "Circuito C2"
        Me.Ctrl_seccion_item_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_05.Location = New System.Drawing.Point(24, 196)
        Me.Ctrl_seccion_item_05.Name = "Ctrl_seccion_item_05"
        Me.Ctrl_seccion_item_05.Seccion = ""
        Me.Ctrl_seccion_item_05.Seleccionado = False
        Me.Ctrl_seccion_item_05.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_05.TabIndex = 82
        Me.Ctrl_seccion_item_05.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_06
        '
        Me.Ctrl_seccion_item_06.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_06.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_06.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_06.Denominacion = "Circuito C3"
        Me.Ctrl_seccion_item_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_06.Location = New System.Drawing.Point(24, 220)
        Me.Ctrl_seccion_item_06.Name = "Ctrl_seccion_item_06"
        Me.Ctrl_seccion_item_06.Seccion = ""
        Me.Ctrl_seccion_item_06.Seleccionado = False
        Me.Ctrl_seccion_item_06.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_06.TabIndex = 81
        Me.Ctrl_seccion_item_06.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_08
        '
        Me.Ctrl_seccion_item_08.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_08.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_08.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_08.Denominacion = "Circuito C5"
        Me.Ctrl_seccion_item_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_08.Location = New System.Drawing.Point(24, 268)
        Me.Ctrl_seccion_item_08.Name = "Ctrl_seccion_item_08"
        Me.Ctrl_seccion_item_08.Seccion = ""
        Me.Ctrl_seccion_item_08.Seleccionado = False
        Me.Ctrl_seccion_item_08.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_08.TabIndex = 80
        Me.Ctrl_seccion_item_08.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_07
        '
        Me.Ctrl_seccion_item_07.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_07.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_07.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_07.Denominacion = "Circuito C4"
        Me.Ctrl_seccion_item_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_07.Location = New System.Drawing.Point(24, 244)
        Me.Ctrl_seccion_item_07.Name = "Ctrl_seccion_item_07"
        Me.Ctrl_seccion_item_07.Seccion = ""
        Me.Ctrl_seccion_item_07.Seleccionado = False
        Me.Ctrl_seccion_item_07.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_07.TabIndex = 79
        Me.Ctrl_seccion_item_07.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_01
        '
        Me.Ctrl_seccion_item_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_01.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_01.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_01.Denominacion = "Acometida"
        Me.Ctrl_seccion_item_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_01.Location = New System.Drawing.Point(24, 100)
        Me.Ctrl_seccion_item_01.Name = "Ctrl_seccion_item_01"
        Me.Ctrl_seccion_item_01.Seccion = ""
        Me.Ctrl_seccion_item_01.Seleccionado = False
        Me.Ctrl_seccion_item_01.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_01.TabIndex = 78
        Me.Ctrl_seccion_item_01.Tipo_de_conductor = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(560, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(232, 32)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "SECCION"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(264, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(297, 32)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "TIPO DE CONDUCTOR"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(642, 24)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Secciones y tipos de conductores de cada parte de la instalación"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(24, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(241, 32)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "DENOMINACIÓN"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_15)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_14)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_09)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_10)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_11)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_13)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_12)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_02)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_03)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_04)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_05)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_06)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_08)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_07)
        Me.Panel7.Controls.Add(Me.Ctrl_seccion_item_01)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel7.Location = New System.Drawing.Point(8, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(816, 520)
        Me.Panel7.TabIndex = 372
        '
        'Ctrl_seccion_item_15
        '
        Me.Ctrl_seccion_item_15.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_15.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_15.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_15.Denominacion = "Circuito C12"
        Me.Ctrl_seccion_item_15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_15.Location = New System.Drawing.Point(24, 436)
        Me.Ctrl_seccion_item_15.Name = "Ctrl_seccion_item_15"
        Me.Ctrl_seccion_item_15.Seccion = ""
        Me.Ctrl_seccion_item_15.Seleccionado = False
        Me.Ctrl_seccion_item_15.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_15.TabIndex = 92
        Me.Ctrl_seccion_item_15.Tipo_de_conductor = ""
        '
        'Ctrl_seccion_item_14
        '
        Me.Ctrl_seccion_item_14.BackColor = System.Drawing.Color.White
        Me.Ctrl_seccion_item_14.Cor_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_seccion_item_14.Cor_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_seccion_item_14.Denominacion = "Circuito C11"
        Me.Ctrl_seccion_item_14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_seccion_item_14.Location = New System.Drawing.Point(24, 412)
        Me.Ctrl_seccion_item_14.Name = "Ctrl_seccion_item_14"
        Me.Ctrl_seccion_item_14.Seccion = ""
        Me.Ctrl_seccion_item_14.Seleccionado = False
        Me.Ctrl_seccion_item_14.Size = New System.Drawing.Size(768, 24)
        Me.Ctrl_seccion_item_14.TabIndex = 91
        Me.Ctrl_seccion_item_14.Tipo_de_conductor = ""
        '
        'frm_instal_electricidad
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_Seguinte)
        Me.Controls.Add(Me.Lkl_Anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 36
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_instal_electricidad"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_instal_electricidad"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
