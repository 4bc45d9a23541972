Imports formulario_resx
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.Groupb233.Controls.Add(Me.Control_advertencia_P16_02)
        Me.Groupb233.Controls.Add(Me.Radio_P16_02_Si_01_Si)
        Me.Groupb233.Controls.Add(Me.Radio_P16_02_Si_01_No)
        Me.Groupb233.Controls.Add(Me.Label207)
        Me.Groupb233.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb233.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb233.Name = "Groupb233"
        Me.Groupb233.Size = New System.Drawing.Size(380, 116)
        Me.Groupb233.TabIndex = 166
        Me.Groupb233.TabStop = False
        Me.Groupb233.Text = Nothing
        '
        'Control_informacion_P16_02
        '
        Me.Control_informacion_P16_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P16_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P16_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P16_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P16_02.Name = "Control_informacion_P16_02"
        Me.Control_informacion_P16_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P16_02.TabIndex = 175
        '
        'Control_advertencia_P16_02
        '
        Me.Control_advertencia_P16_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P16_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P16_02.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P16_02.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P16_02.Name = "Control_advertencia_P16_02"
        Me.Control_advertencia_P16_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P16_02.TabIndex = 87
        Me.Control_advertencia_P16_02.Visible = False
        '
        'Radio_P16_02_Si_01_Si
        '
        Me.Radio_P16_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_Si_01_Si.Checked = True
        Me.Radio_P16_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_02_Si_01_Si.Name = "Radio_P16_02_Si_01_Si"
        Me.Radio_P16_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_Si_01_Si.TabIndex = 0
        Me.Radio_P16_02_Si_01_Si.TabStop = True
        Me.Radio_P16_02_Si_01_Si.Tag = "1"
        Me.Radio_P16_02_Si_01_Si.Text = "Si"
        '
        'Radio_P16_02_Si_01_No
        '
        Me.Radio_P16_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P16_02_Si_01_No.Name = "Radio_P16_02_Si_01_No"
        Me.Radio_P16_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_Si_01_No.TabIndex = 1
        Me.Radio_P16_02_Si_01_No.Tag = "2"
        Me.Radio_P16_02_Si_01_No.Text = "No"
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(8, 12)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(342, 60)
        Me.Label207.TabIndex = 73
        Me.Label207.Text = "¿Cuando el aislante térmico está en contacto con la capa de impermeabilización, a" & _
            "mbos materiales serán compatibles; o, en caso contrario se dispondrá una capa se" & _
            "paradora entre ellos? (Apartado 2.4.3.2.2)"
        '
        'Panel_DB_HS_17_01
        '
        Me.Panel_DB_HS_17_01.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_17_01.Controls.Add(Me.Label166)
        Me.Panel_DB_HS_17_01.Controls.Add(Me.Groupb100)
        Me.Panel_DB_HS_17_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_17_01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_17_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_17_01.Name = "Panel_DB_HS_17_01"
        Me.Panel_DB_HS_17_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_17_01.TabIndex = 437
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.White
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label166.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(5, 8)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(807, 40)
        Me.Label166.TabIndex = 128
        Me.Label166.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb100
        '
        Me.Groupb100.BackColor = System.Drawing.Color.White
        Me.Groupb100.BorderColor = System.Drawing.Color.Black
        Me.Groupb100.Controls.Add(Me.Groupb101)
        Me.Groupb100.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb100.Location = New System.Drawing.Point(4, 60)
        Me.Groupb100.Name = "Groupb100"
        Me.Groupb100.Size = New System.Drawing.Size(809, 456)
        Me.Groupb100.TabIndex = 139
        Me.Groupb100.TabStop = False
        Me.Groupb100.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb101
        '
        Me.Groupb101.BorderColor = System.Drawing.Color.Black
        Me.Groupb101.Controls.Add(Me.Groupb102)
        Me.Groupb101.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb101.Location = New System.Drawing.Point(4, 22)
        Me.Groupb101.Name = "Groupb101"
        Me.Groupb101.Size = New System.Drawing.Size(801, 430)
        Me.Groupb101.TabIndex = 147
        Me.Groupb101.TabStop = False
        Me.Groupb101.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb102
        '
        Me.Groupb102.BorderColor = System.Drawing.Color.Black
        Me.Groupb102.Controls.Add(Me.TransPanel5)
        Me.Groupb102.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb102.Location = New System.Drawing.Point(4, 22)
        Me.Groupb102.Name = "Groupb102"
        Me.Groupb102.Size = New System.Drawing.Size(792, 404)
        Me.Groupb102.TabIndex = 144
        Me.Groupb102.TabStop = False
        Me.Groupb102.Text = "Capa de impermeabilización (artículo 2.4.3.3)"
        '
        'TransPanel5
        '
        Me.TransPanel5.Alto_fijo = 275
        Me.TransPanel5.Ancho_fijo = 782
        Me.TransPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel5.Controls.Add(Me.Groupb103)
        Me.TransPanel5.DATO10 = Nothing
        Me.TransPanel5.DATO11 = Nothing
        Me.TransPanel5.DATO11a = Nothing
        Me.TransPanel5.DATO12 = Nothing
        Me.TransPanel5.DATO3 = Nothing
        Me.TransPanel5.DATO8 = Nothing
        Me.TransPanel5.DATO9 = Nothing
        Me.TransPanel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel5.Location = New System.Drawing.Point(5, 28)
        Me.TransPanel5.Name = "TransPanel5"
        Me.TransPanel5.Size = New System.Drawing.Size(379, 275)
        Me.TransPanel5.TabIndex = 182
        '
        'Groupb103
        '
        Me.Groupb103.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb103.BorderColor = System.Drawing.Color.Black
        Me.Groupb103.Controls.Add(Me.Control_interrogacion_P17_01_01)
        Me.Groupb103.Controls.Add(Me.Ckb_P17_01_05)
        Me.Groupb103.Controls.Add(Me.Ckb_P17_01_06)
        Me.Groupb103.Controls.Add(Me.Ckb_P17_01_03)
        Me.Groupb103.Controls.Add(Me.Ckb_P17_01_04)
        Me.Groupb103.Controls.Add(Me.Control_informacion_P17_01_01)
        Me.Groupb103.Controls.Add(Me.Ckb_P17_01_01)
        Me.Groupb103.Controls.Add(Me.Label258)
        Me.Groupb103.Controls.Add(Me.Ckb_P17_01_02)
        Me.Groupb103.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb103.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb103.Name = "Groupb103"
        Me.Groupb103.Size = New System.Drawing.Size(380, 284)
        Me.Groupb103.TabIndex = 166
        Me.Groupb103.TabStop = False
        Me.Groupb103.Text = Nothing
        '
        'Control_interrogacion_P17_01_01
        '
        Me.Control_interrogacion_P17_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P17_01_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P17_01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P17_01_01.Location = New System.Drawing.Point(350, 222)
        Me.Control_interrogacion_P17_01_01.mensaxe = "Se pueden usar los materiales especificados u otro material que produzca el mismo" & _
            " efecto (Apartado 2.4.3.3.2)"
        Me.Control_interrogacion_P17_01_01.Name = "Control_interrogacion_P17_01_01"
        Me.Control_interrogacion_P17_01_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P17_01_01.TabIndex = 158
        '
        'Ckb_P17_01_05
        '
        Me.Ckb_P17_01_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P17_01_05.Location = New System.Drawing.Point(24, 186)
        Me.Ckb_P17_01_05.Name = "Ckb_P17_01_05"
        Me.Ckb_P17_01_05.Size = New System.Drawing.Size(304, 30)
        Me.Ckb_P17_01_05.TabIndex = 156
        Me.Ckb_P17_01_05.Tag = "1"
        Me.Ckb_P17_01_05.Text = "Sistema de placas. (Apartado 2.4.3.3.5)"
        '
        'Ckb_P17_01_06
        '
        Me.Ckb_P17_01_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P17_01_06.Location = New System.Drawing.Point(24, 220)
        Me.Ckb_P17_01_06.Name = "Ckb_P17_01_06"
        Me.Ckb_P17_01_06.Size = New System.Drawing.Size(304, 30)
        Me.Ckb_P17_01_06.TabIndex = 157
        Me.Ckb_P17_01_06.Tag = "1"
        Me.Ckb_P17_01_06.Text = "Otro tipo"
        '
        'Ckb_P17_01_03
        '
        Me.Ckb_P17_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P17_01_03.Location = New System.Drawing.Point(24, 118)
        Me.Ckb_P17_01_03.Name = "Ckb_P17_01_03"
        Me.Ckb_P17_01_03.Size = New System.Drawing.Size(304, 30)
        Me.Ckb_P17_01_03.TabIndex = 153
        Me.Ckb_P17_01_03.Tag = "1"
        Me.Ckb_P17_01_03.Text = "etileno propileno dieno monómero (Apartado 2.4.3.3.3)"
        '
        'Ckb_P17_01_04
        '
        Me.Ckb_P17_01_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P17_01_04.Location = New System.Drawing.Point(24, 152)
        Me.Ckb_P17_01_04.Name = "Ckb_P17_01_04"
        Me.Ckb_P17_01_04.Size = New System.Drawing.Size(304, 30)
        Me.Ckb_P17_01_04.TabIndex = 154
        Me.Ckb_P17_01_04.Tag = "1"
        Me.Ckb_P17_01_04.Text = "Poliolefinas. (Apartado 2.4.3.3.4)"
        '
        'Control_informacion_P17_01_01
        '
        Me.Control_informacion_P17_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P17_01_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P17_01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P17_01_01.Location = New System.Drawing.Point(350, 16)
        Me.Control_informacion_P17_01_01.Name = "Control_informacion_P17_01_01"
        Me.Control_informacion_P17_01_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P17_01_01.TabIndex = 152
        '
        'Ckb_P17_01_01
        '
        Me.Ckb_P17_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P17_01_01.Location = New System.Drawing.Point(24, 50)
        Me.Ckb_P17_01_01.Name = "Ckb_P17_01_01"
        Me.Ckb_P17_01_01.Size = New System.Drawing.Size(304, 30)
        Me.Ckb_P17_01_01.TabIndex = 88
        Me.Ckb_P17_01_01.Tag = "1"
        Me.Ckb_P17_01_01.Text = "materiales bituminosos y bituminosos modificados (Apartado 2.4.3.3.1)"
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(8, 12)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(342, 22)
        Me.Label258.TabIndex = 73
        Me.Label258.Text = "¿De que tipo de capa de impermeabilización se dispone?"
        '
        'Ckb_P17_01_02
        '
        Me.Ckb_P17_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P17_01_02.Location = New System.Drawing.Point(24, 84)
        Me.Ckb_P17_01_02.Name = "Ckb_P17_01_02"
        Me.Ckb_P17_01_02.Size = New System.Drawing.Size(304, 30)
        Me.Ckb_P17_01_02.TabIndex = 151
        Me.Ckb_P17_01_02.Tag = "1"
        Me.Ckb_P17_01_02.Text = "poli (cloruro de vinilo) plastificado (Apartado 2.4.3.3.2)"
        '
        'Panel_DB_HS_17_02
        '
        Me.Panel_DB_HS_17_02.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_17_02.Controls.Add(Me.Label271)
        Me.Panel_DB_HS_17_02.Controls.Add(Me.Groupb254)
        Me.Panel_DB_HS_17_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_17_02.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_17_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_17_02.Name = "Panel_DB_HS_17_02"
        Me.Panel_DB_HS_17_02.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_17_02.TabIndex = 438
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.White
        Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label271.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.Black
        Me.Label271.Location = New System.Drawing.Point(5, 8)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(807, 40)
        Me.Label271.TabIndex = 128
        Me.Label271.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb254
        '
        Me.Groupb254.BackColor = System.Drawing.Color.White
        Me.Groupb254.BorderColor = System.Drawing.Color.Black
        Me.Groupb254.Controls.Add(Me.Groupb255)
        Me.Groupb254.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb254.Location = New System.Drawing.Point(4, 60)
        Me.Groupb254.Name = "Groupb254"
        Me.Groupb254.Size = New System.Drawing.Size(809, 456)
        Me.Groupb254.TabIndex = 139
        Me.Groupb254.TabStop = False
        Me.Groupb254.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb255
        '
        Me.Groupb255.BorderColor = System.Drawing.Color.Black
        Me.Groupb255.Controls.Add(Me.Groupb256)
        Me.Groupb255.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb255.Location = New System.Drawing.Point(4, 22)
        Me.Groupb255.Name = "Groupb255"
        Me.Groupb255.Size = New System.Drawing.Size(801, 430)
        Me.Groupb255.TabIndex = 147
        Me.Groupb255.TabStop = False
        Me.Groupb255.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb256
        '
        Me.Groupb256.BorderColor = System.Drawing.Color.Black
        Me.Groupb256.Controls.Add(Me.TPanel_P17_02_01)
        Me.Groupb256.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb256.Location = New System.Drawing.Point(4, 22)
        Me.Groupb256.Name = "Groupb256"
        Me.Groupb256.Size = New System.Drawing.Size(792, 404)
        Me.Groupb256.TabIndex = 144
        Me.Groupb256.TabStop = False
        Me.Groupb256.Text = "Capa de impermeabilización (artículo 2.4.3.3)"
        '
        'TPanel_P17_02_01
        '
        Me.TPanel_P17_02_01.Alto_fijo = 277
        Me.TPanel_P17_02_01.Ancho_fijo = 379
        Me.TPanel_P17_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_02_01.Controls.Add(Me.Groupb259)
        Me.TPanel_P17_02_01.DATO10 = Nothing
        Me.TPanel_P17_02_01.DATO11 = Nothing
        Me.TPanel_P17_02_01.DATO11a = Nothing
        Me.TPanel_P17_02_01.DATO12 = Nothing
        Me.TPanel_P17_02_01.DATO3 = Nothing
        Me.TPanel_P17_02_01.DATO8 = Nothing
        Me.TPanel_P17_02_01.DATO9 = Nothing
        Me.TPanel_P17_02_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P17_02_01.Name = "TPanel_P17_02_01"
        Me.TPanel_P17_02_01.Size = New System.Drawing.Size(379, 277)
        Me.TPanel_P17_02_01.TabIndex = 153
        '
        'Groupb259
        '
        Me.Groupb259.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb259.BorderColor = System.Drawing.Color.Black
        Me.Groupb259.Controls.Add(Me.Label282)
        Me.Groupb259.Controls.Add(Me.Label283)
        Me.Groupb259.Controls.Add(Me.Label284)
        Me.Groupb259.Controls.Add(Me.Label285)
        Me.Groupb259.Controls.Add(Me.Label286)
        Me.Groupb259.Controls.Add(Me.Label287)
        Me.Groupb259.Controls.Add(Me.Control_advertencia_P17_02_01)
        Me.Groupb259.Controls.Add(Me.Label288)
        Me.Groupb259.Controls.Add(Me.Label289)
        Me.Groupb259.Controls.Add(Me.Label290)
        Me.Groupb259.Controls.Add(Me.Label291)
        Me.Groupb259.Controls.Add(Me.Label292)
        Me.Groupb259.Controls.Add(Me.Radio_P17_02_01_Si)
        Me.Groupb259.Controls.Add(Me.Radio_P17_02_01_No)
        Me.Groupb259.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb259.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb259.Name = "Groupb259"
        Me.Groupb259.Size = New System.Drawing.Size(380, 286)
        Me.Groupb259.TabIndex = 166
        Me.Groupb259.TabStop = False
        Me.Groupb259.Text = Nothing
        '
        'Label282
        '
        Me.Label282.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(29, 196)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(333, 30)
        Me.Label282.TabIndex = 159
        Me.Label282.Text = "Cuando se utilicen sistemas no adheridos debe emplearse una capa de protección p" & _
            "esada."
        '
        'Label283
        '
        Me.Label283.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(11, 196)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(18, 16)
        Me.Label283.TabIndex = 158
        Me.Label283.Text = "5"
        '
        'Label284
        '
        Me.Label284.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(30, 136)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(334, 60)
        Me.Label284.TabIndex = 157
        Me.Label284.Text = "Cuando se quiera independizar el impermeabilizante del elemento que le sirve de s" & _
            "oporte para mejorar la absorción de movimientos estructurales, deben utilizarse " & _
            "sistemas no adheridos."
        '
        'Label285
        '
        Me.Label285.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(12, 136)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(18, 16)
        Me.Label285.TabIndex = 156
        Me.Label285.Text = "4"
        '
        'Label286
        '
        Me.Label286.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(30, 106)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(334, 30)
        Me.Label286.TabIndex = 155
        Me.Label286.Text = "Cuando la pendiente de la cubierta esté comprendida entre 5 y 15%, deben utilizar" & _
            "se sistemas adheridos."
        '
        'Label287
        '
        Me.Label287.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(12, 106)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(18, 16)
        Me.Label287.TabIndex = 154
        Me.Label287.Text = "3"
        '
        'Control_advertencia_P17_02_01
        '
        Me.Control_advertencia_P17_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_02_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_02_01.Location = New System.Drawing.Point(350, 256)
        Me.Control_advertencia_P17_02_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones indicadas""."
        Me.Control_advertencia_P17_02_01.Name = "Control_advertencia_P17_02_01"
        Me.Control_advertencia_P17_02_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P17_02_01.TabIndex = 87
        Me.Control_advertencia_P17_02_01.Visible = False
        '
        'Label288
        '
        Me.Label288.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(30, 76)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(334, 30)
        Me.Label288.TabIndex = 77
        Me.Label288.Text = "Cuando la pendiente de la cubierta sea mayor que 15%, deben utilizarse sistemas f" & _
            "ijados mecánicamente."
        '
        'Label289
        '
        Me.Label289.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(12, 76)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(18, 16)
        Me.Label289.TabIndex = 76
        Me.Label289.Text = "2"
        '
        'Label290
        '
        Me.Label290.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(30, 46)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(334, 30)
        Me.Label290.TabIndex = 75
        Me.Label290.Text = "Las láminas pueden ser de oxiasfalto o de betún modificado."
        '
        'Label291
        '
        Me.Label291.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(12, 46)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(18, 16)
        Me.Label291.TabIndex = 74
        Me.Label291.Text = "1"
        '
        'Label292
        '
        Me.Label292.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(8, 12)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(360, 30)
        Me.Label292.TabIndex = 73
        Me.Label292.Text = "¿Se cumplen estas condiciones para los materiales bituminosos y bituminosos modi" & _
            "ficados que se indican en el proyecto?"
        '
        'Radio_P17_02_01_Si
        '
        Me.Radio_P17_02_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_02_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_02_01_Si.Checked = True
        Me.Radio_P17_02_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_02_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_02_01_Si.Location = New System.Drawing.Point(16, 246)
        Me.Radio_P17_02_01_Si.Name = "Radio_P17_02_01_Si"
        Me.Radio_P17_02_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_02_01_Si.TabIndex = 0
        Me.Radio_P17_02_01_Si.TabStop = True
        Me.Radio_P17_02_01_Si.Tag = "1"
        Me.Radio_P17_02_01_Si.Text = "Si"
        '
        'Radio_P17_02_01_No
        '
        Me.Radio_P17_02_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_02_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_02_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_02_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_02_01_No.Location = New System.Drawing.Point(16, 262)
        Me.Radio_P17_02_01_No.Name = "Radio_P17_02_01_No"
        Me.Radio_P17_02_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_02_01_No.TabIndex = 1
        Me.Radio_P17_02_01_No.Tag = "2"
        Me.Radio_P17_02_01_No.Text = "No"
        '
        'Panel_DB_HS_17_03
        '
        Me.Panel_DB_HS_17_03.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_17_03.Controls.Add(Me.Label293)
        Me.Panel_DB_HS_17_03.Controls.Add(Me.Groupb260)
        Me.Panel_DB_HS_17_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_17_03.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_17_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_17_03.Name = "Panel_DB_HS_17_03"
        Me.Panel_DB_HS_17_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_17_03.TabIndex = 439
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.White
        Me.Label293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label293.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.Black
        Me.Label293.Location = New System.Drawing.Point(5, 8)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(807, 40)
        Me.Label293.TabIndex = 128
        Me.Label293.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb260
        '
        Me.Groupb260.BackColor = System.Drawing.Color.White
        Me.Groupb260.BorderColor = System.Drawing.Color.Black
        Me.Groupb260.Controls.Add(Me.Groupb261)
        Me.Groupb260.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb260.Location = New System.Drawing.Point(4, 60)
        Me.Groupb260.Name = "Groupb260"
        Me.Groupb260.Size = New System.Drawing.Size(809, 456)
        Me.Groupb260.TabIndex = 139
        Me.Groupb260.TabStop = False
        Me.Groupb260.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb261
        '
        Me.Groupb261.BorderColor = System.Drawing.Color.Black
        Me.Groupb261.Controls.Add(Me.Groupb262)
        Me.Groupb261.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb261.Location = New System.Drawing.Point(4, 22)
        Me.Groupb261.Name = "Groupb261"
        Me.Groupb261.Size = New System.Drawing.Size(801, 430)
        Me.Groupb261.TabIndex = 147
        Me.Groupb261.TabStop = False
        Me.Groupb261.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb262
        '
        Me.Groupb262.BorderColor = System.Drawing.Color.Black
        Me.Groupb262.Controls.Add(Me.TPanel_P17_03_01)
        Me.Groupb262.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb262.Location = New System.Drawing.Point(4, 22)
        Me.Groupb262.Name = "Groupb262"
        Me.Groupb262.Size = New System.Drawing.Size(792, 404)
        Me.Groupb262.TabIndex = 144
        Me.Groupb262.TabStop = False
        Me.Groupb262.Text = "Capa de impermeabilización (artículo 2.4.3.3)"
        '
        'TPanel_P17_03_01
        '
        Me.TPanel_P17_03_01.Alto_fijo = 277
        Me.TPanel_P17_03_01.Ancho_fijo = 379
        Me.TPanel_P17_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_03_01.Controls.Add(Me.Groupb264)
        Me.TPanel_P17_03_01.DATO10 = Nothing
        Me.TPanel_P17_03_01.DATO11 = Nothing
        Me.TPanel_P17_03_01.DATO11a = Nothing
        Me.TPanel_P17_03_01.DATO12 = Nothing
        Me.TPanel_P17_03_01.DATO3 = Nothing
        Me.TPanel_P17_03_01.DATO8 = Nothing
        Me.TPanel_P17_03_01.DATO9 = Nothing
        Me.TPanel_P17_03_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P17_03_01.Name = "TPanel_P17_03_01"
        Me.TPanel_P17_03_01.Size = New System.Drawing.Size(379, 277)
        Me.TPanel_P17_03_01.TabIndex = 154
        '
        'Groupb264
        '
        Me.Groupb264.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb264.BorderColor = System.Drawing.Color.Black
        Me.Groupb264.Controls.Add(Me.Label294)
        Me.Groupb264.Controls.Add(Me.Label295)
        Me.Groupb264.Controls.Add(Me.Control_advertencia_P17_03_01)
        Me.Groupb264.Controls.Add(Me.Label296)
        Me.Groupb264.Controls.Add(Me.Label297)
        Me.Groupb264.Controls.Add(Me.Label298)
        Me.Groupb264.Controls.Add(Me.Label299)
        Me.Groupb264.Controls.Add(Me.Label300)
        Me.Groupb264.Controls.Add(Me.Radio_P17_03_01_Si)
        Me.Groupb264.Controls.Add(Me.Radio_P17_03_01_No)
        Me.Groupb264.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb264.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb264.Name = "Groupb264"
        Me.Groupb264.Size = New System.Drawing.Size(381, 286)
        Me.Groupb264.TabIndex = 166
        Me.Groupb264.TabStop = False
        Me.Groupb264.Text = Nothing
        '
        'Label294
        '
        Me.Label294.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(30, 112)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(338, 30)
        Me.Label294.TabIndex = 155
        Me.Label294.Text = "Cuando se utilicen sistemas no adheridos, debe emplearse una capa de protección p" & _
            "esada."
        '
        'Label295
        '
        Me.Label295.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(12, 112)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(18, 16)
        Me.Label295.TabIndex = 154
        Me.Label295.Text = "3"
        '
        'Control_advertencia_P17_03_01
        '
        Me.Control_advertencia_P17_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_03_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_03_01.Location = New System.Drawing.Point(350, 256)
        Me.Control_advertencia_P17_03_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones indicadas""."
        Me.Control_advertencia_P17_03_01.Name = "Control_advertencia_P17_03_01"
        Me.Control_advertencia_P17_03_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P17_03_01.TabIndex = 87
        Me.Control_advertencia_P17_03_01.Visible = False
        '
        'Label296
        '
        Me.Label296.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(30, 80)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(338, 30)
        Me.Label296.TabIndex = 77
        Me.Label296.Text = "Cuando la cubierta no tenga protección, deben utilizarse sistemas adheridos o fij" & _
            "ados mecánicamente."
        '
        'Label297
        '
        Me.Label297.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(12, 80)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(18, 16)
        Me.Label297.TabIndex = 76
        Me.Label297.Text = "2"
        '
        'Label298
        '
        Me.Label298.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(30, 48)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(338, 30)
        Me.Label298.TabIndex = 75
        Me.Label298.Text = "Cuando la pendiente de la cubierta sea mayor que 15%, deben utilizarse sistemas f" & _
            "ijados mecánicamente."
        '
        'Label299
        '
        Me.Label299.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(12, 48)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(18, 16)
        Me.Label299.TabIndex = 74
        Me.Label299.Text = "1"
        '
        'Label300
        '
        Me.Label300.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(8, 12)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(354, 30)
        Me.Label300.TabIndex = 73
        Me.Label300.Text = "¿Se cumplen estas condiciones para el material poli (cloruro de vinilo) plastific" & _
            "ado que se indica en el proyecto?"
        '
        'Radio_P17_03_01_Si
        '
        Me.Radio_P17_03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_03_01_Si.Checked = True
        Me.Radio_P17_03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_03_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_03_01_Si.Location = New System.Drawing.Point(16, 246)
        Me.Radio_P17_03_01_Si.Name = "Radio_P17_03_01_Si"
        Me.Radio_P17_03_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_03_01_Si.TabIndex = 0
        Me.Radio_P17_03_01_Si.TabStop = True
        Me.Radio_P17_03_01_Si.Tag = "1"
        Me.Radio_P17_03_01_Si.Text = "Si"
        '
        'Radio_P17_03_01_No
        '
        Me.Radio_P17_03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_03_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_03_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
