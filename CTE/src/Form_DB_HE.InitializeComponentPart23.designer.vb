Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()

        Me.Label535.Size = New System.Drawing.Size(388, 48)
        Me.Label535.TabIndex = 51
        Me.Label535.Text = "¿La conexión de los acumuladores permitirá la desconexión individual de los mism" & _
            "os sin interrumpir el funcionamiento de la instalación?"
        Me.Control_radio_flat77.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat77.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat77.Location = New System.Drawing.Point(12, 76)
        Me.Control_radio_flat77.Name = "Control_radio_flat77"
        Me.Control_radio_flat77.sAdvertencia = "Control_advertencia36"
        Me.Control_radio_flat77.Size = New System.Drawing.Size(156, 20)
        Me.Control_radio_flat77.TabIndex = 0
        Me.Control_radio_flat77.Tag = "2"
        Me.Control_radio_flat77.Text = "No"
        Me.Groupb192.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb192.Controls.Add(Me.Control_radio_flat153)
        Me.Groupb192.Controls.Add(Me.radio_sistema_acumulacion_solar_15_si)
        Me.Groupb192.Controls.Add(Me.Label536)
        Me.Groupb192.Location = New System.Drawing.Point(12, 124)
        Me.Groupb192.Name = "Groupb192"
        Me.Groupb192.Size = New System.Drawing.Size(400, 104)
        Me.Groupb192.TabIndex = 171
        Me.Groupb192.TabStop = False
        Me.Groupb192.Text = Nothing
        Me.Control_radio_flat153.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat153.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat153.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat153.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat153.Location = New System.Drawing.Point(8, 76)
        Me.Control_radio_flat153.Name = "Control_radio_flat153"
        Me.Control_radio_flat153.Size = New System.Drawing.Size(160, 20)
        Me.Control_radio_flat153.TabIndex = 0
        Me.Control_radio_flat153.Tag = "2"
        Me.Control_radio_flat153.Text = "No"
        Me.radio_sistema_acumulacion_solar_15_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_15_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_15_si.Checked = True
        Me.radio_sistema_acumulacion_solar_15_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_15_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_15_si.Location = New System.Drawing.Point(8, 56)
        Me.radio_sistema_acumulacion_solar_15_si.Name = "radio_sistema_acumulacion_solar_15_si"
        Me.radio_sistema_acumulacion_solar_15_si.Size = New System.Drawing.Size(160, 20)
        Me.radio_sistema_acumulacion_solar_15_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_15_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_15_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_15_si.Text = "Si"
        Me.Label536.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.Location = New System.Drawing.Point(4, 12)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(392, 52)
        Me.Label536.TabIndex = 51
        Me.Label536.Text = "¿Existen casos debidamente justificados en los que sea necesario instalar depósit" & _
            "os horizontales con las tomas de agua caliente y fría situadas en extremos diago" & _
            "nalmente opuestos?"
        Me.Groupb191.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb191.Controls.Add(Me.Control_advertencia35)
        Me.Groupb191.Controls.Add(Me.radio_sistema_acumulacion_solar_14_si)
        Me.Groupb191.Controls.Add(Me.Label543)
        Me.Groupb191.Controls.Add(Me.Control_radio_flat157)
        Me.Groupb191.Location = New System.Drawing.Point(12, 20)
        Me.Groupb191.Name = "Groupb191"
        Me.Groupb191.Size = New System.Drawing.Size(400, 96)
        Me.Groupb191.TabIndex = 170
        Me.Groupb191.TabStop = False
        Me.Groupb191.Text = Nothing
        Me.Control_advertencia35.BackColor = System.Drawing.Color.White
        Me.Control_advertencia35.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia35.Location = New System.Drawing.Point(364, 60)
        Me.Control_advertencia35.mensaxe = "La extracción de agua caliente del acumulador debe realizarse por la parte superi" & _
            "or (apartado 3.3.3.2.1.d - HE4)"
        Me.Control_advertencia35.Name = "Control_advertencia35"
        Me.Control_advertencia35.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia35.TabIndex = 159
        Me.Control_advertencia35.Visible = False
        Me.radio_sistema_acumulacion_solar_14_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_14_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_14_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_14_si.Checked = True
        Me.radio_sistema_acumulacion_solar_14_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_14_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_14_si.Location = New System.Drawing.Point(20, 48)
        Me.radio_sistema_acumulacion_solar_14_si.Name = "radio_sistema_acumulacion_solar_14_si"
        Me.radio_sistema_acumulacion_solar_14_si.Size = New System.Drawing.Size(144, 20)
        Me.radio_sistema_acumulacion_solar_14_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_14_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_14_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_14_si.Text = "Si"
        Me.Label543.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.Location = New System.Drawing.Point(16, 12)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(372, 32)
        Me.Label543.TabIndex = 51
        Me.Label543.Text = "¿La extracción de agua caliente del acumulador se realizará por la parte superior" & _
            "?"
        Me.Control_radio_flat157.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat157.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat157.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat157.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat157.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat157.Location = New System.Drawing.Point(20, 68)
        Me.Control_radio_flat157.Name = "Control_radio_flat157"
        Me.Control_radio_flat157.sAdvertencia = "Control_advertencia35"
        Me.Control_radio_flat157.Size = New System.Drawing.Size(144, 20)
        Me.Control_radio_flat157.TabIndex = 0
        Me.Control_radio_flat157.Tag = "2"
        Me.Control_radio_flat157.Text = "No"
        Me.TransPanel92.Alto_fijo = 88
        Me.TransPanel92.Ancho_fijo = 352
        Me.TransPanel92.Controls.Add(Me.Groupb195)
        Me.TransPanel92.DATO10 = Nothing
        Me.TransPanel92.DATO11 = Nothing
        Me.TransPanel92.DATO11a = Nothing
        Me.TransPanel92.DATO12 = Nothing
        Me.TransPanel92.DATO3 = Nothing
        Me.TransPanel92.DATO8 = Nothing
        Me.TransPanel92.DATO9 = Nothing
        Me.TransPanel92.Location = New System.Drawing.Point(420, 352)
        Me.TransPanel92.Name = "TransPanel92"
        Me.TransPanel92.Size = New System.Drawing.Size(352, 88)
        Me.TransPanel92.TabIndex = 169
        Me.Groupb195.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb195.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb195.Controls.Add(Me.Control_advertencia37)
        Me.Groupb195.Controls.Add(Me.Label544)
        Me.Groupb195.Controls.Add(Me.radio_sistema_acumulacion_solar_18_no)
        Me.Groupb195.Controls.Add(Me.radio_sistema_acumulacion_solar_18_si)
        Me.Groupb195.Location = New System.Drawing.Point(0, -8)
        Me.Groupb195.Name = "Groupb195"
        Me.Groupb195.Size = New System.Drawing.Size(348, 92)
        Me.Groupb195.TabIndex = 174
        Me.Groupb195.TabStop = False
        Me.Groupb195.Text = Nothing
        Me.Control_advertencia37.BackColor = System.Drawing.Color.White
        Me.Control_advertencia37.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia37.Location = New System.Drawing.Point(312, 60)
        Me.Control_advertencia37.mensaxe = "No se permite la conexión de un sistema de generación auxiliar en el acumulador s" & _
            "olar, ya que esto puede suponer una disminución de las posibilidades de la insta" & _
            "lación solar para proporcionar las prestaciones energéticas que se pretenden obt" & _
            "ener con este tipo de instalaciones.Para los equipos de instalaciones solares qu" & _
            "e vengan preparados de fábrica para albergar un sistema auxiliar eléctrico, se d" & _
            "eberá anular esta posibilidad de forma permanente, mediante sellado irreversible" & _
            " u otro medio. (apartado 3.3.3.2.4 - HE4)"
        Me.Control_advertencia37.Name = "Control_advertencia37"
        Me.Control_advertencia37.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia37.TabIndex = 161
        Me.Control_advertencia37.Visible = False
        Me.Label544.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.Location = New System.Drawing.Point(4, 12)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(324, 32)
        Me.Label544.TabIndex = 51
        Me.Label544.Text = "¿Se anula esta posibilidad de forma permanente, mediante sellado irreversible u o" & _
            "tro medio?"
        Me.radio_sistema_acumulacion_solar_18_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_18_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_18_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_18_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_18_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_18_no.Location = New System.Drawing.Point(16, 68)
        Me.radio_sistema_acumulacion_solar_18_no.Name = "radio_sistema_acumulacion_solar_18_no"
        Me.radio_sistema_acumulacion_solar_18_no.sAdvertencia = "Control_advertencia37"
        Me.radio_sistema_acumulacion_solar_18_no.Size = New System.Drawing.Size(108, 20)
        Me.radio_sistema_acumulacion_solar_18_no.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_18_no.Tag = "2"
        Me.radio_sistema_acumulacion_solar_18_no.Text = "No"
        Me.radio_sistema_acumulacion_solar_18_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_18_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_18_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_18_si.Checked = True
        Me.radio_sistema_acumulacion_solar_18_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_18_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_18_si.Location = New System.Drawing.Point(16, 48)
        Me.radio_sistema_acumulacion_solar_18_si.Name = "radio_sistema_acumulacion_solar_18_si"
        Me.radio_sistema_acumulacion_solar_18_si.Size = New System.Drawing.Size(108, 20)
        Me.radio_sistema_acumulacion_solar_18_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_18_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_18_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_18_si.Text = "Si"
        Me.pnl_HE_Seccion4_19.Controls.Add(Me.Label537)
        Me.pnl_HE_Seccion4_19.Controls.Add(Me.Groupb35)
        Me.pnl_HE_Seccion4_19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_19.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_19.Name = "pnl_HE_Seccion4_19"
        Me.pnl_HE_Seccion4_19.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_19.TabIndex = 489
        Me.pnl_HE_Seccion4_19.Visible = False
        Me.Label537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label537.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.Location = New System.Drawing.Point(13, 8)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(780, 28)
        Me.Label537.TabIndex = 173
        Me.Label537.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Sistema de a" & _
            "cumulación solar"
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb35.Controls.Add(Me.Groupb199)
        Me.Groupb35.Controls.Add(Me.Groupb198)
        Me.Groupb35.Controls.Add(Me.Groupb197)
        Me.Groupb35.Controls.Add(Me.Groupb196)
        Me.Groupb35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb35.Location = New System.Drawing.Point(13, 40)
        Me.Groupb35.Name = "Groupb35"
        Me.Groupb35.Size = New System.Drawing.Size(782, 472)
        Me.Groupb35.TabIndex = 172
        Me.Groupb35.TabStop = False
        Me.Groupb35.Text = "Situación de las conexiones"
        Me.Groupb199.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb199.Controls.Add(Me.Control_advertencia34)
        Me.Groupb199.Controls.Add(Me.Label542)
        Me.Groupb199.Controls.Add(Me.Control_radio_flat149)
        Me.Groupb199.Controls.Add(Me.radio_sistema_acumulacion_solar_13_si)
        Me.Groupb199.Location = New System.Drawing.Point(12, 352)
        Me.Groupb199.Name = "Groupb199"
        Me.Groupb199.Size = New System.Drawing.Size(412, 92)
        Me.Groupb199.TabIndex = 172
        Me.Groupb199.TabStop = False
        Me.Groupb199.Text = Nothing
        Me.Control_advertencia34.BackColor = System.Drawing.Color.White
        Me.Control_advertencia34.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia34.Location = New System.Drawing.Point(374, 58)
        Me.Control_advertencia34.mensaxe = "La conexión debe situarse en la parte inferior (apartado 3.3.3.2.1.c - HE4)"
        Me.Control_advertencia34.Name = "Control_advertencia34"
        Me.Control_advertencia34.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia34.TabIndex = 158
        Me.Control_advertencia34.Visible = False
        Me.Label542.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.Location = New System.Drawing.Point(4, 12)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(388, 36)
        Me.Label542.TabIndex = 51
        Me.Label542.Text = "¿La conexión de retorno de consumo al acumulador y agua fría de red se realizarán" & _
            " por la parte inferior?"
        Me.Control_radio_flat149.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat149.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat149.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat149.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat149.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat149.Location = New System.Drawing.Point(14, 66)
        Me.Control_radio_flat149.Name = "Control_radio_flat149"
        Me.Control_radio_flat149.sAdvertencia = "Control_advertencia34"
        Me.Control_radio_flat149.Size = New System.Drawing.Size(168, 20)
        Me.Control_radio_flat149.TabIndex = 0
        Me.Control_radio_flat149.Tag = "2"
        Me.Control_radio_flat149.Text = "No"
        Me.radio_sistema_acumulacion_solar_13_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_13_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_13_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_13_si.Checked = True
        Me.radio_sistema_acumulacion_solar_13_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_13_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_13_si.Location = New System.Drawing.Point(14, 48)
        Me.radio_sistema_acumulacion_solar_13_si.Name = "radio_sistema_acumulacion_solar_13_si"
        Me.radio_sistema_acumulacion_solar_13_si.Size = New System.Drawing.Size(168, 20)
        Me.radio_sistema_acumulacion_solar_13_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_13_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_13_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_13_si.Text = "Si"
        Me.Groupb198.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb198.Controls.Add(Me.Control_advertencia33)
        Me.Groupb198.Controls.Add(Me.Control_radio_flat85)
        Me.Groupb198.Controls.Add(Me.radio_sistema_acumulacion_solar_12_si)
        Me.Groupb198.Controls.Add(Me.Label540)
        Me.Groupb198.Location = New System.Drawing.Point(12, 236)
        Me.Groupb198.Name = "Groupb198"
        Me.Groupb198.Size = New System.Drawing.Size(412, 112)
        Me.Groupb198.TabIndex = 171
        Me.Groupb198.TabStop = False
        Me.Groupb198.Text = Nothing
        Me.Control_advertencia33.BackColor = System.Drawing.Color.White
        Me.Control_advertencia33.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia33.Location = New System.Drawing.Point(374, 80)
        Me.Control_advertencia33.mensaxe = "La conexión debe situarse en la parte inferior del acumulador (apartado 3.3.3.2.1" & _
            ".b - HE4)"
        Me.Control_advertencia33.Name = "Control_advertencia33"
        Me.Control_advertencia33.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia33.TabIndex = 157
        Me.Control_advertencia33.Visible = False
        Me.Control_radio_flat85.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat85.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat85.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat85.Location = New System.Drawing.Point(14, 84)
        Me.Control_radio_flat85.Name = "Control_radio_flat85"
        Me.Control_radio_flat85.sAdvertencia = "Control_advertencia33"
        Me.Control_radio_flat85.Size = New System.Drawing.Size(144, 20)
        Me.Control_radio_flat85.TabIndex = 0
        Me.Control_radio_flat85.Tag = "2"
        Me.Control_radio_flat85.Text = "No"
        Me.radio_sistema_acumulacion_solar_12_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_12_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_12_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_12_si.Checked = True
        Me.radio_sistema_acumulacion_solar_12_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_12_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_12_si.Location = New System.Drawing.Point(14, 68)
        Me.radio_sistema_acumulacion_solar_12_si.Name = "radio_sistema_acumulacion_solar_12_si"
        Me.radio_sistema_acumulacion_solar_12_si.Size = New System.Drawing.Size(144, 20)
        Me.radio_sistema_acumulacion_solar_12_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_12_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_12_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_12_si.Text = "Si"
        Me.Label540.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.Location = New System.Drawing.Point(4, 12)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(388, 48)
        Me.Label540.TabIndex = 51
        Me.Label540.Text = "¿La conexión de salida de agua fría del acumulador hacia el intercambiador o los " & _
            "captadores se realizará por la parte inferior de éste?"
        Me.Groupb197.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb197.Controls.Add(Me.radio_sistema_acumulacion_solar_11_si)
        Me.Groupb197.Controls.Add(Me.Label539)
        Me.Groupb197.Controls.Add(Me.Control_radio_flat81)
        Me.Groupb197.Location = New System.Drawing.Point(12, 120)
        Me.Groupb197.Name = "Groupb197"
        Me.Groupb197.Size = New System.Drawing.Size(412, 116)
        Me.Groupb197.TabIndex = 170
        Me.Groupb197.TabStop = False
        Me.Groupb197.Text = Nothing
        Me.radio_sistema_acumulacion_solar_11_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_11_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_11_si.Checked = True
        Me.radio_sistema_acumulacion_solar_11_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_11_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_11_si.Location = New System.Drawing.Point(16, 74)
        Me.radio_sistema_acumulacion_solar_11_si.Name = "radio_sistema_acumulacion_solar_11_si"
        Me.radio_sistema_acumulacion_solar_11_si.Size = New System.Drawing.Size(152, 20)
        Me.radio_sistema_acumulacion_solar_11_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_11_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_11_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_11_si.Text = "Si"
        Me.Label539.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.Location = New System.Drawing.Point(4, 12)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(404, 64)
        Me.Label539.TabIndex = 51
        Me.Label539.Text = "¿La conexión de entrada de agua caliente procedente del intercambiador o de los c" & _
            "aptadores al interacumulador se realizará a una altura comprendida entre el 50%" & _
            " y el 75% de la altura total del mismo?(es aconsejable)"
        Me.Control_radio_flat81.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat81.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat81.Location = New System.Drawing.Point(16, 90)
        Me.Control_radio_flat81.Name = "Control_radio_flat81"
        Me.Control_radio_flat81.Size = New System.Drawing.Size(152, 20)
        Me.Control_radio_flat81.TabIndex = 0
        Me.Control_radio_flat81.Tag = "2"
        Me.Control_radio_flat81.Text = "No"
        Me.Groupb196.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb196.Controls.Add(Me.Control_advertencia32)
        Me.Groupb196.Controls.Add(Me.Control_radio_flat79)
        Me.Groupb196.Controls.Add(Me.radio_sistema_acumulacion_solar_10_si)
        Me.Groupb196.Controls.Add(Me.Label538)
        Me.Groupb196.Location = New System.Drawing.Point(12, 20)
        Me.Groupb196.Name = "Groupb196"
        Me.Groupb196.Size = New System.Drawing.Size(412, 100)
        Me.Groupb196.TabIndex = 169
        Me.Groupb196.TabStop = False
        Me.Groupb196.Text = Nothing
        Me.Control_advertencia32.BackColor = System.Drawing.Color.White
        Me.Control_advertencia32.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia32.Location = New System.Drawing.Point(376, 66)
        Me.Control_advertencia32.mensaxe = "Deben situarse las conexiones (apartado 3.3.3.2.1 - HE4)"
        Me.Control_advertencia32.Name = "Control_advertencia32"
        Me.Control_advertencia32.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia32.TabIndex = 156
        Me.Control_advertencia32.Visible = False
        Me.Control_radio_flat79.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat79.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat79.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat79.Location = New System.Drawing.Point(16, 68)
        Me.Control_radio_flat79.Name = "Control_radio_flat79"
        Me.Control_radio_flat79.sAdvertencia = "Control_advertencia32"
        Me.Control_radio_flat79.Size = New System.Drawing.Size(136, 20)
        Me.Control_radio_flat79.TabIndex = 0
        Me.Control_radio_flat79.Tag = "2"
        Me.Control_radio_flat79.Text = "No"
        Me.radio_sistema_acumulacion_solar_10_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_10_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_10_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_10_si.Checked = True
        Me.radio_sistema_acumulacion_solar_10_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_10_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_10_si.Location = New System.Drawing.Point(16, 50)
        Me.radio_sistema_acumulacion_solar_10_si.Name = "radio_sistema_acumulacion_solar_10_si"
        Me.radio_sistema_acumulacion_solar_10_si.Size = New System.Drawing.Size(136, 20)
        Me.radio_sistema_acumulacion_solar_10_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_10_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_10_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_10_si.Text = "Si"
        Me.Label538.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label538.Location = New System.Drawing.Point(6, 14)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(372, 32)
        Me.Label538.TabIndex = 51
        Me.Label538.Text = "¿Las conexiones de entrada y salida se situarán de forma que se eviten caminos pr" & _
            "eferentes de circulación del fluido?"
        Me.pnl_HE_Seccion4_18.Controls.Add(Me.Label541)
        Me.pnl_HE_Seccion4_18.Controls.Add(Me.Groupb32)
        Me.pnl_HE_Seccion4_18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_18.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_18.Name = "pnl_HE_Seccion4_18"
        Me.pnl_HE_Seccion4_18.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_18.TabIndex = 490
        Me.pnl_HE_Seccion4_18.Visible = False
        Me.Label541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label541.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.Location = New System.Drawing.Point(14, 4)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(780, 28)
        Me.Label541.TabIndex = 171
        Me.Label541.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Sistema de a" & _
            "cumulación solar"
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb32.Controls.Add(Me.TransPanel89)
        Me.Groupb32.Controls.Add(Me.TransPanel90)
        Me.Groupb32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb32.Location = New System.Drawing.Point(14, 56)
        Me.Groupb32.Name = "Groupb32"
        Me.Groupb32.Size = New System.Drawing.Size(782, 236)
        Me.Groupb32.TabIndex = 170
        Me.Groupb32.TabStop = False
        Me.Groupb32.Text = "Sistema de acumulación solar"
        Me.TransPanel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel89.Controls.Add(Me.Control_radio_flat151)
        Me.TransPanel89.Controls.Add(Me.radio_sistema_acumulacion_solar_7_si)
        Me.TransPanel89.Controls.Add(Me.Label590)
        Me.TransPanel89.DATO10 = Nothing
        Me.TransPanel89.DATO11 = Nothing
        Me.TransPanel89.DATO11a = Nothing
        Me.TransPanel89.DATO12 = Nothing
        Me.TransPanel89.DATO3 = Nothing
        Me.TransPanel89.DATO8 = Nothing
        Me.TransPanel89.DATO9 = Nothing
        Me.TransPanel89.Location = New System.Drawing.Point(8, 16)
        Me.TransPanel89.Name = "TransPanel89"
        Me.TransPanel89.Size = New System.Drawing.Size(412, 204)
        Me.TransPanel89.TabIndex = 165
        Me.Control_radio_flat151.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat151.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat151.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat151.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat151.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat151.Location = New System.Drawing.Point(8, 176)
        Me.Control_radio_flat151.Name = "Control_radio_flat151"
        Me.Control_radio_flat151.Size = New System.Drawing.Size(164, 20)
        Me.Control_radio_flat151.TabIndex = 0
        Me.Control_radio_flat151.Tag = "2"
        Me.Control_radio_flat151.Text = "No"
        Me.radio_sistema_acumulacion_solar_7_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_7_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_7_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_7_si.Checked = True
        Me.radio_sistema_acumulacion_solar_7_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_7_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_7_si.Location = New System.Drawing.Point(8, 152)
        Me.radio_sistema_acumulacion_solar_7_si.Name = "radio_sistema_acumulacion_solar_7_si"
        Me.radio_sistema_acumulacion_solar_7_si.Size = New System.Drawing.Size(164, 20)
        Me.radio_sistema_acumulacion_solar_7_si.sPanel = "TransPanel90"
        Me.radio_sistema_acumulacion_solar_7_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_7_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_7_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_7_si.Text = "Si"
        Me.Label590.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label590.Location = New System.Drawing.Point(4, 4)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(352, 32)
        Me.Label590.TabIndex = 51
        Me.Label590.Text = "¿Existen instalaciones de climatización de piscinas exclusivamente?"
        Me.TransPanel90.Alto_fijo = 204
        Me.TransPanel90.Ancho_fijo = 344
        Me.TransPanel90.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel90.Controls.Add(Me.Groupb34)
        Me.TransPanel90.Controls.Add(Me.Groupb33)
        Me.TransPanel90.DATO10 = Nothing
        Me.TransPanel90.DATO11 = Nothing
        Me.TransPanel90.DATO11a = Nothing
        Me.TransPanel90.DATO12 = Nothing
        Me.TransPanel90.DATO3 = Nothing
        Me.TransPanel90.DATO8 = Nothing
        Me.TransPanel90.DATO9 = Nothing
        Me.TransPanel90.Location = New System.Drawing.Point(432, 16)
        Me.TransPanel90.Name = "TransPanel90"
        Me.TransPanel90.Size = New System.Drawing.Size(344, 204)
        Me.TransPanel90.TabIndex = 168
        Me.Groupb34.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb34.Controls.Add(Me.radio_sistema_acumulacion_solar_9_no)
        Me.Groupb34.Controls.Add(Me.radio_sistema_acumulacion_solar_9_si)
        Me.Groupb34.Controls.Add(Me.Label565)
        Me.Groupb34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb34.Location = New System.Drawing.Point(8, 92)
        Me.Groupb34.Name = "Groupb34"
        Me.Groupb34.Size = New System.Drawing.Size(328, 100)
        Me.Groupb34.TabIndex = 56
        Me.Groupb34.TabStop = False
        Me.Groupb34.Text = Nothing
        Me.radio_sistema_acumulacion_solar_9_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_9_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_9_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_9_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_9_no.Location = New System.Drawing.Point(16, 52)
        Me.radio_sistema_acumulacion_solar_9_no.Name = "radio_sistema_acumulacion_solar_9_no"
        Me.radio_sistema_acumulacion_solar_9_no.Size = New System.Drawing.Size(112, 20)
        Me.radio_sistema_acumulacion_solar_9_no.TabIndex = 52
        Me.radio_sistema_acumulacion_solar_9_no.Tag = "2"
        Me.radio_sistema_acumulacion_solar_9_no.Text = "No"
        Me.radio_sistema_acumulacion_solar_9_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_9_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_9_si.Checked = True
        Me.radio_sistema_acumulacion_solar_9_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_9_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_9_si.Location = New System.Drawing.Point(16, 28)
        Me.radio_sistema_acumulacion_solar_9_si.Name = "radio_sistema_acumulacion_solar_9_si"
        Me.radio_sistema_acumulacion_solar_9_si.Size = New System.Drawing.Size(112, 20)
        Me.radio_sistema_acumulacion_solar_9_si.TabIndex = 53
        Me.radio_sistema_acumulacion_solar_9_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_9_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_9_si.Text = "Si"
        Me.Label565.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label565.Location = New System.Drawing.Point(12, -4)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(288, 40)
        Me.Label565.TabIndex = 172
        Me.Label565.Text = "¿Se utilizará un pequeño almacenamiento de inercia en el primario?"
        Me.Groupb33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb33.Controls.Add(Me.Control_advertencia31)
        Me.Groupb33.Controls.Add(Me.radio_sistema_acumulacion_solar_8_no)
        Me.Groupb33.Controls.Add(Me.radio_sistema_acumulacion_solar_8_si)
        Me.Groupb33.Location = New System.Drawing.Point(8, 8)
        Me.Groupb33.Name = "Groupb33"
        Me.Groupb33.Size = New System.Drawing.Size(328, 80)
        Me.Groupb33.TabIndex = 55
        Me.Groupb33.TabStop = False
        Me.Groupb33.Text = "¿Se usará algún volumen de acumulación?"
        Me.Control_advertencia31.BackColor = System.Drawing.Color.White
        Me.Control_advertencia31.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia31.Location = New System.Drawing.Point(284, 20)
        Me.Control_advertencia31.mensaxe = "En estas instalaciones no se puede usar ningún volumen de acumulación (apartado " & _
            "3.3.3.1.6 - HE4)"
        Me.Control_advertencia31.Name = "Control_advertencia31"
        Me.Control_advertencia31.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia31.TabIndex = 159
        Me.Control_advertencia31.Visible = False
        Me.radio_sistema_acumulacion_solar_8_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_8_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_8_no.Checked = True
        Me.radio_sistema_acumulacion_solar_8_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_8_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_8_no.Location = New System.Drawing.Point(16, 48)
        Me.radio_sistema_acumulacion_solar_8_no.Name = "radio_sistema_acumulacion_solar_8_no"

    End Sub

End Class
