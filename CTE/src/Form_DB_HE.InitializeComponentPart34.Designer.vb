Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart34()
        Dim resources As New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Me.Groupb3.Controls.Add(Me.radio_apartado5_no)
        Me.Groupb3.Controls.Add(Me.radio_apartado5_si)
        Me.Groupb3.Controls.Add(Me.Label304)
        Me.Groupb3.Location = New System.Drawing.Point(12, 288)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(516, 104)
        Me.Groupb3.TabIndex = 123
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = Nothing
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(484, 16)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 119
        Me.PictureBox7.TabStop = False
        '
        'radio_apartado5_no
        '
        Me.radio_apartado5_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_apartado5_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_apartado5_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_apartado5_no.Location = New System.Drawing.Point(24, 76)
        Me.radio_apartado5_no.Name = "radio_apartado5_no"
        Me.radio_apartado5_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_apartado5_no.TabIndex = 0
        Me.radio_apartado5_no.Tag = "2"
        Me.radio_apartado5_no.Text = "No"
        '
        'radio_apartado5_si
        '
        Me.radio_apartado5_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_apartado5_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_apartado5_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_apartado5_si.Location = New System.Drawing.Point(24, 52)
        Me.radio_apartado5_si.Name = "radio_apartado5_si"
        Me.radio_apartado5_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_apartado5_si.TabIndex = 1
        Me.radio_apartado5_si.Tag = "1"
        Me.radio_apartado5_si.Text = "Si"
        '
        'Label304
        '
        Me.Label304.Location = New System.Drawing.Point(12, 20)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(464, 32)
        Me.Label304.TabIndex = 51
        Me.Label304.Text = "¿Durante la construcción de los edificios se comprabarán las indicaciones descrit" & _
            "as en el apartado 5?"
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.PictureBox6)
        Me.Groupb2.Controls.Add(Me.radio_productos_construccion_no)
        Me.Groupb2.Controls.Add(Me.radio_productos_construccion_si)
        Me.Groupb2.Controls.Add(Me.Label117)
        Me.Groupb2.Location = New System.Drawing.Point(12, 168)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(516, 104)
        Me.Groupb2.TabIndex = 122
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = Nothing
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(484, 16)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 119
        Me.PictureBox6.TabStop = False
        '
        'radio_productos_construccion_no
        '
        Me.radio_productos_construccion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_productos_construccion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_productos_construccion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_productos_construccion_no.Location = New System.Drawing.Point(24, 76)
        Me.radio_productos_construccion_no.Name = "radio_productos_construccion_no"
        Me.radio_productos_construccion_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_productos_construccion_no.TabIndex = 0
        Me.radio_productos_construccion_no.Tag = "2"
        Me.radio_productos_construccion_no.Text = "No"
        '
        'radio_productos_construccion_si
        '
        Me.radio_productos_construccion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_productos_construccion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_productos_construccion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_productos_construccion_si.Location = New System.Drawing.Point(24, 52)
        Me.radio_productos_construccion_si.Name = "radio_productos_construccion_si"
        Me.radio_productos_construccion_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_productos_construccion_si.TabIndex = 1
        Me.radio_productos_construccion_si.Tag = "1"
        Me.radio_productos_construccion_si.Text = "Si"
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(12, 20)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(484, 20)
        Me.Label117.TabIndex = 51
        Me.Label117.Text = "¿Se cumplen las características exigibles a los productos de construcción?"
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.PictureBox5)
        Me.Groupb1.Controls.Add(Me.radio_apendice_terminologia_HE1_no)
        Me.Groupb1.Controls.Add(Me.radio_apendice_terminologia_HE1_si)
        Me.Groupb1.Controls.Add(Me.Label338)
        Me.Groupb1.Location = New System.Drawing.Point(12, 48)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(516, 104)
        Me.Groupb1.TabIndex = 121
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = Nothing
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(484, 16)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 119
        Me.PictureBox5.TabStop = False
        '
        'radio_apendice_terminologia_HE1_no
        '
        Me.radio_apendice_terminologia_HE1_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_apendice_terminologia_HE1_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_apendice_terminologia_HE1_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_apendice_terminologia_HE1_no.Location = New System.Drawing.Point(24, 76)
        Me.radio_apendice_terminologia_HE1_no.Name = "radio_apendice_terminologia_HE1_no"
        Me.radio_apendice_terminologia_HE1_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_apendice_terminologia_HE1_no.TabIndex = 0
        Me.radio_apendice_terminologia_HE1_no.Tag = "2"
        Me.radio_apendice_terminologia_HE1_no.Text = "No"
        '
        'radio_apendice_terminologia_HE1_si
        '
        Me.radio_apendice_terminologia_HE1_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_apendice_terminologia_HE1_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_apendice_terminologia_HE1_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_apendice_terminologia_HE1_si.Location = New System.Drawing.Point(24, 52)
        Me.radio_apendice_terminologia_HE1_si.Name = "radio_apendice_terminologia_HE1_si"
        Me.radio_apendice_terminologia_HE1_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_apendice_terminologia_HE1_si.TabIndex = 1
        Me.radio_apendice_terminologia_HE1_si.Tag = "1"
        Me.radio_apendice_terminologia_HE1_si.Text = "Si"
        '
        'Label338
        '
        Me.Label338.Location = New System.Drawing.Point(12, 20)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(484, 20)
        Me.Label338.TabIndex = 51
        Me.Label338.Text = "¿Desea incorporar el Apéndice de terminología de la sección HE 1?"
        '
        'Label337
        '
        Me.Label337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label337.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(12, 8)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(780, 28)
        Me.Label337.TabIndex = 120
        Me.Label337.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion1_20
        '
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label436)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label433)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label434)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label435)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label432)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label431)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label430)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label218)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label220)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label221)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label223)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.TransPanel7)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label449)
        Me.pnl_HE_Seccion1_20.Controls.Add(Me.Label450)
        Me.pnl_HE_Seccion1_20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_20.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_20.Name = "pnl_HE_Seccion1_20"
        Me.pnl_HE_Seccion1_20.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_20.TabIndex = 460
        Me.pnl_HE_Seccion1_20.Visible = False
        '
        'Label436
        '
        Me.Label436.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.Location = New System.Drawing.Point(720, 84)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(44, 16)
        Me.Label436.TabIndex = 190
        Me.Label436.Text = "Capa 7"
        '
        'Label433
        '
        Me.Label433.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.Location = New System.Drawing.Point(672, 84)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(44, 16)
        Me.Label433.TabIndex = 189
        Me.Label433.Text = "Capa 6"
        '
        'Label434
        '
        Me.Label434.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.Location = New System.Drawing.Point(624, 84)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(44, 16)
        Me.Label434.TabIndex = 188
        Me.Label434.Text = "Capa 5"
        '
        'Label435
        '
        Me.Label435.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.Location = New System.Drawing.Point(576, 84)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(44, 16)
        Me.Label435.TabIndex = 187
        Me.Label435.Text = "Capa 4"
        '
        'Label432
        '
        Me.Label432.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.Location = New System.Drawing.Point(528, 84)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(44, 16)
        Me.Label432.TabIndex = 186
        Me.Label432.Text = "Capa 3"
        '
        'Label431
        '
        Me.Label431.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.Location = New System.Drawing.Point(480, 84)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(44, 16)
        Me.Label431.TabIndex = 185
        Me.Label431.Text = "Capa 2"
        '
        'Label430
        '
        Me.Label430.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(432, 84)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(44, 16)
        Me.Label430.TabIndex = 184
        Me.Label430.Text = "Capa 1"
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.White
        Me.Label218.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(156, 60)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(108, 40)
        Me.Label218.TabIndex = 179
        Me.Label218.Text = "Clase de higrometría"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.White
        Me.Label220.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(260, 60)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(120, 40)
        Me.Label220.TabIndex = 183
        Me.Label220.Text = "Condensaciones superficiales"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.White
        Me.Label221.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(376, 68)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(408, 16)
        Me.Label221.TabIndex = 182
        Me.Label221.Text = "Condensaciones intersticiales"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.White
        Me.Label223.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(12, 60)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(148, 40)
        Me.Label223.TabIndex = 180
        Me.Label223.Text = "Tipos"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel7
        '
        Me.TransPanel7.Alto_fijo = 388
        Me.TransPanel7.Ancho_fijo = 212
        Me.TransPanel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel7.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1)
        Me.TransPanel7.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2)
        Me.TransPanel7.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3)
        Me.TransPanel7.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4)
        Me.TransPanel7.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5)
        Me.TransPanel7.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6)
        Me.TransPanel7.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7)
        Me.TransPanel7.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8)
        Me.TransPanel7.DATO10 = Nothing
        Me.TransPanel7.DATO11 = Nothing
        Me.TransPanel7.DATO11a = Nothing
        Me.TransPanel7.DATO12 = Nothing
        Me.TransPanel7.DATO3 = Nothing
        Me.TransPanel7.DATO8 = Nothing
        Me.TransPanel7.DATO9 = Nothing
        Me.TransPanel7.Location = New System.Drawing.Point(12, 100)
        Me.TransPanel7.Name = "TransPanel7"
        Me.TransPanel7.Size = New System.Drawing.Size(772, 424)
        Me.TransPanel7.TabIndex = 181
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_alta1
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Location = New System.Drawing.Point(4, 0)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Name = "Control_DB_HE_ficha_condensaciones_paramentos_alta1"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.TabIndex = 7
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Tag = "1"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta1.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_alta2
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Location = New System.Drawing.Point(4, 52)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Name = "Control_DB_HE_ficha_condensaciones_paramentos_alta2"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.TabIndex = 6
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Tag = "2"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta2.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_alta3
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Location = New System.Drawing.Point(4, 104)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Name = "Control_DB_HE_ficha_condensaciones_paramentos_alta3"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.TabIndex = 5
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Tag = "3"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta3.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_alta4
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Location = New System.Drawing.Point(4, 156)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Name = "Control_DB_HE_ficha_condensaciones_paramentos_alta4"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.TabIndex = 4
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Tag = "4"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta4.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_alta5
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Location = New System.Drawing.Point(4, 208)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Name = "Control_DB_HE_ficha_condensaciones_paramentos_alta5"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.TabIndex = 3
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Tag = "5"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta5.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_alta6
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Location = New System.Drawing.Point(4, 260)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Name = "Control_DB_HE_ficha_condensaciones_paramentos_alta6"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.TabIndex = 2
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Tag = "6"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta6.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_alta7
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Location = New System.Drawing.Point(4, 312)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Name = "Control_DB_HE_ficha_condensaciones_paramentos_alta7"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.TabIndex = 1
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Tag = "7"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta7.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_alta8
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Location = New System.Drawing.Point(4, 364)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Name = "Control_DB_HE_ficha_condensaciones_paramentos_alta8"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.TabIndex = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Tag = "8"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_alta8.Tipo = Nothing
        '
        'Label449
        '
        Me.Label449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label449.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.Location = New System.Drawing.Point(12, 8)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(780, 28)
        Me.Label449.TabIndex = 120
        Me.Label449.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label450
        '
        Me.Label450.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label450.Location = New System.Drawing.Point(16, 40)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(608, 24)
        Me.Label450.TabIndex = 51
        Me.Label450.Text = "CONFORMIDAD- Condensaciones. Zonas de alta carga térmica"
        '
        'pnl_HE_Seccion1_19
        '
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.ctr_advertencia_max_alta9)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.ctr_advertencia_max_alta1)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.ctr_advertencia_max_alta2)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.ctr_advertencia_max_alta3)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.ctr_advertencia_max_alta4)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.ctr_advertencia_max_alta5)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.ctr_advertencia_max_alta6)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.ctr_advertencia_max_alta7)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.ctr_advertencia_max_alta8)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.TransPanel16)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.Label490)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.Label491)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.Label492)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.Label493)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.Label452)
        Me.pnl_HE_Seccion1_19.Controls.Add(Me.Label453)
        Me.pnl_HE_Seccion1_19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_19.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion1_19.Name = "pnl_HE_Seccion1_19"
        Me.pnl_HE_Seccion1_19.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_19.TabIndex = 461
        Me.pnl_HE_Seccion1_19.Visible = False
        '
        'ctr_advertencia_max_alta9
        '
        Me.ctr_advertencia_max_alta9.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta9.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_alta9.Location = New System.Drawing.Point(728, 436)
        Me.ctr_advertencia_max_alta9.mensaxe = "Se ha superado el límite máximo de transmitancia térmica"
        Me.ctr_advertencia_max_alta9.Name = "ctr_advertencia_max_alta9"
        Me.ctr_advertencia_max_alta9.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_alta9.TabIndex = 229
        Me.ctr_advertencia_max_alta9.Visible = False
        '
        'ctr_advertencia_max_alta1
        '
        Me.ctr_advertencia_max_alta1.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta1.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_alta1.Location = New System.Drawing.Point(728, 136)
        Me.ctr_advertencia_max_alta1.mensaxe = "Se ha superado el límite máximo de transmitancia térmica"
        Me.ctr_advertencia_max_alta1.Name = "ctr_advertencia_max_alta1"
        Me.ctr_advertencia_max_alta1.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_alta1.TabIndex = 228
        Me.ctr_advertencia_max_alta1.Visible = False
        '
        'ctr_advertencia_max_alta2
        '
        Me.ctr_advertencia_max_alta2.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta2.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_alta2.Location = New System.Drawing.Point(728, 180)
        Me.ctr_advertencia_max_alta2.mensaxe = "Se ha superado el límite máximo de transmitancia térmica"
        Me.ctr_advertencia_max_alta2.Name = "ctr_advertencia_max_alta2"
        Me.ctr_advertencia_max_alta2.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_alta2.TabIndex = 227
        Me.ctr_advertencia_max_alta2.Visible = False
        '
        'ctr_advertencia_max_alta3
        '
        Me.ctr_advertencia_max_alta3.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta3.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_alta3.Location = New System.Drawing.Point(728, 224)
        Me.ctr_advertencia_max_alta3.mensaxe = "Se ha superado el límite máximo de transmitancia térmica"
        Me.ctr_advertencia_max_alta3.Name = "ctr_advertencia_max_alta3"
        Me.ctr_advertencia_max_alta3.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_alta3.TabIndex = 226
        Me.ctr_advertencia_max_alta3.Visible = False
        '
        'ctr_advertencia_max_alta4
        '
        Me.ctr_advertencia_max_alta4.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta4.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_alta4.Location = New System.Drawing.Point(728, 260)
        Me.ctr_advertencia_max_alta4.mensaxe = "Se ha superado el límite máximo de transmitancia térmica"
        Me.ctr_advertencia_max_alta4.Name = "ctr_advertencia_max_alta4"
        Me.ctr_advertencia_max_alta4.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_alta4.TabIndex = 225
        Me.ctr_advertencia_max_alta4.Visible = False
        '
        'ctr_advertencia_max_alta5
        '
        Me.ctr_advertencia_max_alta5.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta5.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_alta5.Location = New System.Drawing.Point(728, 296)
        Me.ctr_advertencia_max_alta5.mensaxe = "Se ha superado el límite máximo de transmitancia térmica"
        Me.ctr_advertencia_max_alta5.Name = "ctr_advertencia_max_alta5"
        Me.ctr_advertencia_max_alta5.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_alta5.TabIndex = 224
        Me.ctr_advertencia_max_alta5.Visible = False
        '
        'ctr_advertencia_max_alta6
        '
        Me.ctr_advertencia_max_alta6.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta6.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_alta6.Location = New System.Drawing.Point(728, 328)
        Me.ctr_advertencia_max_alta6.mensaxe = "Se ha superado el límite máximo de transmitancia térmica"
        Me.ctr_advertencia_max_alta6.Name = "ctr_advertencia_max_alta6"
        Me.ctr_advertencia_max_alta6.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_alta6.TabIndex = 223
        Me.ctr_advertencia_max_alta6.Visible = False
        '
        'ctr_advertencia_max_alta7
        '
        Me.ctr_advertencia_max_alta7.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta7.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_alta7.Location = New System.Drawing.Point(728, 360)
        Me.ctr_advertencia_max_alta7.mensaxe = "Se ha superado el límite máximo de transmitancia térmica"
        Me.ctr_advertencia_max_alta7.Name = "ctr_advertencia_max_alta7"
        Me.ctr_advertencia_max_alta7.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_alta7.TabIndex = 222
        Me.ctr_advertencia_max_alta7.Visible = False
        '
        'ctr_advertencia_max_alta8
        '
        Me.ctr_advertencia_max_alta8.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta8.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_alta8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_alta8.Location = New System.Drawing.Point(728, 392)
        Me.ctr_advertencia_max_alta8.mensaxe = "Se ha superado el límite máximo de transmitancia térmica"
        Me.ctr_advertencia_max_alta8.Name = "ctr_advertencia_max_alta8"
        Me.ctr_advertencia_max_alta8.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_alta8.TabIndex = 221
        Me.ctr_advertencia_max_alta8.Visible = False
        '
        'TransPanel16
        '
        Me.TransPanel16.Alto_fijo = 388
        Me.TransPanel16.Ancho_fijo = 212
        Me.TransPanel16.BackColor = System.Drawing.Color.White
        Me.TransPanel16.Controls.Add(Me.Groupb13)
        Me.TransPanel16.Controls.Add(Me.Groupb14)
        Me.TransPanel16.Controls.Add(Me.Groupb15)
        Me.TransPanel16.Controls.Add(Me.Groupb16)
        Me.TransPanel16.Controls.Add(Me.Groupb17)
        Me.TransPanel16.Controls.Add(Me.Groupb18)
        Me.TransPanel16.Controls.Add(Me.Groupb19)
        Me.TransPanel16.Controls.Add(Me.Groupb20)
        Me.TransPanel16.Controls.Add(Me.Groupb21)
        Me.TransPanel16.DATO10 = Nothing
        Me.TransPanel16.DATO11 = Nothing
        Me.TransPanel16.DATO11a = Nothing
        Me.TransPanel16.DATO12 = Nothing
        Me.TransPanel16.DATO3 = Nothing
        Me.TransPanel16.DATO8 = Nothing
        Me.TransPanel16.DATO9 = Nothing
    End Sub

End Class
