Partial Public Class Form_Proy_Ejecucion_sistema_estructural

    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "


    'Requerido por el Diseñador de Windows Forms
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proy_Ejecucion_sistema_estructural))
        '
        'Label44
        '
        Me.Label44.Size = New System.Drawing.Size(100, 28)
        Me.Label44.TabIndex = 7
        Me.Label44.Text = "Peso Propio"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dibujo_estructura
        '
        Me.dibujo_estructura.AutoScroll = True
        Me.dibujo_estructura.Location = New System.Drawing.Point(0, 56)
        Me.dibujo_estructura.Name = "dibujo_estructura"
        Me.dibujo_estructura.Size = New System.Drawing.Size(816, 440)
        Me.dibujo_estructura.TabIndex = 1
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 341
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 340
        Me.lb_titulo.Text = "Sistema estructural"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.dibujo_estructuras_forjado)
        Me.Panel9.Controls.Add(Me.Label38)
        Me.Panel9.Controls.Add(Me.lb_tipo_forjado)
        Me.Panel9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel9.Location = New System.Drawing.Point(8, 32)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(816, 532)
        Me.Panel9.TabIndex = 342
        '
        'dibujo_estructuras_forjado
        '
        Me.dibujo_estructuras_forjado.AutoScroll = True
        Me.dibujo_estructuras_forjado.Controls.Add(Me.TransPanel3)
        Me.dibujo_estructuras_forjado.Controls.Add(Me.TransPanel5)
        Me.dibujo_estructuras_forjado.Controls.Add(Me.TransPanel1)
        Me.dibujo_estructuras_forjado.Controls.Add(Me.TransPanel6)
        Me.dibujo_estructuras_forjado.Controls.Add(Me.TransPanel2)
        Me.dibujo_estructuras_forjado.Controls.Add(Me.TransPanel4)
        Me.dibujo_estructuras_forjado.idIdioma = 0
        Me.dibujo_estructuras_forjado.Location = New System.Drawing.Point(0, 56)
        Me.dibujo_estructuras_forjado.Name = "dibujo_estructuras_forjado"
        Me.dibujo_estructuras_forjado.paneles_caract = Nothing
        Me.dibujo_estructuras_forjado.Size = New System.Drawing.Size(816, 424)
        Me.dibujo_estructuras_forjado.TabIndex = 1
        '
        'TransPanel3
        '
        Me.TransPanel3.BackColor = System.Drawing.Color.Gray
        Me.TransPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel3.Controls.Add(Me.tbForj3_dato11)
        Me.TransPanel3.Controls.Add(Me.TPanel3_lb3)
        Me.TransPanel3.Controls.Add(Me.tbForj3_dato10)
        Me.TransPanel3.Controls.Add(Me.TPanel3_lb2)
        Me.TransPanel3.Controls.Add(Me.comboForj3_dato12)
        Me.TransPanel3.Controls.Add(Me.TPanel3_lb4)
        Me.TransPanel3.Controls.Add(Me.tbForj3_dato9)
        Me.TransPanel3.Controls.Add(Me.TPanel3_lb1)
        Me.TransPanel3.DATO10 = Nothing
        Me.TransPanel3.DATO11 = Nothing
        Me.TransPanel3.DATO11a = Nothing
        Me.TransPanel3.DATO12 = Nothing
        Me.TransPanel3.DATO3 = Nothing
        Me.TransPanel3.DATO8 = Nothing
        Me.TransPanel3.DATO9 = Nothing
        Me.TransPanel3.Location = New System.Drawing.Point(76, 240)
        Me.TransPanel3.Name = "TransPanel3"
        Me.TransPanel3.Size = New System.Drawing.Size(112, 112)
        Me.TransPanel3.TabIndex = 2
        '
        'tbForj3_dato11
        '
        Me.tbForj3_dato11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj3_dato11.Location = New System.Drawing.Point(16, 140)
        Me.tbForj3_dato11.Name = "tbForj3_dato11"
        Me.tbForj3_dato11.Size = New System.Drawing.Size(160, 24)
        Me.tbForj3_dato11.TabIndex = 7
        Me.tbForj3_dato11.Text = ""
        '
        'TPanel3_lb3
        '
        Me.TPanel3_lb3.BackColor = System.Drawing.Color.Transparent
        Me.TPanel3_lb3.ForeColor = System.Drawing.Color.Black
        Me.TPanel3_lb3.Location = New System.Drawing.Point(16, 116)
        Me.TPanel3_lb3.Name = "TPanel3_lb3"
        Me.TPanel3_lb3.Size = New System.Drawing.Size(308, 23)
        Me.TPanel3_lb3.TabIndex = 6
        Me.TPanel3_lb3.Text = "Espesor capa de compresion"
        '
        'tbForj3_dato10
        '
        Me.tbForj3_dato10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj3_dato10.Location = New System.Drawing.Point(16, 88)
        Me.tbForj3_dato10.Name = "tbForj3_dato10"
        Me.tbForj3_dato10.Size = New System.Drawing.Size(160, 24)
        Me.tbForj3_dato10.TabIndex = 5
        Me.tbForj3_dato10.Text = ""
        '
        'TPanel3_lb2
        '
        Me.TPanel3_lb2.BackColor = System.Drawing.Color.Transparent
        Me.TPanel3_lb2.ForeColor = System.Drawing.Color.Black
        Me.TPanel3_lb2.Location = New System.Drawing.Point(16, 64)
        Me.TPanel3_lb2.Name = "TPanel3_lb2"
        Me.TPanel3_lb2.Size = New System.Drawing.Size(304, 23)
        Me.TPanel3_lb2.TabIndex = 4
        Me.TPanel3_lb2.Text = "Intereje vigueta"
        '
        'comboForj3_dato12
        '
        Me.comboForj3_dato12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.comboForj3_dato12.ButtonColor = System.Drawing.SystemColors.Control
        Me.comboForj3_dato12.Items.AddRange(New Object() {"Casetones perdidos", "Bloques alig. de mortero", "Bloques alig. ceramicos", "Bloques alig. de poliester"})
        Me.comboForj3_dato12.Location = New System.Drawing.Point(16, 196)
        Me.comboForj3_dato12.Name = "comboForj3_dato12"
        Me.comboForj3_dato12.Size = New System.Drawing.Size(260, 24)
        Me.comboForj3_dato12.TabIndex = 3
        '
        'TPanel3_lb4
        '
        Me.TPanel3_lb4.BackColor = System.Drawing.Color.Transparent
        Me.TPanel3_lb4.ForeColor = System.Drawing.Color.Black
        Me.TPanel3_lb4.Location = New System.Drawing.Point(16, 172)
        Me.TPanel3_lb4.Name = "TPanel3_lb4"
        Me.TPanel3_lb4.Size = New System.Drawing.Size(300, 23)
        Me.TPanel3_lb4.TabIndex = 2
        Me.TPanel3_lb4.Text = "Tipo de bloque aligerante"
        '
        'tbForj3_dato9
        '
        Me.tbForj3_dato9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj3_dato9.Location = New System.Drawing.Point(16, 32)
        Me.tbForj3_dato9.Name = "tbForj3_dato9"
        Me.tbForj3_dato9.Size = New System.Drawing.Size(160, 24)
        Me.tbForj3_dato9.TabIndex = 1
        Me.tbForj3_dato9.Text = ""
        '
        'TPanel3_lb1
        '
        Me.TPanel3_lb1.BackColor = System.Drawing.Color.Transparent
        Me.TPanel3_lb1.ForeColor = System.Drawing.Color.Black
        Me.TPanel3_lb1.Location = New System.Drawing.Point(16, 8)
        Me.TPanel3_lb1.Name = "TPanel3_lb1"
        Me.TPanel3_lb1.Size = New System.Drawing.Size(300, 23)
        Me.TPanel3_lb1.TabIndex = 0
        Me.TPanel3_lb1.Text = "Ancho vigueta"
        '
        'TransPanel5
        '
        Me.TransPanel5.BackColor = System.Drawing.Color.Gray
        Me.TransPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel5.Controls.Add(Me.tbForj5_dato11a)
        Me.TransPanel5.Controls.Add(Me.tbForj5_dato11)
        Me.TransPanel5.Controls.Add(Me.TPanel5_lb1)
        Me.TransPanel5.Controls.Add(Me.TPanel5_lb2)
        Me.TransPanel5.DATO10 = Nothing
        Me.TransPanel5.DATO11 = Nothing
        Me.TransPanel5.DATO11a = Nothing
        Me.TransPanel5.DATO12 = Nothing
        Me.TransPanel5.DATO3 = Nothing
        Me.TransPanel5.DATO8 = Nothing
        Me.TransPanel5.DATO9 = Nothing
        Me.TransPanel5.Location = New System.Drawing.Point(224, 152)
        Me.TransPanel5.Name = "TransPanel5"
        Me.TransPanel5.Size = New System.Drawing.Size(100, 88)
        Me.TransPanel5.TabIndex = 4
        '
        'tbForj5_dato11a
        '
        Me.tbForj5_dato11a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj5_dato11a.Location = New System.Drawing.Point(16, 92)
        Me.tbForj5_dato11a.Name = "tbForj5_dato11a"
        Me.tbForj5_dato11a.Size = New System.Drawing.Size(160, 24)
        Me.tbForj5_dato11a.TabIndex = 8
        Me.tbForj5_dato11a.Text = ""
        '
        'tbForj5_dato11
        '
        Me.tbForj5_dato11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj5_dato11.Location = New System.Drawing.Point(16, 36)
        Me.tbForj5_dato11.Name = "tbForj5_dato11"
        Me.tbForj5_dato11.Size = New System.Drawing.Size(160, 24)
        Me.tbForj5_dato11.TabIndex = 7
        Me.tbForj5_dato11.Text = ""
        '
        'TPanel5_lb1
        '
        Me.TPanel5_lb1.BackColor = System.Drawing.Color.Transparent
        Me.TPanel5_lb1.ForeColor = System.Drawing.Color.Black
        Me.TPanel5_lb1.Location = New System.Drawing.Point(16, 12)
        Me.TPanel5_lb1.Name = "TPanel5_lb1"
        Me.TPanel5_lb1.Size = New System.Drawing.Size(308, 23)
        Me.TPanel5_lb1.TabIndex = 6
        Me.TPanel5_lb1.Text = "Espesor capa de compresion"
        '
        'TPanel5_lb2
        '
        Me.TPanel5_lb2.BackColor = System.Drawing.Color.Transparent
        Me.TPanel5_lb2.ForeColor = System.Drawing.Color.Black
        Me.TPanel5_lb2.Location = New System.Drawing.Point(16, 68)
        Me.TPanel5_lb2.Name = "TPanel5_lb2"
        Me.TPanel5_lb2.Size = New System.Drawing.Size(308, 23)
        Me.TPanel5_lb2.TabIndex = 2
        Me.TPanel5_lb2.Text = "Espesor del tablero de madera"
        '
        'TransPanel1
        '
        Me.TransPanel1.BackColor = System.Drawing.Color.Gray
        Me.TransPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel1.Controls.Add(Me.tbForj1_dato3)
        Me.TransPanel1.Controls.Add(Me.tbForj1_dato11)
        Me.TransPanel1.Controls.Add(Me.TPanel1_lb4)
        Me.TransPanel1.Controls.Add(Me.TPanel1_lb3)
        Me.TransPanel1.Controls.Add(Me.tbForj1_dato10)
        Me.TransPanel1.Controls.Add(Me.TPanel1_lb2)
        Me.TransPanel1.Controls.Add(Me.comboForj1_dato8)
        Me.TransPanel1.Controls.Add(Me.TPanel1_lb5)
        Me.TransPanel1.Controls.Add(Me.tbForj1_dato9)
        Me.TransPanel1.Controls.Add(Me.TPanel1_lb1)
        Me.TransPanel1.DATO10 = Nothing
        Me.TransPanel1.DATO11 = Nothing
        Me.TransPanel1.DATO11a = Nothing
        Me.TransPanel1.DATO12 = Nothing
        Me.TransPanel1.DATO3 = Nothing
        Me.TransPanel1.DATO8 = Nothing
        Me.TransPanel1.DATO9 = Nothing
        Me.TransPanel1.Location = New System.Drawing.Point(76, 56)
        Me.TransPanel1.Name = "TransPanel1"
        Me.TransPanel1.Size = New System.Drawing.Size(104, 76)
        Me.TransPanel1.TabIndex = 0
        '
        'tbForj1_dato3
        '
        Me.tbForj1_dato3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj1_dato3.Location = New System.Drawing.Point(16, 196)
        Me.tbForj1_dato3.Name = "tbForj1_dato3"
        Me.tbForj1_dato3.Size = New System.Drawing.Size(160, 24)
        Me.tbForj1_dato3.TabIndex = 11
        Me.tbForj1_dato3.Text = ""
        '
        'tbForj1_dato11
        '
        Me.tbForj1_dato11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj1_dato11.Location = New System.Drawing.Point(16, 140)
        Me.tbForj1_dato11.Name = "tbForj1_dato11"
        Me.tbForj1_dato11.Size = New System.Drawing.Size(160, 24)
        Me.tbForj1_dato11.TabIndex = 10
        Me.tbForj1_dato11.Text = ""
        '
        'TPanel1_lb4
        '
        Me.TPanel1_lb4.BackColor = System.Drawing.Color.Transparent
        Me.TPanel1_lb4.ForeColor = System.Drawing.Color.Black
        Me.TPanel1_lb4.Location = New System.Drawing.Point(16, 172)
        Me.TPanel1_lb4.Name = "TPanel1_lb4"
        Me.TPanel1_lb4.Size = New System.Drawing.Size(316, 23)
        Me.TPanel1_lb4.TabIndex = 8
        Me.TPanel1_lb4.Text = "Canto total del forjado"
        '
        'TPanel1_lb3
        '
        Me.TPanel1_lb3.BackColor = System.Drawing.Color.Transparent
        Me.TPanel1_lb3.ForeColor = System.Drawing.Color.Black
        Me.TPanel1_lb3.Location = New System.Drawing.Point(16, 116)
        Me.TPanel1_lb3.Name = "TPanel1_lb3"
        Me.TPanel1_lb3.Size = New System.Drawing.Size(308, 23)
        Me.TPanel1_lb3.TabIndex = 6
        Me.TPanel1_lb3.Text = "Espesor capa de compresion"
        '
        'tbForj1_dato10
        '
        Me.tbForj1_dato10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj1_dato10.Location = New System.Drawing.Point(16, 88)
        Me.tbForj1_dato10.Name = "tbForj1_dato10"
        Me.tbForj1_dato10.Size = New System.Drawing.Size(160, 24)
        Me.tbForj1_dato10.TabIndex = 5
        Me.tbForj1_dato10.Text = ""
        '
        'TPanel1_lb2
        '
        Me.TPanel1_lb2.BackColor = System.Drawing.Color.Transparent
        Me.TPanel1_lb2.ForeColor = System.Drawing.Color.Black
        Me.TPanel1_lb2.Location = New System.Drawing.Point(16, 64)
        Me.TPanel1_lb2.Name = "TPanel1_lb2"
        Me.TPanel1_lb2.Size = New System.Drawing.Size(296, 23)
        Me.TPanel1_lb2.TabIndex = 4
        Me.TPanel1_lb2.Text = "Intereje vigueta"
        '
        'comboForj1_dato8
        '
        Me.comboForj1_dato8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.comboForj1_dato8.ButtonColor = System.Drawing.SystemColors.Control
        Me.comboForj1_dato8.Items.AddRange(New Object() {"Bloques alig. de mortero", "Bloques alig. ceramicos", "Bloques alig. de poliester"})
        Me.comboForj1_dato8.Location = New System.Drawing.Point(16, 256)
        Me.comboForj1_dato8.Name = "comboForj1_dato8"
        Me.comboForj1_dato8.Size = New System.Drawing.Size(260, 24)
        Me.comboForj1_dato8.TabIndex = 3
        '
        'TPanel1_lb5
        '
        Me.TPanel1_lb5.BackColor = System.Drawing.Color.Transparent
        Me.TPanel1_lb5.ForeColor = System.Drawing.Color.Black
        Me.TPanel1_lb5.Location = New System.Drawing.Point(16, 232)
        Me.TPanel1_lb5.Name = "TPanel1_lb5"
        Me.TPanel1_lb5.Size = New System.Drawing.Size(312, 23)
        Me.TPanel1_lb5.TabIndex = 2
        Me.TPanel1_lb5.Text = "Tipo de bloque aligerante"
        '
        'tbForj1_dato9
        '
        Me.tbForj1_dato9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj1_dato9.Location = New System.Drawing.Point(16, 32)
        Me.tbForj1_dato9.Name = "tbForj1_dato9"
        Me.tbForj1_dato9.Size = New System.Drawing.Size(160, 24)
        Me.tbForj1_dato9.TabIndex = 1
        Me.tbForj1_dato9.Text = ""
        '
        'TPanel1_lb1
        '
        Me.TPanel1_lb1.BackColor = System.Drawing.Color.Transparent
        Me.TPanel1_lb1.ForeColor = System.Drawing.Color.Black
        Me.TPanel1_lb1.Location = New System.Drawing.Point(16, 8)
        Me.TPanel1_lb1.Name = "TPanel1_lb1"
        Me.TPanel1_lb1.Size = New System.Drawing.Size(296, 23)
        Me.TPanel1_lb1.TabIndex = 0
        Me.TPanel1_lb1.Text = "Ancho vigueta"
        '
        'TransPanel6
        '
        Me.TransPanel6.BackColor = System.Drawing.Color.Gray
        Me.TransPanel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel6.Controls.Add(Me.tbForj6_dato11a)
        Me.TransPanel6.Controls.Add(Me.TPanel6_lb1)
        Me.TransPanel6.DATO10 = Nothing
        Me.TransPanel6.DATO11 = Nothing
        Me.TransPanel6.DATO11a = Nothing
        Me.TransPanel6.DATO12 = Nothing
        Me.TransPanel6.DATO3 = Nothing
        Me.TransPanel6.DATO8 = Nothing
        Me.TransPanel6.DATO9 = Nothing
        Me.TransPanel6.Location = New System.Drawing.Point(224, 256)
        Me.TransPanel6.Name = "TransPanel6"
        Me.TransPanel6.Size = New System.Drawing.Size(100, 92)
        Me.TransPanel6.TabIndex = 5
        '
        'tbForj6_dato11a
        '
        Me.tbForj6_dato11a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj6_dato11a.Location = New System.Drawing.Point(16, 32)
        Me.tbForj6_dato11a.Name = "tbForj6_dato11a"
        Me.tbForj6_dato11a.Size = New System.Drawing.Size(160, 24)
        Me.tbForj6_dato11a.TabIndex = 8
        Me.tbForj6_dato11a.Text = ""
        '
        'TPanel6_lb1
        '
        Me.TPanel6_lb1.BackColor = System.Drawing.Color.Transparent
        Me.TPanel6_lb1.ForeColor = System.Drawing.Color.Black
        Me.TPanel6_lb1.Location = New System.Drawing.Point(12, 8)
        Me.TPanel6_lb1.Name = "TPanel6_lb1"
        Me.TPanel6_lb1.Size = New System.Drawing.Size(288, 23)
        Me.TPanel6_lb1.TabIndex = 2
        Me.TPanel6_lb1.Text = "Espesor del tablero"
        '
        'TransPanel2
        '
        Me.TransPanel2.BackColor = System.Drawing.Color.Gray
        Me.TransPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel2.Controls.Add(Me.tbForj2_dato11)
        Me.TransPanel2.Controls.Add(Me.TPanel2_lb1)
        Me.TransPanel2.DATO10 = Nothing
        Me.TransPanel2.DATO11 = Nothing
        Me.TransPanel2.DATO11a = Nothing
        Me.TransPanel2.DATO12 = Nothing
        Me.TransPanel2.DATO3 = Nothing
        Me.TransPanel2.DATO8 = Nothing
        Me.TransPanel2.DATO9 = Nothing
        Me.TransPanel2.Location = New System.Drawing.Point(76, 144)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(104, 80)
        Me.TransPanel2.TabIndex = 1
        '
        'tbForj2_dato11
        '
        Me.tbForj2_dato11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj2_dato11.Location = New System.Drawing.Point(16, 48)
        Me.tbForj2_dato11.Name = "tbForj2_dato11"
        Me.tbForj2_dato11.Size = New System.Drawing.Size(160, 24)
        Me.tbForj2_dato11.TabIndex = 9
        Me.tbForj2_dato11.Text = ""
        '
        'TPanel2_lb1
        '
        Me.TPanel2_lb1.BackColor = System.Drawing.Color.Transparent
        Me.TPanel2_lb1.ForeColor = System.Drawing.Color.Black
        Me.TPanel2_lb1.Location = New System.Drawing.Point(16, 24)
        Me.TPanel2_lb1.Name = "TPanel2_lb1"
        Me.TPanel2_lb1.Size = New System.Drawing.Size(328, 23)
        Me.TPanel2_lb1.TabIndex = 8
        Me.TPanel2_lb1.Text = "Espesor capa de compresion"
        '
        'TransPanel4
        '
        Me.TransPanel4.BackColor = System.Drawing.Color.Gray
        Me.TransPanel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel4.Controls.Add(Me.tbForj4_dato11)
        Me.TransPanel4.Controls.Add(Me.TPanel4_lb1)
        Me.TransPanel4.Controls.Add(Me.comboForj4_dato8)
        Me.TransPanel4.Controls.Add(Me.TPanel4_lb2)
        Me.TransPanel4.DATO10 = Nothing
        Me.TransPanel4.DATO11 = Nothing
        Me.TransPanel4.DATO11a = Nothing
        Me.TransPanel4.DATO12 = Nothing
        Me.TransPanel4.DATO3 = Nothing
        Me.TransPanel4.DATO8 = Nothing
        Me.TransPanel4.DATO9 = Nothing
        Me.TransPanel4.ForeColor = System.Drawing.Color.Black
        Me.TransPanel4.Location = New System.Drawing.Point(224, 56)
        Me.TransPanel4.Name = "TransPanel4"
        Me.TransPanel4.Size = New System.Drawing.Size(100, 88)
        Me.TransPanel4.TabIndex = 3
        '
        'tbForj4_dato11
        '
        Me.tbForj4_dato11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbForj4_dato11.Location = New System.Drawing.Point(16, 36)
        Me.tbForj4_dato11.Name = "tbForj4_dato11"
        Me.tbForj4_dato11.Size = New System.Drawing.Size(160, 24)
        Me.tbForj4_dato11.TabIndex = 7
        Me.tbForj4_dato11.Text = ""
        '
        'TPanel4_lb1
        '
        Me.TPanel4_lb1.BackColor = System.Drawing.Color.Transparent
        Me.TPanel4_lb1.Location = New System.Drawing.Point(16, 12)
        Me.TPanel4_lb1.Name = "TPanel4_lb1"
        Me.TPanel4_lb1.Size = New System.Drawing.Size(312, 23)
        Me.TPanel4_lb1.TabIndex = 6
        Me.TPanel4_lb1.Text = "Espesor capa de compresion"
        '
        'comboForj4_dato8
        '
        Me.comboForj4_dato8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.comboForj4_dato8.ButtonColor = System.Drawing.SystemColors.Control
        Me.comboForj4_dato8.Items.AddRange(New Object() {"Bloques alig. de mortero", "Bloques alig. ceramicos", "Bloques alig. de poliester"})
        Me.comboForj4_dato8.Location = New System.Drawing.Point(16, 92)
        Me.comboForj4_dato8.Name = "comboForj4_dato8"
        Me.comboForj4_dato8.Size = New System.Drawing.Size(260, 24)
        Me.comboForj4_dato8.TabIndex = 3
        '
        'TPanel4_lb2
        '
        Me.TPanel4_lb2.BackColor = System.Drawing.Color.Transparent
        Me.TPanel4_lb2.Location = New System.Drawing.Point(16, 68)
        Me.TPanel4_lb2.Name = "TPanel4_lb2"
        Me.TPanel4_lb2.Size = New System.Drawing.Size(312, 23)
        Me.TPanel4_lb2.TabIndex = 2
        Me.TPanel4_lb2.Text = "Tipo de bloque aligerante"
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(0, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(68, 24)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Planta"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tipo_forjado
        '
        Me.lb_tipo_forjado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_tipo_forjado.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tipo_forjado.Location = New System.Drawing.Point(76, 16)
        Me.lb_tipo_forjado.Name = "lb_tipo_forjado"
        Me.lb_tipo_forjado.Size = New System.Drawing.Size(244, 24)
        Me.lb_tipo_forjado.TabIndex = 2
        Me.lb_tipo_forjado.Text = "Tipo de forjado"
        Me.lb_tipo_forjado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_formigon
        '
        Me.Panel_formigon.Controls.Add(Me.lb_titulo_hormigon)
        Me.Panel_formigon.Controls.Add(Me.cbNivelControlEjecucion)
        Me.Panel_formigon.Controls.Add(Me.cbNivelControlAceroArmaduras)
        Me.Panel_formigon.Controls.Add(Me.cbDesignacionAceroArmaduras)
        Me.Panel_formigon.Controls.Add(Me.lb_calculo_hormigon)
        Me.Panel_formigon.Controls.Add(Me.Panel_calculo_hormigon)
        Me.Panel_formigon.Controls.Add(Me.lb_aviso_hormigon4)
        Me.Panel_formigon.Controls.Add(Me.lb_aviso_hormigon3)
        Me.Panel_formigon.Controls.Add(Me.tb_tam_arido2)
        Me.Panel_formigon.Controls.Add(Me.lb_tam_arido2)
        Me.Panel_formigon.Controls.Add(Me.lb_aviso_hormigon2)
        Me.Panel_formigon.Controls.Add(Me.lb_aviso_hormigon1)
        Me.Panel_formigon.Controls.Add(Me.tb_tam_arido1)
        Me.Panel_formigon.Controls.Add(Me.lb_tam_arido1)
        Me.Panel_formigon.Controls.Add(Me.lbNivelControlEjecucion)
        Me.Panel_formigon.Controls.Add(Me.lb_Ejecucion_Hormigon)
        Me.Panel_formigon.Controls.Add(Me.lbNivelControlAcero)
        Me.Panel_formigon.Controls.Add(Me.lb_AceroArmaduras)
        Me.Panel_formigon.Controls.Add(Me.lbDesignacionAceroArmaduras)
        Me.Panel_formigon.Controls.Add(Me.rd_situacion_accidental)
        Me.Panel_formigon.Controls.Add(Me.rd_situacion_persistente)
        Me.Panel_formigon.Controls.Add(Me.lb_situacion_proy_Hormigon)
        Me.Panel_formigon.Controls.Add(Me.lb_nivel_control)
        Me.Panel_formigon.Controls.Add(Me.cb_nivel_control)
        Me.Panel_formigon.Controls.Add(Me.lb_Consistencia)
        Me.Panel_formigon.Controls.Add(Me.cb_consistencia)
        Me.Panel_formigon.Controls.Add(Me.lb_tipo_cemento)
        Me.Panel_formigon.Controls.Add(Me.cb_tipo_cemento)
        Me.Panel_formigon.Controls.Add(Me.lb_caracteristicas_hormigon)
        Me.Panel_formigon.Controls.Add(Me.lb_resist_car28)
        Me.Panel_formigon.Controls.Add(Me.cb_resis_car_Formigon)
        Me.Panel_formigon.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_formigon.Location = New System.Drawing.Point(8, 32)
        Me.Panel_formigon.Name = "Panel_formigon"
        Me.Panel_formigon.Size = New System.Drawing.Size(816, 532)
        Me.Panel_formigon.TabIndex = 343
        Me.Panel_formigon.Visible = False
        '
        'lb_titulo_hormigon
        '
        Me.lb_titulo_hormigon.BackColor = System.Drawing.Color.White
        Me.lb_titulo_hormigon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_hormigon.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_hormigon.Location = New System.Drawing.Point(4, 4)
        Me.lb_titulo_hormigon.Name = "lb_titulo_hormigon"
        Me.lb_titulo_hormigon.Size = New System.Drawing.Size(404, 24)
        Me.lb_titulo_hormigon.TabIndex = 103
        Me.lb_titulo_hormigon.Text = "Estructura de hormigón"
        '
        'cbNivelControlEjecucion
        '
        Me.cbNivelControlEjecucion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cbNivelControlEjecucion.ButtonColor = System.Drawing.SystemColors.Control
        Me.cbNivelControlEjecucion.Items.AddRange(New Object() {"B 400 S", "B 500 S"})
        Me.cbNivelControlEjecucion.Location = New System.Drawing.Point(284, 364)
        Me.cbNivelControlEjecucion.Name = "cbNivelControlEjecucion"
        Me.cbNivelControlEjecucion.Size = New System.Drawing.Size(148, 24)
        Me.cbNivelControlEjecucion.TabIndex = 85
        '
        'cbNivelControlAceroArmaduras
        '
        Me.cbNivelControlAceroArmaduras.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cbNivelControlAceroArmaduras.ButtonColor = System.Drawing.SystemColors.Control
        Me.cbNivelControlAceroArmaduras.Items.AddRange(New Object() {"B 400 S", "B 500 S"})
        Me.cbNivelControlAceroArmaduras.Location = New System.Drawing.Point(284, 320)
        Me.cbNivelControlAceroArmaduras.Name = "cbNivelControlAceroArmaduras"
        Me.cbNivelControlAceroArmaduras.Size = New System.Drawing.Size(148, 24)
        Me.cbNivelControlAceroArmaduras.TabIndex = 80
        '
        'cbDesignacionAceroArmaduras
        '
        Me.cbDesignacionAceroArmaduras.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cbDesignacionAceroArmaduras.ButtonColor = System.Drawing.SystemColors.Control
        Me.cbDesignacionAceroArmaduras.Items.AddRange(New Object() {"B 400 S", "B 500 S"})
        Me.cbDesignacionAceroArmaduras.Location = New System.Drawing.Point(284, 296)
        Me.cbDesignacionAceroArmaduras.Name = "cbDesignacionAceroArmaduras"
        Me.cbDesignacionAceroArmaduras.Size = New System.Drawing.Size(148, 24)
        Me.cbDesignacionAceroArmaduras.TabIndex = 78
        '
        'lb_calculo_hormigon
        '
        Me.lb_calculo_hormigon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_calculo_hormigon.Location = New System.Drawing.Point(4, 396)
        Me.lb_calculo_hormigon.Name = "lb_calculo_hormigon"
        Me.lb_calculo_hormigon.Size = New System.Drawing.Size(532, 16)
        Me.lb_calculo_hormigon.TabIndex = 100
        Me.lb_calculo_hormigon.Text = "Tipo de cálculo utilizado:"
        '
        'Panel_calculo_hormigon
        '
        Me.Panel_calculo_hormigon.AutoScroll = True
        Me.Panel_calculo_hormigon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_calculo_hormigon.Controls.Add(Me.tipo_calculo_hor4)
        Me.Panel_calculo_hormigon.Controls.Add(Me.tipo_calculo_hor3)
        Me.Panel_calculo_hormigon.Controls.Add(Me.tipo_calculo_hor2)
        Me.Panel_calculo_hormigon.Controls.Add(Me.tipo_calculo_hor1)
        Me.Panel_calculo_hormigon.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_calculo_hormigon.Location = New System.Drawing.Point(16, 416)
        Me.Panel_calculo_hormigon.Name = "Panel_calculo_hormigon"
        Me.Panel_calculo_hormigon.Size = New System.Drawing.Size(400, 88)
        Me.Panel_calculo_hormigon.TabIndex = 99
        '
        'tipo_calculo_hor4
        '
        Me.tipo_calculo_hor4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_hor4.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_hor4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_hor4.Location = New System.Drawing.Point(8, 64)
        Me.tipo_calculo_hor4.Name = "tipo_calculo_hor4"
        Me.tipo_calculo_hor4.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_hor4.TabIndex = 18
        Me.tipo_calculo_hor4.Tag = "4"
        Me.tipo_calculo_hor4.Text = "Otros"
        '
        'tipo_calculo_hor3
        '
        Me.tipo_calculo_hor3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_hor3.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_hor3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_hor3.Location = New System.Drawing.Point(8, 44)
        Me.tipo_calculo_hor3.Name = "tipo_calculo_hor3"
        Me.tipo_calculo_hor3.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_hor3.TabIndex = 17
        Me.tipo_calculo_hor3.Tag = "3"
        Me.tipo_calculo_hor3.Text = "TRICALC"
        '
        'tipo_calculo_hor2
        '
        Me.tipo_calculo_hor2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_hor2.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_hor2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_hor2.Location = New System.Drawing.Point(8, 24)
        Me.tipo_calculo_hor2.Name = "tipo_calculo_hor2"
        Me.tipo_calculo_hor2.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_hor2.TabIndex = 16
        Me.tipo_calculo_hor2.Tag = "2"
        Me.tipo_calculo_hor2.Text = "CYPE"
        '
        'tipo_calculo_hor1
        '
        Me.tipo_calculo_hor1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_hor1.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_hor1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_hor1.Location = New System.Drawing.Point(8, 4)
        Me.tipo_calculo_hor1.Name = "tipo_calculo_hor1"
        Me.tipo_calculo_hor1.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_hor1.TabIndex = 15
        Me.tipo_calculo_hor1.Tag = "1"
        Me.tipo_calculo_hor1.Text = "Manual"
        '
        'lb_aviso_hormigon4
        '
        Me.lb_aviso_hormigon4.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.lb_aviso_hormigon4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_aviso_hormigon4.ForeColor = System.Drawing.Color.White
        Me.lb_aviso_hormigon4.Location = New System.Drawing.Point(460, 260)
        Me.lb_aviso_hormigon4.Name = "lb_aviso_hormigon4"
        Me.lb_aviso_hormigon4.Size = New System.Drawing.Size(332, 48)
        Me.lb_aviso_hormigon4.TabIndex = 94
        Me.lb_aviso_hormigon4.Text = "Aviso: Los áridos cuyo tamaño sea > 40 mm no están incluidos em la serie compleme" & _
        "ntaria  R-20 de la UNE-EN 933-2:96, habituales en España."
        Me.lb_aviso_hormigon4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_aviso_hormigon4.Visible = False
        '
        'lb_aviso_hormigon3
        '
        Me.lb_aviso_hormigon3.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.lb_aviso_hormigon3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_aviso_hormigon3.ForeColor = System.Drawing.Color.White
        Me.lb_aviso_hormigon3.Location = New System.Drawing.Point(460, 224)
        Me.lb_aviso_hormigon3.Name = "lb_aviso_hormigon3"
        Me.lb_aviso_hormigon3.Size = New System.Drawing.Size(332, 32)
        Me.lb_aviso_hormigon3.TabIndex = 93
        Me.lb_aviso_hormigon3.Text = "Aviso: Por debajo de 4 mm se considera arido fino. (EHE, Art. 28.2 ) Introduzca u" & _
        "n tamaño  de arido mayor."
        Me.lb_aviso_hormigon3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_aviso_hormigon3.Visible = False
        '
        'tb_tam_arido2
        '
        Me.tb_tam_arido2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_tam_arido2.Location = New System.Drawing.Point(288, 160)
        Me.tb_tam_arido2.Name = "tb_tam_arido2"
        Me.tb_tam_arido2.Size = New System.Drawing.Size(140, 24)
        Me.tb_tam_arido2.TabIndex = 92
        Me.tb_tam_arido2.Text = "0"
        Me.tb_tam_arido2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_tam_arido2
        '
        Me.lb_tam_arido2.BackColor = System.Drawing.Color.Transparent
        Me.lb_tam_arido2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tam_arido2.Location = New System.Drawing.Point(12, 160)
        Me.lb_tam_arido2.Name = "lb_tam_arido2"
        Me.lb_tam_arido2.Size = New System.Drawing.Size(240, 32)
        Me.lb_tam_arido2.TabIndex = 91
        Me.lb_tam_arido2.Text = "Tamaño máximo do árido  en muros y soportes (mm)"
        '
        'lb_aviso_hormigon2
        '
        Me.lb_aviso_hormigon2.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.lb_aviso_hormigon2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_aviso_hormigon2.ForeColor = System.Drawing.Color.White
        Me.lb_aviso_hormigon2.Location = New System.Drawing.Point(460, 156)
        Me.lb_aviso_hormigon2.Name = "lb_aviso_hormigon2"
        Me.lb_aviso_hormigon2.Size = New System.Drawing.Size(332, 48)
        Me.lb_aviso_hormigon2.TabIndex = 90
        Me.lb_aviso_hormigon2.Text = "Aviso: Los áridos cuyo tamaño sea > 40 mm no están incluidos em la serie compleme" & _
        "ntaria  R-20 de la UNE-EN 933-2:96, habituales en España."
        Me.lb_aviso_hormigon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_aviso_hormigon2.Visible = False
        '
        'lb_aviso_hormigon1
        '
        Me.lb_aviso_hormigon1.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.lb_aviso_hormigon1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_aviso_hormigon1.ForeColor = System.Drawing.Color.White
        Me.lb_aviso_hormigon1.Location = New System.Drawing.Point(460, 120)
        Me.lb_aviso_hormigon1.Name = "lb_aviso_hormigon1"
        Me.lb_aviso_hormigon1.Size = New System.Drawing.Size(332, 32)
        Me.lb_aviso_hormigon1.TabIndex = 89
        Me.lb_aviso_hormigon1.Text = "Aviso: Por debajo de 4 mm se considera arido fino. (EHE, Art. 28.2 ) Introduzca u" & _
        "n tamaño  de arido mayor."
        Me.lb_aviso_hormigon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_aviso_hormigon1.Visible = False
        '
        'tb_tam_arido1
        '
        Me.tb_tam_arido1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_tam_arido1.Location = New System.Drawing.Point(288, 108)
        Me.tb_tam_arido1.Name = "tb_tam_arido1"
        Me.tb_tam_arido1.Size = New System.Drawing.Size(140, 24)
        Me.tb_tam_arido1.TabIndex = 88
        Me.tb_tam_arido1.Text = "0"
        Me.tb_tam_arido1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_tam_arido1
        '
        Me.lb_tam_arido1.BackColor = System.Drawing.Color.Transparent
        Me.lb_tam_arido1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tam_arido1.Location = New System.Drawing.Point(12, 112)
        Me.lb_tam_arido1.Name = "lb_tam_arido1"
        Me.lb_tam_arido1.Size = New System.Drawing.Size(240, 32)
        Me.lb_tam_arido1.TabIndex = 87
        Me.lb_tam_arido1.Text = "Tamaño máximo do árido  en forjados vigas y losas (mm)"

    End Sub


#End Region


End Class
