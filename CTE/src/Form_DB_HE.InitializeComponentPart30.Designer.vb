Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
            Me.Control_radio_flat15.Tag = "2"
            Me.Control_radio_flat15.Text = "No"
            Me.radio_db_he4_vigilancia_instalacion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.radio_db_he4_vigilancia_instalacion_si.ButtonColor = System.Drawing.SystemColors.Control
            Me.radio_db_he4_vigilancia_instalacion_si.Checked = True
            Me.radio_db_he4_vigilancia_instalacion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.radio_db_he4_vigilancia_instalacion_si.Location = New System.Drawing.Point(16, 68)
            Me.radio_db_he4_vigilancia_instalacion_si.Name = "radio_db_he4_vigilancia_instalacion_si"
            Me.radio_db_he4_vigilancia_instalacion_si.Size = New System.Drawing.Size(328, 17)
            Me.radio_db_he4_vigilancia_instalacion_si.TabIndex = 1
            Me.radio_db_he4_vigilancia_instalacion_si.TabStop = True
            Me.radio_db_he4_vigilancia_instalacion_si.Tag = "1"
            Me.radio_db_he4_vigilancia_instalacion_si.Text = "Si"
            Me.Label496.Location = New System.Drawing.Point(4, 12)
            Me.Label496.Name = "Label496"
            Me.Label496.Size = New System.Drawing.Size(408, 52)
            Me.Label496.TabIndex = 51
            Me.Label496.Text = "¿Durante todo el año se vigilará  la instalación con el objeto de prevenir posibl" & _
                "es daños ocasionados  por los posibles calentamientos?"
            Me.Groupb207.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Groupb207.Controls.Add(Me.Control_radio_flat13)
            Me.Groupb207.Controls.Add(Me.radio_db_he4_contribucion_110_si)
            Me.Groupb207.Controls.Add(Me.Label495)
            Me.Groupb207.Location = New System.Drawing.Point(16, 172)
            Me.Groupb207.Name = "Groupb207"
            Me.Groupb207.Size = New System.Drawing.Size(424, 140)
            Me.Groupb207.TabIndex = 138
            Me.Groupb207.TabStop = False
            Me.Groupb207.Text = Nothing
            Me.Control_radio_flat13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Control_radio_flat13.ButtonColor = System.Drawing.SystemColors.Control
            Me.Control_radio_flat13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Control_radio_flat13.Location = New System.Drawing.Point(16, 112)
            Me.Control_radio_flat13.Name = "Control_radio_flat13"
            Me.Control_radio_flat13.Size = New System.Drawing.Size(328, 17)
            Me.Control_radio_flat13.TabIndex = 0
            Me.Control_radio_flat13.Tag = "2"
            Me.Control_radio_flat13.Text = "No"
            Me.radio_db_he4_contribucion_110_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.radio_db_he4_contribucion_110_si.ButtonColor = System.Drawing.SystemColors.Control
            Me.radio_db_he4_contribucion_110_si.Checked = True
            Me.radio_db_he4_contribucion_110_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.radio_db_he4_contribucion_110_si.Location = New System.Drawing.Point(16, 92)
            Me.radio_db_he4_contribucion_110_si.Name = "radio_db_he4_contribucion_110_si"
            Me.radio_db_he4_contribucion_110_si.Size = New System.Drawing.Size(328, 17)
            Me.radio_db_he4_contribucion_110_si.sPanel = "TPanel_contribucion_110"
            Me.radio_db_he4_contribucion_110_si.TabIndex = 1
            Me.radio_db_he4_contribucion_110_si.TabStop = True
            Me.radio_db_he4_contribucion_110_si.Tag = "1"
            Me.radio_db_he4_contribucion_110_si.Text = "Si"
            Me.Label495.Location = New System.Drawing.Point(8, 16)
            Me.Label495.Name = "Label495"
            Me.Label495.Size = New System.Drawing.Size(400, 48)
            Me.Label495.TabIndex = 51
            Me.Label495.Text = "¿Está previsto que algún mes del año la contribución solar real sobrepase el 110%" & _
                " de la demanda energética o en más de tres meses seguidos al 100%, se adoptarán " & _
                "las siguientes medidas?"
            Me.Groupb205.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Groupb205.Controls.Add(Me.Control_radio_flat1)
            Me.Groupb205.Controls.Add(Me.radio_db_he4_ocupaciones_parciales_si)
            Me.Groupb205.Controls.Add(Me.Label464)
            Me.Groupb205.Controls.Add(Me.Control_informacion3)
            Me.Groupb205.Location = New System.Drawing.Point(16, 60)
            Me.Groupb205.Name = "Groupb205"
            Me.Groupb205.Size = New System.Drawing.Size(424, 104)
            Me.Groupb205.TabIndex = 137
            Me.Groupb205.TabStop = False
            Me.Groupb205.Text = Nothing
            Me.Control_radio_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Control_radio_flat1.ButtonColor = System.Drawing.SystemColors.Control
            Me.Control_radio_flat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Control_radio_flat1.Location = New System.Drawing.Point(12, 76)
            Me.Control_radio_flat1.Name = "Control_radio_flat1"
            Me.Control_radio_flat1.Size = New System.Drawing.Size(328, 17)
            Me.Control_radio_flat1.TabIndex = 0
            Me.Control_radio_flat1.Tag = "2"
            Me.Control_radio_flat1.Text = "No"
            Me.radio_db_he4_ocupaciones_parciales_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.radio_db_he4_ocupaciones_parciales_si.ButtonColor = System.Drawing.SystemColors.Control
            Me.radio_db_he4_ocupaciones_parciales_si.Checked = True
            Me.radio_db_he4_ocupaciones_parciales_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.radio_db_he4_ocupaciones_parciales_si.Location = New System.Drawing.Point(12, 56)
            Me.radio_db_he4_ocupaciones_parciales_si.Name = "radio_db_he4_ocupaciones_parciales_si"
            Me.radio_db_he4_ocupaciones_parciales_si.Size = New System.Drawing.Size(328, 17)
            Me.radio_db_he4_ocupaciones_parciales_si.sPanel = "TransPanel1"
            Me.radio_db_he4_ocupaciones_parciales_si.TabIndex = 1
            Me.radio_db_he4_ocupaciones_parciales_si.TabStop = True
            Me.radio_db_he4_ocupaciones_parciales_si.Tag = "1"
            Me.radio_db_he4_ocupaciones_parciales_si.Text = "Si"
            Me.Label464.Location = New System.Drawing.Point(8, 16)
            Me.Label464.Name = "Label464"
            Me.Label464.Size = New System.Drawing.Size(368, 36)
            Me.Label464.TabIndex = 51
            Me.Label464.Text = "¿Existen ocupaciones parciales de instalaciones de usos de residencial turístico " & _
                "que se recogen en el apartado 3.1.1?"
            Me.Control_informacion3.BackColor = System.Drawing.Color.White
            Me.Control_informacion3.CorDeFondo = System.Drawing.Color.White
            Me.Control_informacion3.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_informacion3.Location = New System.Drawing.Point(388, 16)
            Me.Control_informacion3.Name = "Control_informacion3"
            Me.Control_informacion3.Size = New System.Drawing.Size(26, 26)
            Me.Control_informacion3.TabIndex = 131
            Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label363.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label363.Location = New System.Drawing.Point(12, 12)
            Me.Label363.Name = "Label363"
            Me.Label363.Size = New System.Drawing.Size(780, 28)
            Me.Label363.TabIndex = 120
            Me.Label363.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria"
            Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.TPanel_contribucion_110.Alto_fijo = 144
            Me.TPanel_contribucion_110.Ancho_fijo = 344
            Me.TPanel_contribucion_110.Controls.Add(Me.Groupb208)
            Me.TPanel_contribucion_110.DATO10 = Nothing
            Me.TPanel_contribucion_110.DATO11 = Nothing
            Me.TPanel_contribucion_110.DATO11a = Nothing
            Me.TPanel_contribucion_110.DATO12 = Nothing
            Me.TPanel_contribucion_110.DATO3 = Nothing
            Me.TPanel_contribucion_110.DATO8 = Nothing
            Me.TPanel_contribucion_110.DATO9 = Nothing
            Me.TPanel_contribucion_110.Location = New System.Drawing.Point(452, 180)
            Me.TPanel_contribucion_110.Name = "TPanel_contribucion_110"
            Me.TPanel_contribucion_110.Size = New System.Drawing.Size(344, 144)
            Me.TPanel_contribucion_110.TabIndex = 135
            Me.Groupb208.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Groupb208.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Groupb208.Controls.Add(Me.ck_db_he4_contribucion_110_medidaD)
            Me.Groupb208.Controls.Add(Me.ck_db_he4_contribucion_110_medidaC)
            Me.Groupb208.Controls.Add(Me.ck_db_he4_contribucion_110_medidaB)
            Me.Groupb208.Controls.Add(Me.ck_db_he4_contribucion_110_medidaA)
            Me.Groupb208.Location = New System.Drawing.Point(4, -8)
            Me.Groupb208.Name = "Groupb208"
            Me.Groupb208.Size = New System.Drawing.Size(332, 140)
            Me.Groupb208.TabIndex = 139
            Me.Groupb208.TabStop = False
            Me.Groupb208.Text = Nothing
            Me.ck_db_he4_contribucion_110_medidaD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ck_db_he4_contribucion_110_medidaD.Location = New System.Drawing.Point(4, 96)
            Me.ck_db_he4_contribucion_110_medidaD.Name = "ck_db_he4_contribucion_110_medidaD"
            Me.ck_db_he4_contribucion_110_medidaD.Size = New System.Drawing.Size(324, 32)
            Me.ck_db_he4_contribucion_110_medidaD.TabIndex = 3
            Me.ck_db_he4_contribucion_110_medidaD.Text = "Desvio de los excedentes energéticos a otras aplicaciones existentes"
            Me.ck_db_he4_contribucion_110_medidaC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ck_db_he4_contribucion_110_medidaC.Location = New System.Drawing.Point(4, 72)
            Me.ck_db_he4_contribucion_110_medidaC.Name = "ck_db_he4_contribucion_110_medidaC"
            Me.ck_db_he4_contribucion_110_medidaC.Size = New System.Drawing.Size(324, 24)
            Me.ck_db_he4_contribucion_110_medidaC.TabIndex = 2
            Me.ck_db_he4_contribucion_110_medidaC.Text = "Vaciado parcial del campo de captores"
            Me.ck_db_he4_contribucion_110_medidaB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ck_db_he4_contribucion_110_medidaB.Location = New System.Drawing.Point(4, 50)
            Me.ck_db_he4_contribucion_110_medidaB.Name = "ck_db_he4_contribucion_110_medidaB"
            Me.ck_db_he4_contribucion_110_medidaB.Size = New System.Drawing.Size(325, 20)
            Me.ck_db_he4_contribucion_110_medidaB.TabIndex = 1
            Me.ck_db_he4_contribucion_110_medidaB.Text = "Tapado parcial del campo de captores"
            Me.ck_db_he4_contribucion_110_medidaA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ck_db_he4_contribucion_110_medidaA.Location = New System.Drawing.Point(4, 16)
            Me.ck_db_he4_contribucion_110_medidaA.Name = "ck_db_he4_contribucion_110_medidaA"
            Me.ck_db_he4_contribucion_110_medidaA.Size = New System.Drawing.Size(324, 32)
            Me.ck_db_he4_contribucion_110_medidaA.TabIndex = 0
            Me.ck_db_he4_contribucion_110_medidaA.Text = "Dotar a la instalación de la posibilidad de disipar dichos excedentes"
            Me.TransPanel1.Alto_fijo = 104
            Me.TransPanel1.Ancho_fijo = 340
            Me.TransPanel1.BackColor = System.Drawing.Color.White
            Me.TransPanel1.Controls.Add(Me.Groupb206)
            Me.TransPanel1.DATO10 = Nothing
            Me.TransPanel1.DATO11 = Nothing
            Me.TransPanel1.DATO11a = Nothing
            Me.TransPanel1.DATO12 = Nothing
            Me.TransPanel1.DATO3 = Nothing
            Me.TransPanel1.DATO8 = Nothing
            Me.TransPanel1.DATO9 = Nothing
            Me.TransPanel1.Location = New System.Drawing.Point(452, 68)
            Me.TransPanel1.Name = "TransPanel1"
            Me.TransPanel1.Size = New System.Drawing.Size(340, 104)
            Me.TransPanel1.TabIndex = 132
            Me.Groupb206.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Groupb206.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Groupb206.Controls.Add(Me.Control_advertencia1)
            Me.Groupb206.Controls.Add(Me.Control_radio_flat11)
            Me.Groupb206.Controls.Add(Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si)
            Me.Groupb206.Controls.Add(Me.Label343)
            Me.Groupb206.Controls.Add(Me.Control_informacion8)
            Me.Groupb206.Location = New System.Drawing.Point(4, -8)
            Me.Groupb206.Name = "Groupb206"
            Me.Groupb206.Size = New System.Drawing.Size(332, 104)
            Me.Groupb206.TabIndex = 138
            Me.Groupb206.TabStop = False
            Me.Groupb206.Text = Nothing
            Me.Control_advertencia1.BackColor = System.Drawing.Color.White
            Me.Control_advertencia1.CorDeFondo = System.Drawing.Color.White
            Me.Control_advertencia1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_advertencia1.Location = New System.Drawing.Point(300, 72)
            Me.Control_advertencia1.mensaxe = "Se deben cumplir las condiciones"
            Me.Control_advertencia1.Name = "Control_advertencia1"
            Me.Control_advertencia1.Size = New System.Drawing.Size(24, 24)
            Me.Control_advertencia1.TabIndex = 133
            Me.Control_advertencia1.Visible = False
            Me.Control_radio_flat11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Control_radio_flat11.ButtonColor = System.Drawing.SystemColors.Control
            Me.Control_radio_flat11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Control_radio_flat11.Location = New System.Drawing.Point(20, 76)
            Me.Control_radio_flat11.Name = "Control_radio_flat11"
            Me.Control_radio_flat11.sAdvertencia = "Control_advertencia1"
            Me.Control_radio_flat11.Size = New System.Drawing.Size(236, 17)
            Me.Control_radio_flat11.TabIndex = 52
            Me.Control_radio_flat11.Tag = "2"
            Me.Control_radio_flat11.Text = "No"
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.ButtonColor = System.Drawing.SystemColors.Control
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.Checked = True
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.Location = New System.Drawing.Point(20, 52)
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.Name = "radio_db_he4_ocupaciones_parciales_cumple_condiciones_si"
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.Size = New System.Drawing.Size(236, 17)
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.TabIndex = 53
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.TabStop = True
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.Tag = "1"
            Me.radio_db_he4_ocupaciones_parciales_cumple_condiciones_si.Text = "Si"
            Me.Label343.Location = New System.Drawing.Point(8, 16)
            Me.Label343.Name = "Label343"
            Me.Label343.Size = New System.Drawing.Size(284, 32)
            Me.Label343.TabIndex = 54
            Me.Label343.Text = "¿Se cumplirán las condiciones para estas ocupaciones parciales?"
            Me.Control_informacion8.BackColor = System.Drawing.Color.White
            Me.Control_informacion8.CorDeFondo = System.Drawing.Color.White
            Me.Control_informacion8.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_informacion8.Location = New System.Drawing.Point(300, 20)
            Me.Control_informacion8.Name = "Control_informacion8"
            Me.Control_informacion8.Size = New System.Drawing.Size(26, 26)
            Me.Control_informacion8.TabIndex = 132
            Me.pnl_HE_Seccion4_3.Controls.Add(Me.TPanel_imposibilidad_contribucion_solar)
            Me.pnl_HE_Seccion4_3.Controls.Add(Me.Gb_piscina_cubierta)
            Me.pnl_HE_Seccion4_3.Controls.Add(Me.Groupb24)
            Me.pnl_HE_Seccion4_3.Controls.Add(Me.Label339)
            Me.pnl_HE_Seccion4_3.Font = New System.Drawing.Font("Tahoma", 10.0!)
            Me.pnl_HE_Seccion4_3.Location = New System.Drawing.Point(16, 32)
            Me.pnl_HE_Seccion4_3.Name = "pnl_HE_Seccion4_3"
            Me.pnl_HE_Seccion4_3.Size = New System.Drawing.Size(812, 528)
            Me.pnl_HE_Seccion4_3.TabIndex = 477
            Me.pnl_HE_Seccion4_3.Visible = False
            Me.TPanel_imposibilidad_contribucion_solar.Alto_fijo = 156
            Me.TPanel_imposibilidad_contribucion_solar.Ancho_fijo = 768
            Me.TPanel_imposibilidad_contribucion_solar.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.TPanel_imposibilidad_contribucion_solar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.TPanel_imposibilidad_contribucion_solar.Controls.Add(Me.RichTb_justificacion_imposibilidad_contribucion_solar)
            Me.TPanel_imposibilidad_contribucion_solar.Controls.Add(Me.Label329)
            Me.TPanel_imposibilidad_contribucion_solar.DATO10 = Nothing
            Me.TPanel_imposibilidad_contribucion_solar.DATO11 = Nothing
            Me.TPanel_imposibilidad_contribucion_solar.DATO11a = Nothing
            Me.TPanel_imposibilidad_contribucion_solar.DATO12 = Nothing
            Me.TPanel_imposibilidad_contribucion_solar.DATO3 = Nothing
            Me.TPanel_imposibilidad_contribucion_solar.DATO8 = Nothing
            Me.TPanel_imposibilidad_contribucion_solar.DATO9 = Nothing
            Me.TPanel_imposibilidad_contribucion_solar.Location = New System.Drawing.Point(16, 364)
            Me.TPanel_imposibilidad_contribucion_solar.Name = "TPanel_imposibilidad_contribucion_solar"
            Me.TPanel_imposibilidad_contribucion_solar.Size = New System.Drawing.Size(768, 156)
            Me.TPanel_imposibilidad_contribucion_solar.TabIndex = 152
            Me.RichTb_justificacion_imposibilidad_contribucion_solar.AcceptsTab = True
            Me.RichTb_justificacion_imposibilidad_contribucion_solar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.RichTb_justificacion_imposibilidad_contribucion_solar.Location = New System.Drawing.Point(2, 62)
            Me.RichTb_justificacion_imposibilidad_contribucion_solar.Name = "RichTb_justificacion_imposibilidad_contribucion_solar"
            Me.RichTb_justificacion_imposibilidad_contribucion_solar.Size = New System.Drawing.Size(760, 90)
            Me.RichTb_justificacion_imposibilidad_contribucion_solar.TabIndex = 62
            Me.RichTb_justificacion_imposibilidad_contribucion_solar.Text = ""
            Me.Label329.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label329.Location = New System.Drawing.Point(4, 2)
            Me.Label329.Name = "Label329"
            Me.Label329.Size = New System.Drawing.Size(758, 58)
            Me.Label329.TabIndex = 61
            Me.Label329.Text = "Atendiendo al apartado 2.1.12 de la Sección 4 del DB HE ""Cuando por razones arqu" & _
                "itectónicas excepcionales no se pueda dar toda la contribución solar mínima anua" & _
                "l que se indica en las tablas 2.1, 2.2 y 2.3 cumpliendo los requisitos indicados" & _
                " en la tabla 2.4, se justificará esta imposibilidad, analizando las distintas alt" & _
                "ernativas de configuración del edificio y de ubicación de la instalación, debiéndo" & _
                "se optar por aquella solución que de lugar a la contribución solar mínima"". Just" & _
                "ifique la imposibilidad"
            Me.Gb_piscina_cubierta.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Gb_piscina_cubierta.Controls.Add(Me.radio_piscina_cubierta_no)
            Me.Gb_piscina_cubierta.Controls.Add(Me.radio_piscina_cubierta_si)
            Me.Gb_piscina_cubierta.Controls.Add(Me.Control_DB_HE4_contribucion_piscina)
            Me.Gb_piscina_cubierta.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Gb_piscina_cubierta.Location = New System.Drawing.Point(16, 200)
            Me.Gb_piscina_cubierta.Name = "Gb_piscina_cubierta"
            Me.Gb_piscina_cubierta.Size = New System.Drawing.Size(768, 72)
            Me.Gb_piscina_cubierta.TabIndex = 151
            Me.Gb_piscina_cubierta.TabStop = False
            Me.Gb_piscina_cubierta.Text = "¿Existen piscinas cubiertas?"
            Me.radio_piscina_cubierta_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.radio_piscina_cubierta_no.ButtonColor = System.Drawing.SystemColors.Control
            Me.radio_piscina_cubierta_no.Checked = True
            Me.radio_piscina_cubierta_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.radio_piscina_cubierta_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.radio_piscina_cubierta_no.Location = New System.Drawing.Point(26, 46)
            Me.radio_piscina_cubierta_no.Name = "radio_piscina_cubierta_no"
            Me.radio_piscina_cubierta_no.Size = New System.Drawing.Size(246, 20)
            Me.radio_piscina_cubierta_no.TabIndex = 2
            Me.radio_piscina_cubierta_no.TabStop = True
            Me.radio_piscina_cubierta_no.Text = "No"
            Me.radio_piscina_cubierta_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.radio_piscina_cubierta_si.ButtonColor = System.Drawing.SystemColors.Control
            Me.radio_piscina_cubierta_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.radio_piscina_cubierta_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.radio_piscina_cubierta_si.Location = New System.Drawing.Point(26, 22)
            Me.radio_piscina_cubierta_si.Name = "radio_piscina_cubierta_si"
            Me.radio_piscina_cubierta_si.Size = New System.Drawing.Size(246, 20)
            Me.radio_piscina_cubierta_si.TabIndex = 1
            Me.radio_piscina_cubierta_si.Text = "Si"
            Me.Control_DB_HE4_contribucion_piscina.advertencia_contribucion = False
            Me.Control_DB_HE4_contribucion_piscina.BackColor = System.Drawing.Color.White
            Me.Control_DB_HE4_contribucion_piscina.conexionCAT = Nothing
            Me.Control_DB_HE4_contribucion_piscina.conexionP = Nothing
            Me.Control_DB_HE4_contribucion_piscina.Contribucion_proyecto = 0
            Me.Control_DB_HE4_contribucion_piscina.ContribucionMinima = 0
            Me.Control_DB_HE4_contribucion_piscina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Control_DB_HE4_contribucion_piscina.Location = New System.Drawing.Point(28, 76)
            Me.Control_DB_HE4_contribucion_piscina.Name = "Control_DB_HE4_contribucion_piscina"
            Me.Control_DB_HE4_contribucion_piscina.Size = New System.Drawing.Size(714, 70)
            Me.Control_DB_HE4_contribucion_piscina.TabIndex = 0
            Me.Control_DB_HE4_contribucion_piscina.Visible = False
            Me.Control_DB_HE4_contribucion_piscina.ZonaClimatica = Nothing
            Me.Groupb24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Groupb24.Controls.Add(Me.Control_DB_HE4_Contribucion_solar1)
            Me.Groupb24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Groupb24.Location = New System.Drawing.Point(16, 40)
            Me.Groupb24.Name = "Groupb24"
            Me.Groupb24.Size = New System.Drawing.Size(768, 160)
            Me.Groupb24.TabIndex = 150
            Me.Groupb24.TabStop = False
            Me.Groupb24.Text = "Contribución solar"
            Me.Control_DB_HE4_Contribucion_solar1.advertencia_contribucion = False
            Me.Control_DB_HE4_Contribucion_solar1.BackColor = System.Drawing.Color.White
            Me.Control_DB_HE4_Contribucion_solar1.conexionCAT = Nothing
            Me.Control_DB_HE4_Contribucion_solar1.conexionP = Nothing
            Me.Control_DB_HE4_Contribucion_solar1.Contribucion_proyecto = 0
            Me.Control_DB_HE4_Contribucion_solar1.ContribucionMinima = 0
            Me.Control_DB_HE4_Contribucion_solar1.demanda = 0
            Me.Control_DB_HE4_Contribucion_solar1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Control_DB_HE4_Contribucion_solar1.fuente_energetica = Nothing
            Me.Control_DB_HE4_Contribucion_solar1.Location = New System.Drawing.Point(8, 24)
            Me.Control_DB_HE4_Contribucion_solar1.Name = "Control_DB_HE4_Contribucion_solar1"
            Me.Control_DB_HE4_Contribucion_solar1.Size = New System.Drawing.Size(752, 132)
            Me.Control_DB_HE4_Contribucion_solar1.TabIndex = 0
            Me.Control_DB_HE4_Contribucion_solar1.ZonaClimatica = Nothing
            Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label339.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label339.Location = New System.Drawing.Point(12, 8)
            Me.Label339.Name = "Label339"
            Me.Label339.Size = New System.Drawing.Size(780, 28)
            Me.Label339.TabIndex = 120
            Me.Label339.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria"
            Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.pnl_HE_Seccion4_2.Controls.Add(Me.Panel_indicar_temperatura_demanda)
            Me.pnl_HE_Seccion4_2.Controls.Add(Me.Label314)
            Me.pnl_HE_Seccion4_2.Controls.Add(Me.Panel_calculo_criterios_demanda)
            Me.pnl_HE_Seccion4_2.Font = New System.Drawing.Font("Tahoma", 10.0!)
            Me.pnl_HE_Seccion4_2.Location = New System.Drawing.Point(16, 32)
            Me.pnl_HE_Seccion4_2.Name = "pnl_HE_Seccion4_2"
            Me.pnl_HE_Seccion4_2.Size = New System.Drawing.Size(816, 520)
            Me.pnl_HE_Seccion4_2.TabIndex = 475
            Me.pnl_HE_Seccion4_2.Visible = False
            Me.Panel_indicar_temperatura_demanda.Controls.Add(Me.lb_indicar_temperatura_demanda)
            Me.Panel_indicar_temperatura_demanda.Location = New System.Drawing.Point(120, 184)
            Me.Panel_indicar_temperatura_demanda.Name = "Panel_indicar_temperatura_demanda"
            Me.Panel_indicar_temperatura_demanda.Size = New System.Drawing.Size(564, 100)
            Me.Panel_indicar_temperatura_demanda.TabIndex = 144
            Me.lb_indicar_temperatura_demanda.Cursor = System.Windows.Forms.Cursors.Hand
            Me.lb_indicar_temperatura_demanda.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lb_indicar_temperatura_demanda.Location = New System.Drawing.Point(28, 40)
            Me.lb_indicar_temperatura_demanda.Name = "lb_indicar_temperatura_demanda"
            Me.lb_indicar_temperatura_demanda.Size = New System.Drawing.Size(528, 28)
            Me.lb_indicar_temperatura_demanda.TabIndex = 52
            Me.lb_indicar_temperatura_demanda.Text = "Para el cálculo de la demanda deberá indicar  la temperatura de referencia "
            Me.Label314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label314.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label314.Location = New System.Drawing.Point(12, 8)
            Me.Label314.Name = "Label314"
            Me.Label314.Size = New System.Drawing.Size(780, 28)
            Me.Label314.TabIndex = 120
            Me.Label314.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria"
            Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.Panel_calculo_criterios_demanda.Controls.Add(Me.Label325)
            Me.Panel_calculo_criterios_demanda.Controls.Add(Me.Control_informacion1)
            Me.Panel_calculo_criterios_demanda.Controls.Add(Me.Label308)
            Me.Panel_calculo_criterios_demanda.Controls.Add(Me.tb_total_demanda_60_grados)
            Me.Panel_calculo_criterios_demanda.Controls.Add(Me.Panel_DB_HE4_criterios_60_grados)
            Me.Panel_calculo_criterios_demanda.Controls.Add(Me.Panel_DB_HE4_criterios_diferencia_60_grados)
            Me.Panel_calculo_criterios_demanda.Location = New System.Drawing.Point(4, 44)
            Me.Panel_calculo_criterios_demanda.Name = "Panel_calculo_criterios_demanda"
            Me.Panel_calculo_criterios_demanda.Size = New System.Drawing.Size(808, 412)
            Me.Panel_calculo_criterios_demanda.TabIndex = 143
            Me.Panel_calculo_criterios_demanda.Visible = False
            Me.Label325.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label325.Location = New System.Drawing.Point(16, 16)
            Me.Label325.Name = "Label325"
            Me.Label325.Size = New System.Drawing.Size(424, 20)
            Me.Label325.TabIndex = 51
            Me.Label325.Text = "Cálculo de la demanda"
            Me.Control_informacion1.BackColor = System.Drawing.Color.White
            Me.Control_informacion1.CorDeFondo = System.Drawing.Color.White
            Me.Control_informacion1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_informacion1.Location = New System.Drawing.Point(480, 0)
            Me.Control_informacion1.Name = "Control_informacion1"
            Me.Control_informacion1.Size = New System.Drawing.Size(26, 26)
            Me.Control_informacion1.TabIndex = 131
            Me.Label308.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label308.Location = New System.Drawing.Point(468, 368)
            Me.Label308.Name = "Label308"
            Me.Label308.Size = New System.Drawing.Size(140, 20)
            Me.Label308.TabIndex = 140
            Me.Label308.Text = "Total demanda:"
            Me.tb_total_demanda_60_grados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.tb_total_demanda_60_grados.Location = New System.Drawing.Point(632, 364)
            Me.tb_total_demanda_60_grados.Name = "tb_total_demanda_60_grados"
            Me.tb_total_demanda_60_grados.Size = New System.Drawing.Size(104, 24)
            Me.tb_total_demanda_60_grados.TabIndex = 141
            Me.tb_total_demanda_60_grados.Text = "0"
            Me.tb_total_demanda_60_grados.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.Panel_DB_HE4_criterios_60_grados.Controls.Add(Me.Control_DH_HE4_criterios_demanda_60_grados1)
            Me.Panel_DB_HE4_criterios_60_grados.Location = New System.Drawing.Point(8, 44)
            Me.Panel_DB_HE4_criterios_60_grados.Name = "Panel_DB_HE4_criterios_60_grados"
            Me.Panel_DB_HE4_criterios_60_grados.Size = New System.Drawing.Size(788, 300)
            Me.Panel_DB_HE4_criterios_60_grados.TabIndex = 139
            Me.Panel_DB_HE4_criterios_60_grados.Visible = False
            Me.Control_DH_HE4_criterios_demanda_60_grados1.BackColor = System.Drawing.Color.White
            Me.Control_DH_HE4_criterios_demanda_60_grados1.conexion_CAT = Nothing
            Me.Control_DH_HE4_criterios_demanda_60_grados1.Criterios = Nothing
            Me.Control_DH_HE4_criterios_demanda_60_grados1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Control_DH_HE4_criterios_demanda_60_grados1.Location = New System.Drawing.Point(4, 8)
            Me.Control_DH_HE4_criterios_demanda_60_grados1.Name = "Control_DH_HE4_criterios_demanda_60_grados1"
            Me.Control_DH_HE4_criterios_demanda_60_grados1.Size = New System.Drawing.Size(776, 256)
            Me.Control_DH_HE4_criterios_demanda_60_grados1.TabIndex = 138
            Me.Control_DH_HE4_criterios_demanda_60_grados1.TotalDemanda = 0
            Me.Panel_DB_HE4_criterios_diferencia_60_grados.Controls.Add(Me.Control_DB_HE4_criterios_demanda_diferente60_grados1)
            Me.Panel_DB_HE4_criterios_diferencia_60_grados.Location = New System.Drawing.Point(0, 32)
            Me.Panel_DB_HE4_criterios_diferencia_60_grados.Name = "Panel_DB_HE4_criterios_diferencia_60_grados"
            Me.Panel_DB_HE4_criterios_diferencia_60_grados.Size = New System.Drawing.Size(800, 316)
            Me.Panel_DB_HE4_criterios_diferencia_60_grados.TabIndex = 142
            Me.Panel_DB_HE4_criterios_diferencia_60_grados.Visible = False
            Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.BackColor = System.Drawing.Color.White
            Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.conexion_CAT = Nothing
            Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.Criterios = Nothing
            Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.Location = New System.Drawing.Point(4, 8)
            Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.Name = "Control_DB_HE4_criterios_demanda_diferente60_grados1"
            Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.Size = New System.Drawing.Size(798, 268)
            Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.TabIndex = 0
            Me.Control_DB_HE4_criterios_demanda_diferente60_grados1.TotalDemanda = 0
            Me.pnl_HE_Seccion4_1.Controls.Add(Me.Tpanel_contribucion_solar_minima_si)
            Me.pnl_HE_Seccion4_1.Controls.Add(Me.Label384)
            Me.pnl_HE_Seccion4_1.Controls.Add(Me.Label389)
            Me.pnl_HE_Seccion4_1.Controls.Add(Me.Control_informacion2)
            Me.pnl_HE_Seccion4_1.Controls.Add(Me.TransPanel10)
            Me.pnl_HE_Seccion4_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
            Me.pnl_HE_Seccion4_1.Location = New System.Drawing.Point(16, 32)
            Me.pnl_HE_Seccion4_1.Name = "pnl_HE_Seccion4_1"
            Me.pnl_HE_Seccion4_1.Size = New System.Drawing.Size(808, 520)
            Me.pnl_HE_Seccion4_1.TabIndex = 474
            Me.pnl_HE_Seccion4_1.Visible = False
            Me.Tpanel_contribucion_solar_minima_si.Alto_fijo = 88
            Me.Tpanel_contribucion_solar_minima_si.Ancho_fijo = 472
            Me.Tpanel_contribucion_solar_minima_si.BackColor = System.Drawing.Color.White
            Me.Tpanel_contribucion_solar_minima_si.Controls.Add(Me.Label294)
            Me.Tpanel_contribucion_solar_minima_si.Controls.Add(Me.Groupb251)
            Me.Tpanel_contribucion_solar_minima_si.DATO10 = Nothing
            Me.Tpanel_contribucion_solar_minima_si.DATO11 = Nothing
            Me.Tpanel_contribucion_solar_minima_si.DATO11a = Nothing
            Me.Tpanel_contribucion_solar_minima_si.DATO12 = Nothing
            Me.Tpanel_contribucion_solar_minima_si.DATO3 = Nothing
            Me.Tpanel_contribucion_solar_minima_si.DATO8 = Nothing
            Me.Tpanel_contribucion_solar_minima_si.DATO9 = Nothing
            Me.Tpanel_contribucion_solar_minima_si.Location = New System.Drawing.Point(16, 144)
            Me.Tpanel_contribucion_solar_minima_si.Name = "Tpanel_contribucion_solar_minima_si"
            Me.Tpanel_contribucion_solar_minima_si.Size = New System.Drawing.Size(472, 88)
            Me.Tpanel_contribucion_solar_minima_si.TabIndex = 132
            Me.Label294.Location = New System.Drawing.Point(8, 8)
            Me.Label294.Name = "Label294"
            Me.Label294.Size = New System.Drawing.Size(384, 20)
            Me.Label294.TabIndex = 61
            Me.Label294.Text = "¿ Cuál es la temperatura de referencia del agua demandada ?"
            Me.Groupb251.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Groupb251.Controls.Add(Me.ccf_db_HE4_criterios_demanda)
            Me.Groupb251.Location = New System.Drawing.Point(0, 8)
            Me.Groupb251.Name = "Groupb251"
            Me.Groupb251.Size = New System.Drawing.Size(464, 72)
            Me.Groupb251.TabIndex = 64
            Me.Groupb251.TabStop = False
            Me.Groupb251.Text = Nothing
            Me.ccf_db_HE4_criterios_demanda.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.ccf_db_HE4_criterios_demanda.ButtonColor = System.Drawing.SystemColors.Control
            Me.ccf_db_HE4_criterios_demanda.Items.AddRange(New Object() {"60 ºC", "Diferente a  60 ºC"})
            Me.ccf_db_HE4_criterios_demanda.Location = New System.Drawing.Point(16, 32)
            Me.ccf_db_HE4_criterios_demanda.Name = "ccf_db_HE4_criterios_demanda"
            Me.ccf_db_HE4_criterios_demanda.Size = New System.Drawing.Size(168, 24)
            Me.ccf_db_HE4_criterios_demanda.TabIndex = 63
            Me.Label384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label384.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label384.Location = New System.Drawing.Point(12, 8)
            Me.Label384.Name = "Label384"
            Me.Label384.Size = New System.Drawing.Size(780, 28)
            Me.Label384.TabIndex = 120
            Me.Label384.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria"
            Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.Label389.Location = New System.Drawing.Point(16, 44)
            Me.Label389.Name = "Label389"
            Me.Label389.Size = New System.Drawing.Size(424, 36)
            Me.Label389.TabIndex = 51
            Me.Label389.Text = "¿Es de aplicación exigencia de contribución solar mínima de agua caliente sanitari" & _
                "a ?"
            Me.Control_informacion2.BackColor = System.Drawing.Color.White
            Me.Control_informacion2.CorDeFondo = System.Drawing.Color.White
            Me.Control_informacion2.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_informacion2.Location = New System.Drawing.Point(452, 40)
            Me.Control_informacion2.Name = "Control_informacion2"
            Me.Control_informacion2.Size = New System.Drawing.Size(26, 26)
            Me.Control_informacion2.TabIndex = 131
            Me.TransPanel10.Controls.Add(Me.Groupb250)
            Me.TransPanel10.DATO10 = Nothing
            Me.TransPanel10.DATO11 = Nothing
            Me.TransPanel10.DATO11a = Nothing
            Me.TransPanel10.DATO12 = Nothing
            Me.TransPanel10.DATO3 = Nothing
            Me.TransPanel10.DATO8 = Nothing
            Me.TransPanel10.DATO9 = Nothing
            Me.TransPanel10.Location = New System.Drawing.Point(16, 64)
            Me.TransPanel10.Name = "TransPanel10"
            Me.TransPanel10.Size = New System.Drawing.Size(472, 72)
            Me.TransPanel10.TabIndex = 121
            Me.Groupb250.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Groupb250.Controls.Add(Me.radio_contribucion_solar_minima_si)
            Me.Groupb250.Controls.Add(Me.radio_contribucion_solar_minima_no)
            Me.Groupb250.Location = New System.Drawing.Point(0, 8)
            Me.Groupb250.Name = "Groupb250"
            Me.Groupb250.Size = New System.Drawing.Size(464, 64)
            Me.Groupb250.TabIndex = 133
            Me.Groupb250.TabStop = False

    End Sub

End Class
