Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Certificacion_Proyecto))
        '
        'Groupb1
        '
        Me.Groupb1.Location = New System.Drawing.Point(24, 16)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(760, 514)
        Me.Groupb1.TabIndex = 384
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Opción general"
        '
        'Control_informacion6
        '
        Me.Control_informacion6.BackColor = System.Drawing.Color.White
        Me.Control_informacion6.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion6.Location = New System.Drawing.Point(224, 36)
        Me.Control_informacion6.Name = "Control_informacion6"
        Me.Control_informacion6.Size = New System.Drawing.Size(28, 28)
        Me.Control_informacion6.TabIndex = 387
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 22)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Introduzca los valores:"
        '
        'Groupb3
        '
        Me.Groupb3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb3.Controls.Add(Me.tb_Is)
        Me.Groupb3.Controls.Add(Me.tb_R)
        Me.Groupb3.Controls.Add(Me.tb_Ir)
        Me.Groupb3.Controls.Add(Me.tb_Io)
        Me.Groupb3.Controls.Add(Me.lb_Rprima)
        Me.Groupb3.Controls.Add(Me.lb_Ir)
        Me.Groupb3.Controls.Add(Me.lb_Is)
        Me.Groupb3.Controls.Add(Me.lb_R)
        Me.Groupb3.Controls.Add(Me.lb_Io)
        Me.Groupb3.Controls.Add(Me.tb_Rprima)
        Me.Groupb3.Controls.Add(Me.Label7)
        Me.Groupb3.Controls.Add(Me.Label10)
        Me.Groupb3.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.Groupb3.Location = New System.Drawing.Point(36, 38)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(246, 244)
        Me.Groupb3.TabIndex = 27
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = Nothing
        '
        'tb_Is
        '
        Me.tb_Is.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Is.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Is.Location = New System.Drawing.Point(128, 160)
        Me.tb_Is.Name = "tb_Is"
        Me.tb_Is.Size = New System.Drawing.Size(98, 26)
        Me.tb_Is.TabIndex = 23
        Me.tb_Is.Tag = "4"
        Me.tb_Is.Text = ""
        Me.tb_Is.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_R
        '
        Me.tb_R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_R.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_R.Location = New System.Drawing.Point(128, 96)
        Me.tb_R.Name = "tb_R"
        Me.tb_R.Size = New System.Drawing.Size(98, 26)
        Me.tb_R.TabIndex = 22
        Me.tb_R.Tag = "3"
        Me.tb_R.Text = ""
        Me.tb_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_Ir
        '
        Me.tb_Ir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Ir.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Ir.Location = New System.Drawing.Point(128, 64)
        Me.tb_Ir.Name = "tb_Ir"
        Me.tb_Ir.Size = New System.Drawing.Size(98, 26)
        Me.tb_Ir.TabIndex = 21
        Me.tb_Ir.Tag = "2"
        Me.tb_Ir.Text = ""
        Me.tb_Ir.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_Io
        '
        Me.tb_Io.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Io.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Io.Location = New System.Drawing.Point(128, 32)
        Me.tb_Io.Name = "tb_Io"
        Me.tb_Io.Size = New System.Drawing.Size(98, 26)
        Me.tb_Io.TabIndex = 20
        Me.tb_Io.Tag = "1"
        Me.tb_Io.Text = ""
        Me.tb_Io.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_Rprima
        '
        Me.lb_Rprima.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Rprima.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Rprima.Location = New System.Drawing.Point(16, 192)
        Me.lb_Rprima.Name = "lb_Rprima"
        Me.lb_Rprima.Size = New System.Drawing.Size(48, 28)
        Me.lb_Rprima.TabIndex = 9
        Me.lb_Rprima.Text = "R´"
        '
        'lb_Ir
        '
        Me.lb_Ir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Ir.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Ir.Image = CType(resources.GetObject("lb_Ir.Image"), System.Drawing.Image)
        Me.lb_Ir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_Ir.Location = New System.Drawing.Point(14, 62)
        Me.lb_Ir.Name = "lb_Ir"
        Me.lb_Ir.Size = New System.Drawing.Size(48, 28)
        Me.lb_Ir.TabIndex = 7
        '
        'lb_Is
        '
        Me.lb_Is.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Is.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Is.Image = CType(resources.GetObject("lb_Is.Image"), System.Drawing.Image)
        Me.lb_Is.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_Is.Location = New System.Drawing.Point(16, 160)
        Me.lb_Is.Name = "lb_Is"
        Me.lb_Is.Size = New System.Drawing.Size(48, 26)
        Me.lb_Is.TabIndex = 5
        '
        'lb_R
        '
        Me.lb_R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_R.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_R.Location = New System.Drawing.Point(16, 96)
        Me.lb_R.Name = "lb_R"
        Me.lb_R.Size = New System.Drawing.Size(48, 28)
        Me.lb_R.TabIndex = 3
        Me.lb_R.Text = "R"
        '
        'lb_Io
        '
        Me.lb_Io.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Io.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Io.Location = New System.Drawing.Point(18, 36)
        Me.lb_Io.Name = "lb_Io"
        Me.lb_Io.Size = New System.Drawing.Size(48, 30)
        Me.lb_Io.TabIndex = 1
        Me.lb_Io.Text = "Io"
        '
        'tb_Rprima
        '
        Me.tb_Rprima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Rprima.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Rprima.Location = New System.Drawing.Point(128, 192)
        Me.tb_Rprima.Name = "tb_Rprima"
        Me.tb_Rprima.Size = New System.Drawing.Size(98, 26)
        Me.tb_Rprima.TabIndex = 24
        Me.tb_Rprima.Tag = "5"
        Me.tb_Rprima.Text = ""
        Me.tb_Rprima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label7.Location = New System.Drawing.Point(16, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 32)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Ir"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label10.Location = New System.Drawing.Point(16, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 32)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Is"
        '
        'lb_valor_C2
        '
        Me.lb_valor_C2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_valor_C2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_valor_C2.Location = New System.Drawing.Point(600, 214)
        Me.lb_valor_C2.Name = "lb_valor_C2"
        Me.lb_valor_C2.Size = New System.Drawing.Size(64, 30)
        Me.lb_valor_C2.TabIndex = 26
        Me.lb_valor_C2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_valor_C1
        '
        Me.lb_valor_C1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_valor_C1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_valor_C1.Location = New System.Drawing.Point(600, 98)
        Me.lb_valor_C1.Name = "lb_valor_C1"
        Me.lb_valor_C1.Size = New System.Drawing.Size(64, 30)
        Me.lb_valor_C1.TabIndex = 25
        Me.lb_valor_C1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(346, 310)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(379, 192)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 16
        Me.PictureBox3.TabStop = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(346, 286)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 20)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Según:"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(568, 216)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 23)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "="
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(564, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 23)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "="
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(346, 168)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(378, 112)
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(346, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(378, 112)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.Panel_etiqueta)
        Me.Groupb2.Controls.Add(Me.Label13)
        Me.Groupb2.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.Groupb2.Location = New System.Drawing.Point(36, 296)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(246, 210)
        Me.Groupb2.TabIndex = 19
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = Nothing
        '
        'Panel_etiqueta
        '
        Me.Panel_etiqueta.Controls.Add(Me.lb_certificacion_etiqueta)
        Me.Panel_etiqueta.Location = New System.Drawing.Point(12, 100)
        Me.Panel_etiqueta.Name = "Panel_etiqueta"
        Me.Panel_etiqueta.Size = New System.Drawing.Size(228, 58)
        Me.Panel_etiqueta.TabIndex = 19
        '
        'lb_certificacion_etiqueta
        '
        Me.lb_certificacion_etiqueta.BackColor = System.Drawing.Color.White
        Me.lb_certificacion_etiqueta.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_certificacion_etiqueta.ForeColor = System.Drawing.Color.White
        Me.lb_certificacion_etiqueta.Location = New System.Drawing.Point(6, 26)
        Me.lb_certificacion_etiqueta.Name = "lb_certificacion_etiqueta"
        Me.lb_certificacion_etiqueta.Size = New System.Drawing.Size(186, 26)
        Me.lb_certificacion_etiqueta.TabIndex = 18
        Me.lb_certificacion_etiqueta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(26, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(216, 50)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Calificación de eficiencia energética del edificio:"
        '
        'Panel_Titulo_seccion_02
        '
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label16)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label17)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label18)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label19)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Panel4)
        Me.Panel_Titulo_seccion_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_02.Location = New System.Drawing.Point(8, 28)
        Me.Panel_Titulo_seccion_02.Name = "Panel_Titulo_seccion_02"
        Me.Panel_Titulo_seccion_02.Size = New System.Drawing.Size(817, 540)
        Me.Panel_Titulo_seccion_02.TabIndex = 392
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(676, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 32)
        Me.Label16.TabIndex = 131
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(110, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 40)
        Me.Label17.TabIndex = 130
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(128, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(552, 32)
        Me.Label18.TabIndex = 126
        Me.Label18.Text = "Certificación de Proyecto"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(124, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(560, 56)
        Me.Label19.TabIndex = 128
        Me.Label19.Text = "Eficiencia energética"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.lb_Panel02_03)
        Me.Panel4.Controls.Add(Me.lb_Panel02_02)
        Me.Panel4.Controls.Add(Me.lb_Panel02_01)
        Me.Panel4.Location = New System.Drawing.Point(128, 176)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(552, 316)
        Me.Panel4.TabIndex = 127
        '
        'lb_Panel02_03
        '
        Me.lb_Panel02_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_03.Location = New System.Drawing.Point(4, 70)
        Me.lb_Panel02_03.Name = "lb_Panel02_03"
        Me.lb_Panel02_03.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel02_03.TabIndex = 3
        Me.lb_Panel02_03.Text = "3. Etiqueta de Eficiencia Energética"
        '
        'lb_Panel02_02
        '
        Me.lb_Panel02_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_02.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel02_02.Location = New System.Drawing.Point(4, 40)
        Me.lb_Panel02_02.Name = "lb_Panel02_02"
        Me.lb_Panel02_02.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel02_02.TabIndex = 1
        Me.lb_Panel02_02.Text = "2. Certificado de Proyecto"
        '
        'lb_Panel02_01
        '
        Me.lb_Panel02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Panel02_01.Name = "lb_Panel02_01"
        Me.lb_Panel02_01.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel02_01.TabIndex = 0
        Me.lb_Panel02_01.Text = "1. Certificación de Proyecto"
        '
        'Panel0_simplificada
        '
        Me.Panel0_simplificada.Controls.Add(Me.TransPanel1)
        Me.Panel0_simplificada.Controls.Add(Me.Groupb6)
        Me.Panel0_simplificada.Controls.Add(Me.Label27)
        Me.Panel0_simplificada.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel0_simplificada.Location = New System.Drawing.Point(10, 32)
        Me.Panel0_simplificada.Name = "Panel0_simplificada"
        Me.Panel0_simplificada.Size = New System.Drawing.Size(817, 540)
        Me.Panel0_simplificada.TabIndex = 393
        '
        'TransPanel1
        '
        Me.TransPanel1.Alto_fijo = 178
        Me.TransPanel1.Ancho_fijo = 760
        Me.TransPanel1.BackColor = System.Drawing.Color.White
        Me.TransPanel1.Controls.Add(Me.Groupb5)
        Me.TransPanel1.DATO10 = Nothing
        Me.TransPanel1.DATO11 = Nothing
        Me.TransPanel1.DATO11a = Nothing
        Me.TransPanel1.DATO12 = Nothing
        Me.TransPanel1.DATO3 = Nothing
        Me.TransPanel1.DATO8 = Nothing
        Me.TransPanel1.DATO9 = Nothing
        Me.TransPanel1.Location = New System.Drawing.Point(18, 224)
        Me.TransPanel1.Name = "TransPanel1"
        Me.TransPanel1.Size = New System.Drawing.Size(760, 176)
        Me.TransPanel1.TabIndex = 386
        Me.TransPanel1.Tag = "1"
        '
        'Groupb5
        '
        Me.Groupb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.Control_ir_a1)
        Me.Groupb5.Controls.Add(Me.Label78)
        Me.Groupb5.Controls.Add(Me.lb_ZonaClimatica)
        Me.Groupb5.Controls.Add(Me.Label20)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Groupb5.Location = New System.Drawing.Point(-1, -10)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(761, 186)
        Me.Groupb5.TabIndex = 137
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = "Zona climática"
        '
        'Control_ir_a1
        '
        Me.Control_ir_a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_ir_a1.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_ir_a1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a1.Location = New System.Drawing.Point(492, 48)
        Me.Control_ir_a1.Name = "Control_ir_a1"
        Me.Control_ir_a1.Size = New System.Drawing.Size(34, 26)
        Me.Control_ir_a1.TabIndex = 31
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(526, 48)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(230, 50)
        Me.Label78.TabIndex = 30
        Me.Label78.Text = "Este valor se obtiene del apartado ""Justificación del DB-HE"" del Proyecto Ejecuc" & _
            "ión."
        '
        'lb_ZonaClimatica
        '
        Me.lb_ZonaClimatica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ZonaClimatica.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.lb_ZonaClimatica.Location = New System.Drawing.Point(364, 48)
        Me.lb_ZonaClimatica.Name = "lb_ZonaClimatica"
        Me.lb_ZonaClimatica.Size = New System.Drawing.Size(120, 26)
        Me.lb_ZonaClimatica.TabIndex = 29
        Me.lb_ZonaClimatica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(340, 22)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Zona climática:"
        '
        'Groupb6
        '
        Me.Groupb6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb6.Controls.Add(Me.tb_compacidad)
        Me.Groupb6.Controls.Add(Me.tb_superficie_compacidad)
        Me.Groupb6.Controls.Add(Me.tb_volumen_compacidad)
        Me.Groupb6.Controls.Add(Me.Label23)
        Me.Groupb6.Controls.Add(Me.Label22)
        Me.Groupb6.Controls.Add(Me.Label21)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(18, 32)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(760, 148)
        Me.Groupb6.TabIndex = 383
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = "Compacidad"
        '
        'tb_compacidad
        '
        Me.tb_compacidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_compacidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_compacidad.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_compacidad.Location = New System.Drawing.Point(364, 108)
        Me.tb_compacidad.Name = "tb_compacidad"
        Me.tb_compacidad.ReadOnly = True
        Me.tb_compacidad.Size = New System.Drawing.Size(120, 26)
        Me.tb_compacidad.TabIndex = 25
        Me.tb_compacidad.Tag = "2"
        Me.tb_compacidad.Text = ""
        Me.tb_compacidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_superficie_compacidad
        '
        Me.tb_superficie_compacidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_superficie_compacidad.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_superficie_compacidad.Location = New System.Drawing.Point(364, 74)
        Me.tb_superficie_compacidad.Name = "tb_superficie_compacidad"
        Me.tb_superficie_compacidad.Size = New System.Drawing.Size(120, 26)
        Me.tb_superficie_compacidad.TabIndex = 23
        Me.tb_superficie_compacidad.Tag = "2"
        Me.tb_superficie_compacidad.Text = ""
        Me.tb_superficie_compacidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_volumen_compacidad
        '
        Me.tb_volumen_compacidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_volumen_compacidad.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_volumen_compacidad.Location = New System.Drawing.Point(364, 42)
        Me.tb_volumen_compacidad.Name = "tb_volumen_compacidad"
        Me.tb_volumen_compacidad.Size = New System.Drawing.Size(120, 26)
        Me.tb_volumen_compacidad.TabIndex = 22
        Me.tb_volumen_compacidad.Tag = "1"
        Me.tb_volumen_compacidad.Text = ""
        Me.tb_volumen_compacidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(14, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(306, 22)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "Valor de compacidad:"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(16, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(306, 22)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Volumen del edificio (m³):"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(14, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(306, 22)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Superficie de la envolvente térmica (m²):"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(25, 214)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 18)
        Me.Label27.TabIndex = 387
        Me.Label27.Text = "Zona climática"
        '
        'ControlData1
        '
        Me.ControlData1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ControlData1.Location = New System.Drawing.Point(432, -4)
        Me.ControlData1.Name = "ControlData1"
        Me.ControlData1.Size = New System.Drawing.Size(160, 172)
        Me.ControlData1.TabIndex = 394
        Me.ControlData1.Visible = False
        '
        'Panel1_bb
        '
        Me.Panel1_bb.Controls.Add(Me.Rtb_opcion_general)
        Me.Panel1_bb.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1_bb.Location = New System.Drawing.Point(8, 30)
        Me.Panel1_bb.Name = "Panel1_bb"
        Me.Panel1_bb.Size = New System.Drawing.Size(817, 540)
        Me.Panel1_bb.TabIndex = 395
        '
        'Rtb_opcion_general
        '
        Me.Rtb_opcion_general.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rtb_opcion_general.Location = New System.Drawing.Point(64, 16)
        Me.Rtb_opcion_general.Name = "Rtb_opcion_general"
        Me.Rtb_opcion_general.Size = New System.Drawing.Size(696, 504)
        Me.Rtb_opcion_general.TabIndex = 0
        Me.Rtb_opcion_general.Text = ""
        '
        'Panel_Titulo_seccion_03
        '
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label29)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label37)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label43)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label45)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Panel3)
        Me.Panel_Titulo_seccion_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_03.Location = New System.Drawing.Point(8, 28)
        Me.Panel_Titulo_seccion_03.Name = "Panel_Titulo_seccion_03"
        Me.Panel_Titulo_seccion_03.Size = New System.Drawing.Size(817, 540)
        Me.Panel_Titulo_seccion_03.TabIndex = 396
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(676, 144)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 32)
        Me.Label29.TabIndex = 131
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(110, 144)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(20, 40)
        Me.Label37.TabIndex = 130
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(128, 144)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(552, 32)
        Me.Label43.TabIndex = 126
        Me.Label43.Text = "Certificación de Proyecto"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(124, 80)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(560, 56)
        Me.Label45.TabIndex = 128
        Me.Label45.Text = "Eficiencia energética"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.lb_Panel03_03)
        Me.Panel3.Controls.Add(Me.lb_Panel03_02)
        Me.Panel3.Controls.Add(Me.lb_Panel03_01)
        Me.Panel3.Location = New System.Drawing.Point(128, 176)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(552, 316)
        Me.Panel3.TabIndex = 127
        '
        'lb_Panel03_03
        '
        Me.lb_Panel03_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_03.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel03_03.Location = New System.Drawing.Point(4, 70)
        Me.lb_Panel03_03.Name = "lb_Panel03_03"
        Me.lb_Panel03_03.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel03_03.TabIndex = 3
        Me.lb_Panel03_03.Text = "3. Etiqueta de Eficiencia Energética"
        '
        'lb_Panel03_02
        '
        Me.lb_Panel03_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_02.Location = New System.Drawing.Point(4, 40)
        Me.lb_Panel03_02.Name = "lb_Panel03_02"
        Me.lb_Panel03_02.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel03_02.TabIndex = 1
        Me.lb_Panel03_02.Text = "2. Certificado de Proyecto"
        '
        'lb_Panel03_01
        '
        Me.lb_Panel03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Panel03_01.Name = "lb_Panel03_01"
        Me.lb_Panel03_01.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel03_01.TabIndex = 0
        Me.lb_Panel03_01.Text = "1. Certificación de Proyecto"
        '
        'frm_LE_Certificacion_Proyecto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel1_b)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.Panel0_simplificada)
        Me.Controls.Add(Me.Panel_Titulo_seccion_03)
        Me.Controls.Add(Me.Panel_Titulo_seccion_02)
        Me.Controls.Add(Me.TextControl_08_invisible)
        Me.Controls.Add(Me.ControlData1)
        Me.Controls.Add(Me.Panel_Titulo_seccion_01)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1_bb)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 116
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_LE_Certificacion_Proyecto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel_Titulo_seccion_01.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel_etiqueta_simplificada.ResumeLayout(False)
        Me.Panel1_edificio.ResumeLayout(False)
        Me.Panel_combos_proyecto_edif.ResumeLayout(False)
        Me.Panel1_opcion3_edif.ResumeLayout(False)
        Me.Panel1_opcion2_edif.ResumeLayout(False)
        Me.Panel1_opcion1_edif.ResumeLayout(False)
        Me.Panel1_vivienda.ResumeLayout(False)
        Me.Panel_combos_proyecto_viv.ResumeLayout(False)
        Me.Panel1_opcion3.ResumeLayout(False)
        Me.Panel1_opcion2.ResumeLayout(False)
        Me.Panel1_opcion1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel_etiqueta_eficiencia.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel_P00_01.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
        Me.Gb_P00_01.ResumeLayout(False)
        Me.Panel1_b.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Panel_etiqueta.ResumeLayout(False)
        Me.Panel_Titulo_seccion_02.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel0_simplificada.ResumeLayout(False)
        Me.TransPanel1.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.Groupb6.ResumeLayout(False)
        Me.Panel1_bb.ResumeLayout(False)
        Me.Panel_Titulo_seccion_03.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
