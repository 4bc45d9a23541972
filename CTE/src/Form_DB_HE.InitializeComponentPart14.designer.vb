Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
        Me.radio_componentes_valvulas_seguridad_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_valvulas_seguridad_no.Location = New System.Drawing.Point(16, 112)
        Me.radio_componentes_valvulas_seguridad_no.Name = "radio_componentes_valvulas_seguridad_no"
        Me.radio_componentes_valvulas_seguridad_no.sAdvertencia = "Control_advertencia92"
        Me.radio_componentes_valvulas_seguridad_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_valvulas_seguridad_no.TabIndex = 0
        Me.radio_componentes_valvulas_seguridad_no.Tag = "2"
        Me.radio_componentes_valvulas_seguridad_no.Text = "No"
        Me.radio_componentes_valvulas_seguridad_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_valvulas_seguridad_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_valvulas_seguridad_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_valvulas_seguridad_si.Checked = True
        Me.radio_componentes_valvulas_seguridad_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_valvulas_seguridad_si.Location = New System.Drawing.Point(16, 96)
        Me.radio_componentes_valvulas_seguridad_si.Name = "radio_componentes_valvulas_seguridad_si"
        Me.radio_componentes_valvulas_seguridad_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_valvulas_seguridad_si.TabIndex = 1
        Me.radio_componentes_valvulas_seguridad_si.TabStop = True
        Me.radio_componentes_valvulas_seguridad_si.Tag = "1"
        Me.radio_componentes_valvulas_seguridad_si.Text = "Si"
        '
        'Groupb102
        '
        Me.Groupb102.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb102.Controls.Add(Me.Control_informacion_HE4_componentes_valvulas_eleccion)
        Me.Groupb102.Controls.Add(Me.Label725)
        Me.Groupb102.Controls.Add(Me.Label701)
        Me.Groupb102.Controls.Add(Me.Label705)
        Me.Groupb102.Controls.Add(Me.Label720)
        Me.Groupb102.Controls.Add(Me.Label721)
        Me.Groupb102.Controls.Add(Me.Label722)
        Me.Groupb102.Controls.Add(Me.Label723)
        Me.Groupb102.Controls.Add(Me.Label724)
        Me.Groupb102.Controls.Add(Me.radio_componentes_valvulas_no)
        Me.Groupb102.Controls.Add(Me.radio_componentes_valvulas_si)
        Me.Groupb102.Location = New System.Drawing.Point(20, 48)
        Me.Groupb102.Name = "Groupb102"
        Me.Groupb102.Size = New System.Drawing.Size(400, 228)
        Me.Groupb102.TabIndex = 139
        Me.Groupb102.TabStop = False
        Me.Groupb102.Text = Nothing
        '
        'Control_informacion_HE4_componentes_valvulas_eleccion
        '
        Me.Control_informacion_HE4_componentes_valvulas_eleccion.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_valvulas_eleccion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_valvulas_eleccion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_componentes_valvulas_eleccion.Location = New System.Drawing.Point(352, 176)
        Me.Control_informacion_HE4_componentes_valvulas_eleccion.Name = "Control_informacion_HE4_componentes_valvulas_eleccion"
        Me.Control_informacion_HE4_componentes_valvulas_eleccion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_componentes_valvulas_eleccion.TabIndex = 200
        '
        'Label725
        '
        Me.Label725.Location = New System.Drawing.Point(16, 144)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(336, 32)
        Me.Label725.TabIndex = 58
        Me.Label725.Text = "g) para retención: válvulas de disco de doble compuerta, o de clapeta."
        '
        'Label701
        '
        Me.Label701.Location = New System.Drawing.Point(16, 128)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(336, 20)
        Me.Label701.TabIndex = 57
        Me.Label701.Text = "f) para seguridad: válvula de resorte;"
        '
        'Label705
        '
        Me.Label705.Location = New System.Drawing.Point(16, 112)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(336, 20)
        Me.Label705.TabIndex = 56
        Me.Label705.Text = "e) para purga de aire: válvulas de esfera o de macho;"
        '
        'Label720
        '
        Me.Label720.Location = New System.Drawing.Point(16, 96)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(368, 16)
        Me.Label720.TabIndex = 55
        Me.Label720.Text = "d) para llenado: válvulas de esfera;"
        '
        'Label721
        '
        Me.Label721.Location = New System.Drawing.Point(16, 64)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(368, 16)
        Me.Label721.TabIndex = 54
        Me.Label721.Text = "b) para equilibrado de circuitos: válvulas de asiento;"
        '
        'Label722
        '
        Me.Label722.Location = New System.Drawing.Point(16, 80)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(368, 16)
        Me.Label722.TabIndex = 53
        Me.Label722.Text = "c) para vaciado: válvulas de esfera o de macho;"
        '
        'Label723
        '
        Me.Label723.Location = New System.Drawing.Point(16, 48)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(368, 16)
        Me.Label723.TabIndex = 52
        Me.Label723.Text = "a) para aislamiento: válvulas de esfera;"
        '
        'Label724
        '
        Me.Label724.Location = New System.Drawing.Point(8, 16)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(384, 32)
        Me.Label724.TabIndex = 51
        Me.Label724.Text = "¿La elección de las válvulas sigue los criterios que a continuación se citan?"
        '
        'radio_componentes_valvulas_no
        '
        Me.radio_componentes_valvulas_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_valvulas_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_valvulas_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_valvulas_no.Checked = True
        Me.radio_componentes_valvulas_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_valvulas_no.Location = New System.Drawing.Point(16, 202)
        Me.radio_componentes_valvulas_no.Name = "radio_componentes_valvulas_no"
        Me.radio_componentes_valvulas_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_valvulas_no.sPanel = "TransPanel138"
        Me.radio_componentes_valvulas_no.TabIndex = 0
        Me.radio_componentes_valvulas_no.TabStop = True
        Me.radio_componentes_valvulas_no.Tag = "2"
        Me.radio_componentes_valvulas_no.Text = "No"
        '
        'radio_componentes_valvulas_si
        '
        Me.radio_componentes_valvulas_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_valvulas_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_valvulas_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_valvulas_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_valvulas_si.Location = New System.Drawing.Point(16, 186)
        Me.radio_componentes_valvulas_si.Name = "radio_componentes_valvulas_si"
        Me.radio_componentes_valvulas_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_valvulas_si.TabIndex = 1
        Me.radio_componentes_valvulas_si.Tag = "1"
        Me.radio_componentes_valvulas_si.Text = "Si"
        '
        'Label703
        '
        Me.Label703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label703.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.Location = New System.Drawing.Point(16, 8)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(780, 28)
        Me.Label703.TabIndex = 121
        Me.Label703.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
            " Válvulas"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel138
        '
        Me.TransPanel138.Alto_fijo = 224
        Me.TransPanel138.Ancho_fijo = 378
        Me.TransPanel138.Controls.Add(Me.Groupb130)
        Me.TransPanel138.DATO10 = Nothing
        Me.TransPanel138.DATO11 = Nothing
        Me.TransPanel138.DATO11a = Nothing
        Me.TransPanel138.DATO12 = Nothing
        Me.TransPanel138.DATO3 = Nothing
        Me.TransPanel138.DATO8 = Nothing
        Me.TransPanel138.DATO9 = Nothing
        Me.TransPanel138.Location = New System.Drawing.Point(426, 56)
        Me.TransPanel138.Name = "TransPanel138"
        Me.TransPanel138.Size = New System.Drawing.Size(378, 224)
        Me.TransPanel138.TabIndex = 143
        '
        'Groupb130
        '
        Me.Groupb130.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb130.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb130.Controls.Add(Me.Panel58)
        Me.Groupb130.Controls.Add(Me.Label748)
        Me.Groupb130.Location = New System.Drawing.Point(0, -8)
        Me.Groupb130.Name = "Groupb130"
        Me.Groupb130.Size = New System.Drawing.Size(372, 228)
        Me.Groupb130.TabIndex = 135
        Me.Groupb130.TabStop = False
        Me.Groupb130.Text = Nothing
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.RichTextBox_criterios_eleccion_valvulas)
        Me.Panel58.Location = New System.Drawing.Point(10, 40)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(350, 168)
        Me.Panel58.TabIndex = 54
        '
        'RichTextBox_criterios_eleccion_valvulas
        '
        Me.RichTextBox_criterios_eleccion_valvulas.AcceptsTab = True
        Me.RichTextBox_criterios_eleccion_valvulas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox_criterios_eleccion_valvulas.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox_criterios_eleccion_valvulas.Name = "RichTextBox_criterios_eleccion_valvulas"
        Me.RichTextBox_criterios_eleccion_valvulas.Size = New System.Drawing.Size(348, 166)
        Me.RichTextBox_criterios_eleccion_valvulas.TabIndex = 53
        Me.RichTextBox_criterios_eleccion_valvulas.Text = ""
        '
        'Label748
        '
        Me.Label748.Location = New System.Drawing.Point(8, 16)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(354, 32)
        Me.Label748.TabIndex = 52
        Me.Label748.Text = "¿Cuáles son los criterios para elección de las válvulas?"
        '
        'pnl_HE_Seccion4_38
        '
        Me.pnl_HE_Seccion4_38.Controls.Add(Me.Groupb114)
        Me.pnl_HE_Seccion4_38.Controls.Add(Me.Groupb113)
        Me.pnl_HE_Seccion4_38.Controls.Add(Me.Groupb112)
        Me.pnl_HE_Seccion4_38.Controls.Add(Me.Groupb101)
        Me.pnl_HE_Seccion4_38.Controls.Add(Me.Label706)
        Me.pnl_HE_Seccion4_38.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_38.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion4_38.Name = "pnl_HE_Seccion4_38"
        Me.pnl_HE_Seccion4_38.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_38.TabIndex = 518
        Me.pnl_HE_Seccion4_38.Visible = False
        '
        'Groupb114
        '
        Me.Groupb114.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb114.Controls.Add(Me.combo_componentes_tuberias_circuito_secundario)
        Me.Groupb114.Controls.Add(Me.Label719)
        Me.Groupb114.Location = New System.Drawing.Point(16, 338)
        Me.Groupb114.Name = "Groupb114"
        Me.Groupb114.Size = New System.Drawing.Size(400, 88)
        Me.Groupb114.TabIndex = 141
        Me.Groupb114.TabStop = False
        Me.Groupb114.Text = Nothing
        '
        'combo_componentes_tuberias_circuito_secundario
        '
        Me.combo_componentes_tuberias_circuito_secundario.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_componentes_tuberias_circuito_secundario.ButtonColor = System.Drawing.SystemColors.Control
        Me.combo_componentes_tuberias_circuito_secundario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_componentes_tuberias_circuito_secundario.Items.AddRange(New Object() {"Cobre", "Acero", "Materiales plásticos que soportan la temperatura máxima del circuito" & _
                    ". Son de aplicación y su utilización está autorizada por las compañías de sumin" & _
                    "istro de agua potable"})
        Me.combo_componentes_tuberias_circuito_secundario.Location = New System.Drawing.Point(16, 56)
        Me.combo_componentes_tuberias_circuito_secundario.Name = "combo_componentes_tuberias_circuito_secundario"
        Me.combo_componentes_tuberias_circuito_secundario.Size = New System.Drawing.Size(368, 21)
        Me.combo_componentes_tuberias_circuito_secundario.TabIndex = 141
        '
        'Label719
        '
        Me.Label719.Location = New System.Drawing.Point(8, 16)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(376, 32)
        Me.Label719.TabIndex = 51
        Me.Label719.Text = "¿Qué material se utilizan en las tuberías del circuito secundario.? "
        '
        'Groupb113
        '
        Me.Groupb113.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb113.Controls.Add(Me.Control_advertencia91)
        Me.Groupb113.Controls.Add(Me.radio_componentes_tuberias_pintura_no)
        Me.Groupb113.Controls.Add(Me.radio_componentes_tuberias_pintura_si)
        Me.Groupb113.Controls.Add(Me.Label718)
        Me.Groupb113.Location = New System.Drawing.Point(16, 234)
        Me.Groupb113.Name = "Groupb113"
        Me.Groupb113.Size = New System.Drawing.Size(400, 98)
        Me.Groupb113.TabIndex = 140
        Me.Groupb113.TabStop = False
        Me.Groupb113.Text = Nothing
        '
        'Control_advertencia91
        '
        Me.Control_advertencia91.BackColor = System.Drawing.Color.White
        Me.Control_advertencia91.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia91.Location = New System.Drawing.Point(352, 64)
        Me.Control_advertencia91.mensaxe = "Las tuberías deben llevar esa protección (apartado 3.4.5.1 – HE4)"
        Me.Control_advertencia91.Name = "Control_advertencia91"
        Me.Control_advertencia91.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia91.TabIndex = 198
        Me.Control_advertencia91.Visible = False
        '
        'radio_componentes_tuberias_pintura_no
        '
        Me.radio_componentes_tuberias_pintura_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_tuberias_pintura_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_tuberias_pintura_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_tuberias_pintura_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_tuberias_pintura_no.Location = New System.Drawing.Point(16, 72)
        Me.radio_componentes_tuberias_pintura_no.Name = "radio_componentes_tuberias_pintura_no"
        Me.radio_componentes_tuberias_pintura_no.sAdvertencia = "Control_advertencia91"
        Me.radio_componentes_tuberias_pintura_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_tuberias_pintura_no.TabIndex = 52
        Me.radio_componentes_tuberias_pintura_no.Tag = "2"
        Me.radio_componentes_tuberias_pintura_no.Text = "No"
        '
        'radio_componentes_tuberias_pintura_si
        '
        Me.radio_componentes_tuberias_pintura_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_tuberias_pintura_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_tuberias_pintura_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_tuberias_pintura_si.Checked = True
        Me.radio_componentes_tuberias_pintura_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_tuberias_pintura_si.Location = New System.Drawing.Point(16, 56)
        Me.radio_componentes_tuberias_pintura_si.Name = "radio_componentes_tuberias_pintura_si"
        Me.radio_componentes_tuberias_pintura_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_tuberias_pintura_si.TabIndex = 53
        Me.radio_componentes_tuberias_pintura_si.TabStop = True
        Me.radio_componentes_tuberias_pintura_si.Tag = "1"
        Me.radio_componentes_tuberias_pintura_si.Text = "Si"
        '
        'Label718
        '
        Me.Label718.Location = New System.Drawing.Point(8, 16)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(376, 32)
        Me.Label718.TabIndex = 51
        Me.Label718.Text = "¿Las tuberías se protegen exteriormente con pintura anticorrosiva? "
        '
        'Groupb112
        '
        Me.Groupb112.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb112.Controls.Add(Me.Label717)
        Me.Groupb112.Controls.Add(Me.combo_componentes_tuberias_uniones)
        Me.Groupb112.Location = New System.Drawing.Point(16, 140)
        Me.Groupb112.Name = "Groupb112"
        Me.Groupb112.Size = New System.Drawing.Size(400, 88)
        Me.Groupb112.TabIndex = 139
        Me.Groupb112.TabStop = False
        Me.Groupb112.Text = Nothing
        '
        'Label717
        '
        Me.Label717.Location = New System.Drawing.Point(8, 16)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(376, 24)
        Me.Label717.TabIndex = 51
        Me.Label717.Text = "¿Qué uniones se usan? "
        '
        'combo_componentes_tuberias_uniones
        '
        Me.combo_componentes_tuberias_uniones.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_componentes_tuberias_uniones.ButtonColor = System.Drawing.SystemColors.Control
        Me.combo_componentes_tuberias_uniones.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_componentes_tuberias_uniones.Items.AddRange(New Object() {"Roscadas", "Soldadas", "Embridadas"})
        Me.combo_componentes_tuberias_uniones.Location = New System.Drawing.Point(10, 54)
        Me.combo_componentes_tuberias_uniones.Name = "combo_componentes_tuberias_uniones"
        Me.combo_componentes_tuberias_uniones.Size = New System.Drawing.Size(368, 21)
        Me.combo_componentes_tuberias_uniones.TabIndex = 140
        '
        'Groupb101
        '
        Me.Groupb101.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb101.Controls.Add(Me.Label704)
        Me.Groupb101.Controls.Add(Me.combo_componentes_tuberias_material)
        Me.Groupb101.Location = New System.Drawing.Point(16, 46)
        Me.Groupb101.Name = "Groupb101"
        Me.Groupb101.Size = New System.Drawing.Size(400, 88)
        Me.Groupb101.TabIndex = 138
        Me.Groupb101.TabStop = False
        Me.Groupb101.Text = Nothing
        '
        'Label704
        '
        Me.Label704.Location = New System.Drawing.Point(8, 16)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(376, 32)
        Me.Label704.TabIndex = 51
        Me.Label704.Text = "¿Qué material se utilizan en las tuberías del circuito primario.? "
        '
        'combo_componentes_tuberias_material
        '
        Me.combo_componentes_tuberias_material.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_componentes_tuberias_material.ButtonColor = System.Drawing.SystemColors.Control
        Me.combo_componentes_tuberias_material.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_componentes_tuberias_material.Items.AddRange(New Object() {"Cobre", "Acero"})
        Me.combo_componentes_tuberias_material.Location = New System.Drawing.Point(10, 54)
        Me.combo_componentes_tuberias_material.Name = "combo_componentes_tuberias_material"
        Me.combo_componentes_tuberias_material.Size = New System.Drawing.Size(368, 21)
        Me.combo_componentes_tuberias_material.TabIndex = 140
        '
        'Label706
        '
        Me.Label706.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label706.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label706.Location = New System.Drawing.Point(16, 8)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(780, 28)
        Me.Label706.TabIndex = 121
        Me.Label706.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
            " Tuberías"
        Me.Label706.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_37
        '
        Me.pnl_HE_Seccion4_37.Controls.Add(Me.Label709)
        Me.pnl_HE_Seccion4_37.Controls.Add(Me.Groupb103)
        Me.pnl_HE_Seccion4_37.Controls.Add(Me.Groupb104)
        Me.pnl_HE_Seccion4_37.Controls.Add(Me.Groupb106)
        Me.pnl_HE_Seccion4_37.Controls.Add(Me.Groupb108)
        Me.pnl_HE_Seccion4_37.Controls.Add(Me.Groupb111)
        Me.pnl_HE_Seccion4_37.Controls.Add(Me.TransPanel_bombas_sistema_pequeno)
        Me.pnl_HE_Seccion4_37.Controls.Add(Me.TransPanel_bombas_sistema_grande)
        Me.pnl_HE_Seccion4_37.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_37.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_37.Name = "pnl_HE_Seccion4_37"
        Me.pnl_HE_Seccion4_37.Size = New System.Drawing.Size(808, 532)
        Me.pnl_HE_Seccion4_37.TabIndex = 519
        Me.pnl_HE_Seccion4_37.Visible = False
        '
        'Label709
        '
        Me.Label709.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label709.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label709.Location = New System.Drawing.Point(16, 8)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(780, 28)
        Me.Label709.TabIndex = 121
        Me.Label709.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
            " Bombas de circulación"
        Me.Label709.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb103
        '
        Me.Groupb103.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb103.Controls.Add(Me.Control_advertencia85)
        Me.Groupb103.Controls.Add(Me.Label707)
        Me.Groupb103.Controls.Add(Me.radio_componentes_bombas_materiales_no)
        Me.Groupb103.Controls.Add(Me.radio_componentes_bombas_materiales_si)
        Me.Groupb103.Location = New System.Drawing.Point(16, 34)
        Me.Groupb103.Name = "Groupb103"
        Me.Groupb103.Size = New System.Drawing.Size(400, 108)
        Me.Groupb103.TabIndex = 138
        Me.Groupb103.TabStop = False
        Me.Groupb103.Text = Nothing
        '
        'Control_advertencia85
        '
        Me.Control_advertencia85.BackColor = System.Drawing.Color.White
        Me.Control_advertencia85.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia85.Location = New System.Drawing.Point(358, 74)
        Me.Control_advertencia85.mensaxe = "Deben ser compatibles (apartado 3.4.4.1 - HE4)"
        Me.Control_advertencia85.Name = "Control_advertencia85"
        Me.Control_advertencia85.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia85.TabIndex = 194
        Me.Control_advertencia85.Visible = False
        '
        'Label707
        '
        Me.Label707.Location = New System.Drawing.Point(8, 12)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(384, 48)
        Me.Label707.TabIndex = 51
        Me.Label707.Text = "¿Los materiales de la bomba del circuito primario son compatibles con las mezclas" & _
            " anticongelantes y en general con el fluido de trabajo utilizado?"
        '
        'radio_componentes_bombas_materiales_no
        '
        Me.radio_componentes_bombas_materiales_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_materiales_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_materiales_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_materiales_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_materiales_no.Location = New System.Drawing.Point(16, 82)
        Me.radio_componentes_bombas_materiales_no.Name = "radio_componentes_bombas_materiales_no"
        Me.radio_componentes_bombas_materiales_no.sAdvertencia = "Control_advertencia85"
        Me.radio_componentes_bombas_materiales_no.Size = New System.Drawing.Size(198, 17)
        Me.radio_componentes_bombas_materiales_no.TabIndex = 0
        Me.radio_componentes_bombas_materiales_no.Tag = "2"
        Me.radio_componentes_bombas_materiales_no.Text = "No"
        '
        'radio_componentes_bombas_materiales_si
        '
        Me.radio_componentes_bombas_materiales_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_materiales_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_materiales_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_materiales_si.Checked = True
        Me.radio_componentes_bombas_materiales_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_materiales_si.Location = New System.Drawing.Point(16, 66)
        Me.radio_componentes_bombas_materiales_si.Name = "radio_componentes_bombas_materiales_si"
        Me.radio_componentes_bombas_materiales_si.Size = New System.Drawing.Size(198, 17)
        Me.radio_componentes_bombas_materiales_si.sPanel = "TransPanel116"
        Me.radio_componentes_bombas_materiales_si.TabIndex = 1
        Me.radio_componentes_bombas_materiales_si.TabStop = True
        Me.radio_componentes_bombas_materiales_si.Tag = "1"
        Me.radio_componentes_bombas_materiales_si.Text = "Si"
        '
        'Groupb104
        '
        Me.Groupb104.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb104.Controls.Add(Me.Control_advertencia86)
        Me.Groupb104.Controls.Add(Me.Label708)
        Me.Groupb104.Controls.Add(Me.radio_componentes_bombas_caudal_nominal_no)
        Me.Groupb104.Controls.Add(Me.radio_componentes_bombas_caudal_nominal_si)
        Me.Groupb104.Location = New System.Drawing.Point(16, 138)
        Me.Groupb104.Name = "Groupb104"
        Me.Groupb104.Size = New System.Drawing.Size(400, 94)
        Me.Groupb104.TabIndex = 135
        Me.Groupb104.TabStop = False
        Me.Groupb104.Text = Nothing
        '
        'Control_advertencia86
        '
        Me.Control_advertencia86.BackColor = System.Drawing.Color.White
        Me.Control_advertencia86.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia86.Location = New System.Drawing.Point(356, 60)
        Me.Control_advertencia86.mensaxe = "Deben cumplirse las condiciones (apartado 3.4.4.2 - HE4)"
        Me.Control_advertencia86.Name = "Control_advertencia86"
        Me.Control_advertencia86.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia86.TabIndex = 195
        Me.Control_advertencia86.Visible = False
        '
        'Label708
        '
        Me.Label708.Location = New System.Drawing.Point(8, 12)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(384, 32)
        Me.Label708.TabIndex = 51
        Me.Label708.Text = "¿El caudal nominal será el igual caudal unitario de diseño multiplicado por la su" & _
            "perficie total de captadores en paralelo?"
        '
        'radio_componentes_bombas_caudal_nominal_no
        '
        Me.radio_componentes_bombas_caudal_nominal_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_caudal_nominal_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_caudal_nominal_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_caudal_nominal_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_caudal_nominal_no.Location = New System.Drawing.Point(16, 68)
        Me.radio_componentes_bombas_caudal_nominal_no.Name = "radio_componentes_bombas_caudal_nominal_no"
        Me.radio_componentes_bombas_caudal_nominal_no.sAdvertencia = "Control_advertencia86"
        Me.radio_componentes_bombas_caudal_nominal_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_caudal_nominal_no.TabIndex = 0
        Me.radio_componentes_bombas_caudal_nominal_no.Tag = "2"
        Me.radio_componentes_bombas_caudal_nominal_no.Text = "No"
        '
        'radio_componentes_bombas_caudal_nominal_si
        '
        Me.radio_componentes_bombas_caudal_nominal_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_caudal_nominal_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_caudal_nominal_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_caudal_nominal_si.Checked = True
        Me.radio_componentes_bombas_caudal_nominal_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_caudal_nominal_si.Location = New System.Drawing.Point(16, 52)
        Me.radio_componentes_bombas_caudal_nominal_si.Name = "radio_componentes_bombas_caudal_nominal_si"
        Me.radio_componentes_bombas_caudal_nominal_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_caudal_nominal_si.TabIndex = 1
        Me.radio_componentes_bombas_caudal_nominal_si.TabStop = True
        Me.radio_componentes_bombas_caudal_nominal_si.Tag = "1"
        Me.radio_componentes_bombas_caudal_nominal_si.Text = "Si"
        '
        'Groupb106
        '
        Me.Groupb106.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb106.Controls.Add(Me.Control_advertencia87)
        Me.Groupb106.Controls.Add(Me.Label711)
        Me.Groupb106.Controls.Add(Me.Control_radio_flat297)
        Me.Groupb106.Controls.Add(Me.Control_radio_flat298)
        Me.Groupb106.Location = New System.Drawing.Point(16, 228)
        Me.Groupb106.Name = "Groupb106"
        Me.Groupb106.Size = New System.Drawing.Size(400, 102)
        Me.Groupb106.TabIndex = 139
        Me.Groupb106.TabStop = False
        Me.Groupb106.Text = Nothing
        '
        'Control_advertencia87
        '
        Me.Control_advertencia87.BackColor = System.Drawing.Color.White
        Me.Control_advertencia87.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia87.Location = New System.Drawing.Point(356, 68)
        Me.Control_advertencia87.mensaxe = "Deben ser compatibles (apartado 3.4.4.1 - HE4)"
        Me.Control_advertencia87.Name = "Control_advertencia87"
        Me.Control_advertencia87.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia87.TabIndex = 196
        Me.Control_advertencia87.Visible = False
        '
        'Label711
        '
        Me.Label711.Location = New System.Drawing.Point(8, 12)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(384, 48)
        Me.Label711.TabIndex = 51
        Me.Label711.Text = "¿Los materiales de la bomba del circuito primario son compatibles con las mezclas" & _
            " anticongelantes y en general con el fluido de trabajo utilizado?"
        '
        'Control_radio_flat297
        '
        Me.Control_radio_flat297.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat297.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat297.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat297.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat297.Location = New System.Drawing.Point(16, 76)
        Me.Control_radio_flat297.Name = "Control_radio_flat297"
        Me.Control_radio_flat297.sAdvertencia = "Control_advertencia87"
        Me.Control_radio_flat297.Size = New System.Drawing.Size(216, 17)
        Me.Control_radio_flat297.TabIndex = 0
        Me.Control_radio_flat297.Tag = "2"
        Me.Control_radio_flat297.Text = "No"
        '
        'Control_radio_flat298
        '
        Me.Control_radio_flat298.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat298.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat298.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat298.Checked = True
        Me.Control_radio_flat298.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat298.Location = New System.Drawing.Point(16, 60)
        Me.Control_radio_flat298.Name = "Control_radio_flat298"
        Me.Control_radio_flat298.Size = New System.Drawing.Size(216, 17)
        Me.Control_radio_flat298.TabIndex = 1
        Me.Control_radio_flat298.TabStop = True
        Me.Control_radio_flat298.Tag = "1"
        Me.Control_radio_flat298.Text = "Si"
        '
        'Groupb108
        '
        Me.Groupb108.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb108.Controls.Add(Me.Label713)
        Me.Groupb108.Controls.Add(Me.radio_componentes_bombas_grande)
        Me.Groupb108.Controls.Add(Me.radio_componentes_bombas_pequenho)
        Me.Groupb108.Location = New System.Drawing.Point(16, 328)
        Me.Groupb108.Name = "Groupb108"
        Me.Groupb108.Size = New System.Drawing.Size(400, 110)
        Me.Groupb108.TabIndex = 140
        Me.Groupb108.TabStop = False
        Me.Groupb108.Text = Nothing
        '
        'Label713
        '
        Me.Label713.Location = New System.Drawing.Point(8, 16)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(384, 16)
        Me.Label713.TabIndex = 51
        Me.Label713.Text = "¿Qué tipo de sistema es? "
        '
        'radio_componentes_bombas_grande
        '
        Me.radio_componentes_bombas_grande.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_grande.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_grande.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_grande.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_grande.Location = New System.Drawing.Point(16, 84)
        Me.radio_componentes_bombas_grande.Name = "radio_componentes_bombas_grande"
        Me.radio_componentes_bombas_grande.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_grande.sPanel = "TransPanel_bombas_sistema_grande"
        Me.radio_componentes_bombas_grande.TabIndex = 0
        Me.radio_componentes_bombas_grande.Tag = "2"
        Me.radio_componentes_bombas_grande.Text = "Sistema Grande."
        '
        'radio_componentes_bombas_pequenho
        '
        Me.radio_componentes_bombas_pequenho.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_pequenho.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_pequenho.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_pequenho.Checked = True
        Me.radio_componentes_bombas_pequenho.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_pequenho.Location = New System.Drawing.Point(16, 66)
        Me.radio_componentes_bombas_pequenho.Name = "radio_componentes_bombas_pequenho"
        Me.radio_componentes_bombas_pequenho.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_pequenho.sPanel = "TransPanel_bombas_sistema_pequeno"
        Me.radio_componentes_bombas_pequenho.TabIndex = 1
        Me.radio_componentes_bombas_pequenho.TabStop = True
        Me.radio_componentes_bombas_pequenho.Tag = "1"
        Me.radio_componentes_bombas_pequenho.Text = "Sistema Pequeño."
        '
        'Groupb111
        '
        Me.Groupb111.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb111.Controls.Add(Me.Control_advertencia90)
        Me.Groupb111.Controls.Add(Me.Label716)
        Me.Groupb111.Controls.Add(Me.radio_componentes_bombas_purga_no)
        Me.Groupb111.Controls.Add(Me.radio_componentes_bombas_purga_si)
        Me.Groupb111.Location = New System.Drawing.Point(16, 436)
        Me.Groupb111.Name = "Groupb111"
        Me.Groupb111.Size = New System.Drawing.Size(400, 86)
        Me.Groupb111.TabIndex = 143
        Me.Groupb111.TabStop = False
        Me.Groupb111.Text = Nothing
        '
        'Control_advertencia90
        '
        Me.Control_advertencia90.BackColor = System.Drawing.Color.White
        Me.Control_advertencia90.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia90.Location = New System.Drawing.Point(354, 52)
        Me.Control_advertencia90.mensaxe = "La bomba debe permitir esa operación (apartado 3.4.4.5 - HE4)"
        Me.Control_advertencia90.Name = "Control_advertencia90"
        Me.Control_advertencia90.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia90.TabIndex = 197
        Me.Control_advertencia90.Visible = False
        '
        'Label716
        '
        Me.Label716.Location = New System.Drawing.Point(8, 12)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(384, 32)
        Me.Label716.TabIndex = 51
        Me.Label716.Text = "¿La bomba permitirá efectuar de forma simple la operación de desaireación o purga" & _
            ".?"
        '
        'radio_componentes_bombas_purga_no
        '
        Me.radio_componentes_bombas_purga_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_purga_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_purga_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_purga_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_purga_no.Location = New System.Drawing.Point(16, 60)
        Me.radio_componentes_bombas_purga_no.Name = "radio_componentes_bombas_purga_no"
        Me.radio_componentes_bombas_purga_no.sAdvertencia = "Control_advertencia90"
        Me.radio_componentes_bombas_purga_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_purga_no.TabIndex = 0
        Me.radio_componentes_bombas_purga_no.Tag = "2"
        Me.radio_componentes_bombas_purga_no.Text = "No"
        '
        'radio_componentes_bombas_purga_si
        '
        Me.radio_componentes_bombas_purga_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_purga_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_purga_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_purga_si.Checked = True
        Me.radio_componentes_bombas_purga_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_purga_si.Location = New System.Drawing.Point(16, 44)
        Me.radio_componentes_bombas_purga_si.Name = "radio_componentes_bombas_purga_si"
        Me.radio_componentes_bombas_purga_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_purga_si.sPanel = "TransPanel129"
    End Sub
End Class
