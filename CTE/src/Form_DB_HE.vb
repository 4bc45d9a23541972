Imports OleDb
Imports Acceso_datos
Imports funciones
Imports formularios
Imports forms_comunes
Imports controles

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'TransPanel_sistema_llenado_ninguna_opcion
        '
        Me.TransPanel_sistema_llenado_ninguna_opcion.Size = New System.Drawing.Size(782, 156)
        Me.TransPanel_sistema_llenado_ninguna_opcion.TabIndex = 141
        '
        'Groupb136
        '
        Me.Groupb136.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb136.Controls.Add(Me.Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico)
        Me.Groupb136.Controls.Add(Me.Label754)
        Me.Groupb136.Controls.Add(Me.radio_sistema_llenado_ninguna_no)
        Me.Groupb136.Controls.Add(Me.radio_sistema_llenado_ninguna_si)
        Me.Groupb136.Location = New System.Drawing.Point(0, -8)
        Me.Groupb136.Name = "Groupb136"
        Me.Groupb136.Size = New System.Drawing.Size(400, 160)
        Me.Groupb136.TabIndex = 135
        Me.Groupb136.TabStop = False
        Me.Groupb136.Text = Nothing
        '
        'Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico
        '
        Me.Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico.Location = New System.Drawing.Point(362, 72)
        Me.Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico.Name = "Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico"
        Me.Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_componentes_sistema_llenado_sistema_automatico.TabIndex = 203
        '
        'Label754
        '
        Me.Label754.Location = New System.Drawing.Point(8, 16)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(388, 98)
        Me.Label754.TabIndex = 51
        Me.Label754.Text = "¿Se instalará un sistema de llenado automático con la inclusión de un depósito de" & _
        " recarga u otro dispositivo, de forma que nunca se utilice directamente un fluid" & _
        "o para el circuito primario cuyas características incumplan esta Sección del Cód" & _
        "igo Técnico o con una concentración de anticongelante más baja. ?"
        '
        'radio_sistema_llenado_ninguna_no
        '
        Me.radio_sistema_llenado_ninguna_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_ninguna_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_ninguna_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_ninguna_no.Checked = True
        Me.radio_sistema_llenado_ninguna_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_ninguna_no.Location = New System.Drawing.Point(16, 134)
        Me.radio_sistema_llenado_ninguna_no.Name = "radio_sistema_llenado_ninguna_no"
        Me.radio_sistema_llenado_ninguna_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_ninguna_no.sPanel = "TransPanel_sistema_llenado_ninguna_opcion_manual"
        Me.radio_sistema_llenado_ninguna_no.TabIndex = 0
        Me.radio_sistema_llenado_ninguna_no.TabStop = True
        Me.radio_sistema_llenado_ninguna_no.Tag = "2"
        Me.radio_sistema_llenado_ninguna_no.Text = "No"
        '
        'radio_sistema_llenado_ninguna_si
        '
        Me.radio_sistema_llenado_ninguna_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_ninguna_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_ninguna_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_ninguna_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_ninguna_si.Location = New System.Drawing.Point(16, 118)
        Me.radio_sistema_llenado_ninguna_si.Name = "radio_sistema_llenado_ninguna_si"
        Me.radio_sistema_llenado_ninguna_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_ninguna_si.TabIndex = 1
        Me.radio_sistema_llenado_ninguna_si.Tag = "1"
        Me.radio_sistema_llenado_ninguna_si.Text = "Si"
        '
        'TransPanel_sistema_llenado_ninguna_opcion_manual
        '
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.Alto_fijo = 152
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.Ancho_fijo = 370
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.Controls.Add(Me.Groupb127)
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.DATO10 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.DATO11 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.DATO11a = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.DATO12 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.DATO3 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.DATO8 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.DATO9 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.Location = New System.Drawing.Point(408, 0)
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.Name = "TransPanel_sistema_llenado_ninguna_opcion_manual"
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.Size = New System.Drawing.Size(370, 152)
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.TabIndex = 137
        '
        'Groupb127
        '
        Me.Groupb127.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb127.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb127.Controls.Add(Me.Control_advertencia101)
        Me.Groupb127.Controls.Add(Me.Label743)
        Me.Groupb127.Controls.Add(Me.radio_sistema_llenado_ninguna_no_manual_no)
        Me.Groupb127.Controls.Add(Me.radio_sistema_llenado_ninguna_no_manual_si)
        Me.Groupb127.Location = New System.Drawing.Point(0, -8)
        Me.Groupb127.Name = "Groupb127"
        Me.Groupb127.Size = New System.Drawing.Size(368, 158)
        Me.Groupb127.TabIndex = 135
        Me.Groupb127.TabStop = False
        Me.Groupb127.Text = Nothing
        '
        'Control_advertencia101
        '
        Me.Control_advertencia101.BackColor = System.Drawing.Color.White
        Me.Control_advertencia101.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia101.Location = New System.Drawing.Point(318, 126)
        Me.Control_advertencia101.mensaxe = "Al menos se debe instalar un sistema de llenado  (apartado 3.4.9.1 – HE4)"
        Me.Control_advertencia101.Name = "Control_advertencia101"
        Me.Control_advertencia101.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia101.TabIndex = 207
        Me.Control_advertencia101.Visible = False
        '
        'Label743
        '
        Me.Label743.Location = New System.Drawing.Point(8, 16)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(352, 32)
        Me.Label743.TabIndex = 51
        Me.Label743.Text = "¿Se instalará un sistema de llenado manual que permita llenar el circuito y mante" & _
        "nerlo presurizado?"
        '
        'radio_sistema_llenado_ninguna_no_manual_no
        '
        Me.radio_sistema_llenado_ninguna_no_manual_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_ninguna_no_manual_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_ninguna_no_manual_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_ninguna_no_manual_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_ninguna_no_manual_no.Location = New System.Drawing.Point(16, 130)
        Me.radio_sistema_llenado_ninguna_no_manual_no.Name = "radio_sistema_llenado_ninguna_no_manual_no"
        Me.radio_sistema_llenado_ninguna_no_manual_no.sAdvertencia = "Control_advertencia101"
        Me.radio_sistema_llenado_ninguna_no_manual_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_ninguna_no_manual_no.TabIndex = 0
        Me.radio_sistema_llenado_ninguna_no_manual_no.Tag = "2"
        Me.radio_sistema_llenado_ninguna_no_manual_no.Text = "No"
        '
        'radio_sistema_llenado_ninguna_no_manual_si
        '
        Me.radio_sistema_llenado_ninguna_no_manual_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_ninguna_no_manual_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_ninguna_no_manual_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_ninguna_no_manual_si.Checked = True
        Me.radio_sistema_llenado_ninguna_no_manual_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_ninguna_no_manual_si.Location = New System.Drawing.Point(16, 114)
        Me.radio_sistema_llenado_ninguna_no_manual_si.Name = "radio_sistema_llenado_ninguna_no_manual_si"
        Me.radio_sistema_llenado_ninguna_no_manual_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_ninguna_no_manual_si.TabIndex = 1
        Me.radio_sistema_llenado_ninguna_no_manual_si.TabStop = True
        Me.radio_sistema_llenado_ninguna_no_manual_si.Tag = "1"
        Me.radio_sistema_llenado_ninguna_no_manual_si.Text = "Si"
        '
        'Groupb134
        '
        Me.Groupb134.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb134.Controls.Add(Me.Control_informacion_HE4_componentes_sistema_llenado_ph)
        Me.Groupb134.Controls.Add(Me.Label752)
        Me.Groupb134.Controls.Add(Me.radio_sistema_llenado_pureza_agua_no)
        Me.Groupb134.Controls.Add(Me.radio_sistema_llenado_pureza_agua_si)
        Me.Groupb134.Location = New System.Drawing.Point(20, 144)
        Me.Groupb134.Name = "Groupb134"
        Me.Groupb134.Size = New System.Drawing.Size(400, 108)
        Me.Groupb134.TabIndex = 139
        Me.Groupb134.TabStop = False
        Me.Groupb134.Text = Nothing
        '
        'Control_informacion_HE4_componentes_sistema_llenado_ph
        '
        Me.Control_informacion_HE4_componentes_sistema_llenado_ph.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_sistema_llenado_ph.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_sistema_llenado_ph.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_componentes_sistema_llenado_ph.Location = New System.Drawing.Point(360, 20)
        Me.Control_informacion_HE4_componentes_sistema_llenado_ph.Name = "Control_informacion_HE4_componentes_sistema_llenado_ph"
        Me.Control_informacion_HE4_componentes_sistema_llenado_ph.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_componentes_sistema_llenado_ph.TabIndex = 201
        '
        'Label752
        '
        Me.Label752.Location = New System.Drawing.Point(8, 16)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(342, 48)
        Me.Label752.TabIndex = 51
        Me.Label752.Text = "¿La fuente habitual de suministro de agua incumple las condiciones de pH y pureza" & _
        " requeridas en esta Sección del Código Técnico?"
        '
        'radio_sistema_llenado_pureza_agua_no
        '
        Me.radio_sistema_llenado_pureza_agua_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_pureza_agua_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_pureza_agua_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_pureza_agua_no.Checked = True
        Me.radio_sistema_llenado_pureza_agua_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_pureza_agua_no.Location = New System.Drawing.Point(16, 82)
        Me.radio_sistema_llenado_pureza_agua_no.Name = "radio_sistema_llenado_pureza_agua_no"
        Me.radio_sistema_llenado_pureza_agua_no.Size = New System.Drawing.Size(212, 17)
        Me.radio_sistema_llenado_pureza_agua_no.TabIndex = 0
        Me.radio_sistema_llenado_pureza_agua_no.TabStop = True
        Me.radio_sistema_llenado_pureza_agua_no.Tag = "2"
        Me.radio_sistema_llenado_pureza_agua_no.Text = "No"
        '
        'radio_sistema_llenado_pureza_agua_si
        '
        Me.radio_sistema_llenado_pureza_agua_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_pureza_agua_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_pureza_agua_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_pureza_agua_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_pureza_agua_si.Location = New System.Drawing.Point(16, 66)
        Me.radio_sistema_llenado_pureza_agua_si.Name = "radio_sistema_llenado_pureza_agua_si"
        Me.radio_sistema_llenado_pureza_agua_si.Size = New System.Drawing.Size(212, 17)
        Me.radio_sistema_llenado_pureza_agua_si.TabIndex = 1
        Me.radio_sistema_llenado_pureza_agua_si.Tag = "1"
        Me.radio_sistema_llenado_pureza_agua_si.Text = "Si"
        '
        'Groupb126
        '
        Me.Groupb126.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb126.Controls.Add(Me.Label742)
        Me.Groupb126.Controls.Add(Me.radio_sistema_llenado_riesgo_heladas_no)
        Me.Groupb126.Controls.Add(Me.radio_sistema_llenado_riesgo_heladas_si)
        Me.Groupb126.Location = New System.Drawing.Point(20, 50)
        Me.Groupb126.Name = "Groupb126"
        Me.Groupb126.Size = New System.Drawing.Size(400, 92)
        Me.Groupb126.TabIndex = 138
        Me.Groupb126.TabStop = False
        Me.Groupb126.Text = Nothing
        '
        'Label742
        '
        Me.Label742.Location = New System.Drawing.Point(8, 16)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(376, 32)
        Me.Label742.TabIndex = 51
        Me.Label742.Text = "¿Por el emplazamiento de la instalación, en alguna época del año pueda existir rie" & _
        "sgo de heladas?"
        '
        'radio_sistema_llenado_riesgo_heladas_no
        '
        Me.radio_sistema_llenado_riesgo_heladas_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_riesgo_heladas_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_riesgo_heladas_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_riesgo_heladas_no.Checked = True
        Me.radio_sistema_llenado_riesgo_heladas_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_riesgo_heladas_no.Location = New System.Drawing.Point(16, 68)
        Me.radio_sistema_llenado_riesgo_heladas_no.Name = "radio_sistema_llenado_riesgo_heladas_no"
        Me.radio_sistema_llenado_riesgo_heladas_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_llenado_riesgo_heladas_no.TabIndex = 0
        Me.radio_sistema_llenado_riesgo_heladas_no.TabStop = True
        Me.radio_sistema_llenado_riesgo_heladas_no.Tag = "2"
        Me.radio_sistema_llenado_riesgo_heladas_no.Text = "No"
        '
        'radio_sistema_llenado_riesgo_heladas_si
        '
        Me.radio_sistema_llenado_riesgo_heladas_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_riesgo_heladas_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_riesgo_heladas_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_riesgo_heladas_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_riesgo_heladas_si.Location = New System.Drawing.Point(16, 52)
        Me.radio_sistema_llenado_riesgo_heladas_si.Name = "radio_sistema_llenado_riesgo_heladas_si"
        Me.radio_sistema_llenado_riesgo_heladas_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_llenado_riesgo_heladas_si.TabIndex = 1
        Me.radio_sistema_llenado_riesgo_heladas_si.Tag = "1"
        Me.radio_sistema_llenado_riesgo_heladas_si.Text = "Si"
        '
        'Label744
        '
        Me.Label744.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label744.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label744.Location = New System.Drawing.Point(16, 8)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(780, 28)
        Me.Label744.TabIndex = 121
        Me.Label744.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
        " Sistema de llenado"
        Me.Label744.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb137
        '
        Me.Groupb137.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb137.Controls.Add(Me.Label755)
        Me.Groupb137.Controls.Add(Me.radio_sistema_llenado_deposiciones_no)
        Me.Groupb137.Controls.Add(Me.radio_sistema_llenado_deposiciones_si)
        Me.Groupb137.Location = New System.Drawing.Point(20, 416)
        Me.Groupb137.Name = "Groupb137"
        Me.Groupb137.Size = New System.Drawing.Size(400, 92)
        Me.Groupb137.TabIndex = 135
        Me.Groupb137.TabStop = False
        Me.Groupb137.Text = Nothing
        '
        'Label755
        '
        Me.Label755.Location = New System.Drawing.Point(6, 16)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(392, 32)
        Me.Label755.TabIndex = 51
        Me.Label755.Text = "¿El agua de red puede dar lugar a incrustaciones, deposiciones o ataques en el ci" & _
        "rcuito?"
        '
        'radio_sistema_llenado_deposiciones_no
        '
        Me.radio_sistema_llenado_deposiciones_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_deposiciones_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_deposiciones_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_deposiciones_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_deposiciones_no.Location = New System.Drawing.Point(16, 66)
        Me.radio_sistema_llenado_deposiciones_no.Name = "radio_sistema_llenado_deposiciones_no"
        Me.radio_sistema_llenado_deposiciones_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_deposiciones_no.TabIndex = 0
        Me.radio_sistema_llenado_deposiciones_no.Tag = "2"
        Me.radio_sistema_llenado_deposiciones_no.Text = "No"
        '
        'radio_sistema_llenado_deposiciones_si
        '
        Me.radio_sistema_llenado_deposiciones_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_deposiciones_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_deposiciones_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_deposiciones_si.Checked = True
        Me.radio_sistema_llenado_deposiciones_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_deposiciones_si.Location = New System.Drawing.Point(16, 50)
        Me.radio_sistema_llenado_deposiciones_si.Name = "radio_sistema_llenado_deposiciones_si"
        Me.radio_sistema_llenado_deposiciones_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_deposiciones_si.TabIndex = 1
        Me.radio_sistema_llenado_deposiciones_si.TabStop = True
        Me.radio_sistema_llenado_deposiciones_si.Tag = "1"
        Me.radio_sistema_llenado_deposiciones_si.Text = "Si"
        '
        'TransPanel_sistema_llenado_alguna_opcion
        '
        Me.TransPanel_sistema_llenado_alguna_opcion.Alto_fijo = 156
        Me.TransPanel_sistema_llenado_alguna_opcion.Ancho_fijo = 404
        Me.TransPanel_sistema_llenado_alguna_opcion.Controls.Add(Me.Groupb135)
        Me.TransPanel_sistema_llenado_alguna_opcion.DATO10 = Nothing
        Me.TransPanel_sistema_llenado_alguna_opcion.DATO11 = Nothing
        Me.TransPanel_sistema_llenado_alguna_opcion.DATO11a = Nothing
        Me.TransPanel_sistema_llenado_alguna_opcion.DATO12 = Nothing
        Me.TransPanel_sistema_llenado_alguna_opcion.DATO3 = Nothing
        Me.TransPanel_sistema_llenado_alguna_opcion.DATO8 = Nothing
        Me.TransPanel_sistema_llenado_alguna_opcion.DATO9 = Nothing
        Me.TransPanel_sistema_llenado_alguna_opcion.Location = New System.Drawing.Point(20, 254)
        Me.TransPanel_sistema_llenado_alguna_opcion.Name = "TransPanel_sistema_llenado_alguna_opcion"
        Me.TransPanel_sistema_llenado_alguna_opcion.Size = New System.Drawing.Size(404, 156)
        Me.TransPanel_sistema_llenado_alguna_opcion.TabIndex = 140
        '
        'Groupb135
        '
        Me.Groupb135.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb135.Controls.Add(Me.Control_advertencia100)
        Me.Groupb135.Controls.Add(Me.Label753)
        Me.Groupb135.Controls.Add(Me.radio_sistema_llenado_alguna_no)
        Me.Groupb135.Controls.Add(Me.radio_sistema_llenado_alguna_si)
        Me.Groupb135.Location = New System.Drawing.Point(0, -8)
        Me.Groupb135.Name = "Groupb135"
        Me.Groupb135.Size = New System.Drawing.Size(400, 158)
        Me.Groupb135.TabIndex = 135
        Me.Groupb135.TabStop = False
        Me.Groupb135.Text = Nothing
        '
        'Control_advertencia100
        '
        Me.Control_advertencia100.BackColor = System.Drawing.Color.White
        Me.Control_advertencia100.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia100.Location = New System.Drawing.Point(362, 128)
        Me.Control_advertencia100.mensaxe = "el sistema de llenado automático es obligatorio  (apartado 3.4.9.1 – HE4)"
        Me.Control_advertencia100.Name = "Control_advertencia100"
        Me.Control_advertencia100.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia100.TabIndex = 206
        Me.Control_advertencia100.Visible = False
        '
        'Label753
        '
        Me.Label753.Location = New System.Drawing.Point(8, 16)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(388, 98)
        Me.Label753.TabIndex = 51
        Me.Label753.Text = "¿Se instalará un sistema de llenado automático con la inclusión de un depósito de" & _
        " recarga u otro dispositivo, de forma que nunca se utilice directamente un fluid" & _
        "o para el circuito primario cuyas características incumplan esta Sección del Cód" & _
        "igo Técnico o con una concentración de anticongelante más baja. ?"
        '
        'radio_sistema_llenado_alguna_no
        '
        Me.radio_sistema_llenado_alguna_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_alguna_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_alguna_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_alguna_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_alguna_no.Location = New System.Drawing.Point(16, 132)
        Me.radio_sistema_llenado_alguna_no.Name = "radio_sistema_llenado_alguna_no"
        Me.radio_sistema_llenado_alguna_no.sAdvertencia = "Control_advertencia100"
        Me.radio_sistema_llenado_alguna_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_alguna_no.TabIndex = 0
        Me.radio_sistema_llenado_alguna_no.Tag = "2"
        Me.radio_sistema_llenado_alguna_no.Text = "No"
        '
        'radio_sistema_llenado_alguna_si
        '
        Me.radio_sistema_llenado_alguna_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_alguna_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_alguna_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_alguna_si.Checked = True
        Me.radio_sistema_llenado_alguna_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_alguna_si.Location = New System.Drawing.Point(16, 116)
        Me.radio_sistema_llenado_alguna_si.Name = "radio_sistema_llenado_alguna_si"
        Me.radio_sistema_llenado_alguna_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_alguna_si.TabIndex = 1
        Me.radio_sistema_llenado_alguna_si.TabStop = True
        Me.radio_sistema_llenado_alguna_si.Tag = "1"
        Me.radio_sistema_llenado_alguna_si.Text = "Si"
        '
        'pnl_HE_Seccion4_42
        '
        Me.pnl_HE_Seccion4_42.Controls.Add(Me.Groupb128)
        Me.pnl_HE_Seccion4_42.Controls.Add(Me.Label747)
        Me.pnl_HE_Seccion4_42.Controls.Add(Me.TransPanel_purgadores_vapor_no)
        Me.pnl_HE_Seccion4_42.Controls.Add(Me.TransPanel_purgadores_vapor_si)
        Me.pnl_HE_Seccion4_42.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_42.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_42.Name = "pnl_HE_Seccion4_42"
        Me.pnl_HE_Seccion4_42.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_42.TabIndex = 525
        Me.pnl_HE_Seccion4_42.Visible = False
        '
        'Groupb128
        '
        Me.Groupb128.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb128.Controls.Add(Me.Label745)
        Me.Groupb128.Controls.Add(Me.radio_componentes_purgadores_vapor_no)
        Me.Groupb128.Controls.Add(Me.radio_componentes_purgadores_vapor_si)
        Me.Groupb128.Location = New System.Drawing.Point(16, 64)
        Me.Groupb128.Name = "Groupb128"
        Me.Groupb128.Size = New System.Drawing.Size(400, 120)
        Me.Groupb128.TabIndex = 138
        Me.Groupb128.TabStop = False
        Me.Groupb128.Text = Nothing
        '
        'Label745
        '
        Me.Label745.Location = New System.Drawing.Point(8, 16)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(376, 16)
        Me.Label745.TabIndex = 51
        Me.Label745.Text = "¿Se  prevé la formación de vapor en el circuito.?"
        '
        'radio_componentes_purgadores_vapor_no
        '
        Me.radio_componentes_purgadores_vapor_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_purgadores_vapor_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_purgadores_vapor_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_purgadores_vapor_no.Checked = True
        Me.radio_componentes_purgadores_vapor_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_purgadores_vapor_no.Location = New System.Drawing.Point(16, 94)
        Me.radio_componentes_purgadores_vapor_no.Name = "radio_componentes_purgadores_vapor_no"
        Me.radio_componentes_purgadores_vapor_no.Size = New System.Drawing.Size(156, 17)
        Me.radio_componentes_purgadores_vapor_no.sPanel = "TransPanel_purgadores_vapor_no"
        Me.radio_componentes_purgadores_vapor_no.TabIndex = 0
        Me.radio_componentes_purgadores_vapor_no.TabStop = True
        Me.radio_componentes_purgadores_vapor_no.Tag = "2"
        Me.radio_componentes_purgadores_vapor_no.Text = "No"
        '
        'radio_componentes_purgadores_vapor_si
        '
        Me.radio_componentes_purgadores_vapor_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_purgadores_vapor_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_purgadores_vapor_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_purgadores_vapor_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_purgadores_vapor_si.Location = New System.Drawing.Point(16, 78)
        Me.radio_componentes_purgadores_vapor_si.Name = "radio_componentes_purgadores_vapor_si"
        Me.radio_componentes_purgadores_vapor_si.Size = New System.Drawing.Size(156, 17)
        Me.radio_componentes_purgadores_vapor_si.sPanel = "TransPanel_purgadores_vapor_si"
        Me.radio_componentes_purgadores_vapor_si.TabIndex = 1
        Me.radio_componentes_purgadores_vapor_si.Tag = "1"
        Me.radio_componentes_purgadores_vapor_si.Text = "Si"
        '
        'Label747
        '
        Me.Label747.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label747.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label747.Location = New System.Drawing.Point(16, 8)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(780, 28)
        Me.Label747.TabIndex = 121
        Me.Label747.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
        " Purgadores"
        Me.Label747.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel_purgadores_vapor_no
        '
        Me.TransPanel_purgadores_vapor_no.Alto_fijo = 350
        Me.TransPanel_purgadores_vapor_no.Ancho_fijo = 370
        Me.TransPanel_purgadores_vapor_no.Controls.Add(Me.Groupb132)
        Me.TransPanel_purgadores_vapor_no.Controls.Add(Me.TransPanel_purgadores_vapor_no_automaticos)
        Me.TransPanel_purgadores_vapor_no.DATO10 = Nothing
        Me.TransPanel_purgadores_vapor_no.DATO11 = Nothing
        Me.TransPanel_purgadores_vapor_no.DATO11a = Nothing
        Me.TransPanel_purgadores_vapor_no.DATO12 = Nothing
        Me.TransPanel_purgadores_vapor_no.DATO3 = Nothing
        Me.TransPanel_purgadores_vapor_no.DATO8 = Nothing
        Me.TransPanel_purgadores_vapor_no.DATO9 = Nothing
        Me.TransPanel_purgadores_vapor_no.Location = New System.Drawing.Point(428, 72)
        Me.TransPanel_purgadores_vapor_no.Name = "TransPanel_purgadores_vapor_no"
        Me.TransPanel_purgadores_vapor_no.Size = New System.Drawing.Size(370, 350)
        Me.TransPanel_purgadores_vapor_no.TabIndex = 139
        '
        'Groupb132
        '
        Me.Groupb132.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb132.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb132.Controls.Add(Me.Label750)
        Me.Groupb132.Controls.Add(Me.radio_componentes_purgadores_vapor_no_automaticos_no)
        Me.Groupb132.Controls.Add(Me.radio_componentes_purgadores_vapor_no_automaticos_si)
        Me.Groupb132.Location = New System.Drawing.Point(0, -8)
        Me.Groupb132.Name = "Groupb132"
        Me.Groupb132.Size = New System.Drawing.Size(368, 120)
        Me.Groupb132.TabIndex = 135
        Me.Groupb132.TabStop = False
        Me.Groupb132.Text = Nothing
        '
        'Label750
        '
        Me.Label750.Location = New System.Drawing.Point(8, 16)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(352, 16)
        Me.Label750.TabIndex = 51
        Me.Label750.Text = "¿Se instalan purgadores automáticos?"
        '
        'radio_componentes_purgadores_vapor_no_automaticos_no
        '
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.Location = New System.Drawing.Point(16, 94)
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.Name = "radio_componentes_purgadores_vapor_no_automaticos_no"
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.Size = New System.Drawing.Size(172, 17)
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.TabIndex = 0
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.Tag = "2"
        Me.radio_componentes_purgadores_vapor_no_automaticos_no.Text = "No"
        '
        'radio_componentes_purgadores_vapor_no_automaticos_si
        '
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.Checked = True
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.Location = New System.Drawing.Point(16, 78)
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.Name = "radio_componentes_purgadores_vapor_no_automaticos_si"
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.Size = New System.Drawing.Size(172, 17)
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.TabIndex = 1
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.TabStop = True
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.Tag = "1"
        Me.radio_componentes_purgadores_vapor_no_automaticos_si.Text = "Si"
        '
        'TransPanel_purgadores_vapor_no_automaticos
        '
        Me.TransPanel_purgadores_vapor_no_automaticos.Alto_fijo = 208
        Me.TransPanel_purgadores_vapor_no_automaticos.Ancho_fijo = 370
        Me.TransPanel_purgadores_vapor_no_automaticos.Controls.Add(Me.Link_zona_climatica_DB_HE)
        Me.TransPanel_purgadores_vapor_no_automaticos.Controls.Add(Me.Gb_zona_climatica_purgador)
        Me.TransPanel_purgadores_vapor_no_automaticos.DATO10 = Nothing
        Me.TransPanel_purgadores_vapor_no_automaticos.DATO11 = Nothing
        Me.TransPanel_purgadores_vapor_no_automaticos.DATO11a = Nothing
        Me.TransPanel_purgadores_vapor_no_automaticos.DATO12 = Nothing
        Me.TransPanel_purgadores_vapor_no_automaticos.DATO3 = Nothing
        Me.TransPanel_purgadores_vapor_no_automaticos.DATO8 = Nothing
        Me.TransPanel_purgadores_vapor_no_automaticos.DATO9 = Nothing
        Me.TransPanel_purgadores_vapor_no_automaticos.Location = New System.Drawing.Point(0, 126)
        Me.TransPanel_purgadores_vapor_no_automaticos.Name = "TransPanel_purgadores_vapor_no_automaticos"
        Me.TransPanel_purgadores_vapor_no_automaticos.Size = New System.Drawing.Size(370, 208)
        Me.TransPanel_purgadores_vapor_no_automaticos.TabIndex = 140
        '
        'Link_zona_climatica_DB_HE
        '
        Me.Link_zona_climatica_DB_HE.LinkColor = System.Drawing.Color.Black
        Me.Link_zona_climatica_DB_HE.Location = New System.Drawing.Point(30, 144)
        Me.Link_zona_climatica_DB_HE.Name = "Link_zona_climatica_DB_HE"
        Me.Link_zona_climatica_DB_HE.Size = New System.Drawing.Size(314, 50)
        Me.Link_zona_climatica_DB_HE.TabIndex = 136
        Me.Link_zona_climatica_DB_HE.TabStop = True
        Me.Link_zona_climatica_DB_HE.Text = "El valor de zona climática no ha sido almacenado. Seleccione en el mapa la ubicac" & _
        "ión para obtener dicho valor."
        Me.Link_zona_climatica_DB_HE.Visible = False
        '
        'Gb_zona_climatica_purgador
        '
        Me.Gb_zona_climatica_purgador.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Gb_zona_climatica_purgador.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_zona_climatica_purgador.Controls.Add(Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no)
        Me.Gb_zona_climatica_purgador.Controls.Add(Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si)
        Me.Gb_zona_climatica_purgador.Controls.Add(Me.lb_purgadores_vapor_no_automaticos)
        Me.Gb_zona_climatica_purgador.Controls.Add(Me.Control_advertencia99)
        Me.Gb_zona_climatica_purgador.Location = New System.Drawing.Point(0, -8)
        Me.Gb_zona_climatica_purgador.Name = "Gb_zona_climatica_purgador"
        Me.Gb_zona_climatica_purgador.Size = New System.Drawing.Size(368, 152)
        Me.Gb_zona_climatica_purgador.TabIndex = 135
        Me.Gb_zona_climatica_purgador.TabStop = False
        Me.Gb_zona_climatica_purgador.Text = Nothing
        '
        'radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no
        '
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.Location = New System.Drawing.Point(16, 128)
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.Name = "radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no"
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.sAdvertencia = "Control_advertencia99"
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.Size = New System.Drawing.Size(174, 17)
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.TabIndex = 0
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.Tag = "2"
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_no.Text = "No"
        '
        'radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si
        '
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.Checked = True
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.Location = New System.Drawing.Point(16, 112)
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.Name = "radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si"
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.Size = New System.Drawing.Size(174, 17)
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.TabIndex = 1
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.TabStop = True
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.Tag = "1"
        Me.radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.Text = "Si"
        '
        'lb_purgadores_vapor_no_automaticos
        '
        Me.lb_purgadores_vapor_no_automaticos.Location = New System.Drawing.Point(8, 14)
        Me.lb_purgadores_vapor_no_automaticos.Name = "lb_purgadores_vapor_no_automaticos"
        Me.lb_purgadores_vapor_no_automaticos.Size = New System.Drawing.Size(352, 86)
        Me.lb_purgadores_vapor_no_automaticos.TabIndex = 51
        Me.lb_purgadores_vapor_no_automaticos.Text = "¿Los purgadores automáticos soportar, al menos, la temperatura de estancamiento d" & _
        "el captador y en cualquier caso hasta _____ (correspondientes a la zona climátic" & _
        "a)?"
        '
        'Control_advertencia99
        '
        Me.Control_advertencia99.BackColor = System.Drawing.Color.White
        Me.Control_advertencia99.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia99.Location = New System.Drawing.Point(300, 122)
        Me.Control_advertencia99.mensaxe = "los purgadores automáticos deben soportar al menos esas temperaturas (apartado 3." & _
        "4.8.1 – HE4)"
        Me.Control_advertencia99.Name = "Control_advertencia99"
        Me.Control_advertencia99.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia99.TabIndex = 205
        Me.Control_advertencia99.Visible = False
        '
        'TransPanel_purgadores_vapor_si
        '
        Me.TransPanel_purgadores_vapor_si.Alto_fijo = 290
        Me.TransPanel_purgadores_vapor_si.Ancho_fijo = 370
        Me.TransPanel_purgadores_vapor_si.Controls.Add(Me.Groupb129)
        Me.TransPanel_purgadores_vapor_si.DATO10 = Nothing
        Me.TransPanel_purgadores_vapor_si.DATO11 = Nothing
        Me.TransPanel_purgadores_vapor_si.DATO11a = Nothing
        Me.TransPanel_purgadores_vapor_si.DATO12 = Nothing
        Me.TransPanel_purgadores_vapor_si.DATO3 = Nothing
        Me.TransPanel_purgadores_vapor_si.DATO8 = Nothing
        Me.TransPanel_purgadores_vapor_si.DATO9 = Nothing
        Me.TransPanel_purgadores_vapor_si.Location = New System.Drawing.Point(428, 72)
        Me.TransPanel_purgadores_vapor_si.Name = "TransPanel_purgadores_vapor_si"
        Me.TransPanel_purgadores_vapor_si.Size = New System.Drawing.Size(370, 290)
        Me.TransPanel_purgadores_vapor_si.TabIndex = 137
        '
        'Groupb129
        '
        Me.Groupb129.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb129.Controls.Add(Me.Control_advertencia98)
        Me.Groupb129.Controls.Add(Me.Label746)
        Me.Groupb129.Controls.Add(Me.Control_radio_flat337)
        Me.Groupb129.Controls.Add(Me.radio_componentes_purgadores_vapor_si_automaticos_si)
        Me.Groupb129.Location = New System.Drawing.Point(0, -8)
        Me.Groupb129.Name = "Groupb129"
        Me.Groupb129.Size = New System.Drawing.Size(368, 120)
        Me.Groupb129.TabIndex = 135
        Me.Groupb129.TabStop = False
        Me.Groupb129.Text = Nothing
        '
        'Control_advertencia98
        '
        Me.Control_advertencia98.BackColor = System.Drawing.Color.White
        Me.Control_advertencia98.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia98.Location = New System.Drawing.Point(324, 74)
        Me.Control_advertencia98.mensaxe = "No se pueden usar purgadores automáticos cuando se prevea la formación de vapor e" & _
        "n el circuito (apartado 3.4.8.1 – HE4)"
        Me.Control_advertencia98.Name = "Control_advertencia98"
        Me.Control_advertencia98.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia98.TabIndex = 203
        Me.Control_advertencia98.Visible = False
        '
        'Label746
        '
        Me.Label746.Location = New System.Drawing.Point(8, 16)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(352, 16)
        Me.Label746.TabIndex = 51
    End Sub
End Class
