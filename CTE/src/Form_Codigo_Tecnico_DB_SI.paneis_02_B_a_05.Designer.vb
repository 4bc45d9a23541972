Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
		'
		'lb_titulo
		'
		Me.lb_titulo.Size = New System.Drawing.Size(820, 24)
		Me.lb_titulo.TabIndex = 340
		Me.lb_titulo.Text = "MEMORIA XUSTIFICATIVA DE CUMPREMENTO DO DB-SI (Seguridade en caso de incendio)"
		Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel02_B
		'
		Me.Panel02_B.Controls.Add(Me.Groupb1)
		Me.Panel02_B.Controls.Add(Me.Label13)
		Me.Panel02_B.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.Panel02_B.Location = New System.Drawing.Point(8, 32)
		Me.Panel02_B.Name = "Panel02_B"
		Me.Panel02_B.Size = New System.Drawing.Size(817, 520)
		Me.Panel02_B.TabIndex = 342
		'
		'Groupb1
		'
		Me.Groupb1.BackColor = System.Drawing.Color.White
		Me.Groupb1.BorderColor = System.Drawing.Color.Black
		Me.Groupb1.Controls.Add(Me.TPanel_P02_B_01)
		Me.Groupb1.Controls.Add(Me.Groupb39)
		Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb1.Location = New System.Drawing.Point(4, 60)
		Me.Groupb1.Name = "Groupb1"
		Me.Groupb1.Size = New System.Drawing.Size(809, 456)
		Me.Groupb1.TabIndex = 154
		Me.Groupb1.TabStop = False
		Me.Groupb1.Text = Nothing
		'
		'TPanel_P02_B_01
		'
		Me.TPanel_P02_B_01.Alto_fijo = 215
		Me.TPanel_P02_B_01.Ancho_fijo = 379
		Me.TPanel_P02_B_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TPanel_P02_B_01.Controls.Add(Me.Groupb11)
		Me.TPanel_P02_B_01.DATO10 = Nothing
		Me.TPanel_P02_B_01.DATO11 = Nothing
		Me.TPanel_P02_B_01.DATO11a = Nothing
		Me.TPanel_P02_B_01.DATO12 = Nothing
		Me.TPanel_P02_B_01.DATO3 = Nothing
		Me.TPanel_P02_B_01.DATO8 = Nothing
		Me.TPanel_P02_B_01.DATO9 = Nothing
		Me.TPanel_P02_B_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPanel_P02_B_01.Location = New System.Drawing.Point(422, 28)
		Me.TPanel_P02_B_01.Name = "TPanel_P02_B_01"
		Me.TPanel_P02_B_01.Size = New System.Drawing.Size(379, 215)
		Me.TPanel_P02_B_01.TabIndex = 144
		Me.TPanel_P02_B_01.Visible = False
		'
		'Groupb11
		'
		Me.Groupb11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Groupb11.BorderColor = System.Drawing.Color.Black
		Me.Groupb11.Controls.Add(Me.Label12)
		Me.Groupb11.Controls.Add(Me.Radio_P02_B_01_No)
		Me.Groupb11.Controls.Add(Me.Radio_P02_B_01_Si)
		Me.Groupb11.Controls.Add(Me.Control_advertencia_P02_B_01)
		Me.Groupb11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb11.ForeColor = System.Drawing.Color.Black
		Me.Groupb11.Location = New System.Drawing.Point(-1, -8)
		Me.Groupb11.Name = "Groupb11"
		Me.Groupb11.Size = New System.Drawing.Size(380, 223)
		Me.Groupb11.TabIndex = 141
		Me.Groupb11.TabStop = False
		Me.Groupb11.Text = Nothing
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.Black
		Me.Label12.Location = New System.Drawing.Point(8, 12)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(360, 36)
		Me.Label12.TabIndex = 78
		Me.Label12.Text = "¿Resistencia al fuego de las puertas que delimitan los sectores de incendio?"
		'
		'Radio_P02_B_01_No
		'
		Me.Radio_P02_B_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P02_B_01_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P02_B_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P02_B_01_No.Location = New System.Drawing.Point(16, 135)
		Me.Radio_P02_B_01_No.Name = "Radio_P02_B_01_No"
		Me.Radio_P02_B_01_No.Size = New System.Drawing.Size(330, 56)
		Me.Radio_P02_B_01_No.TabIndex = 1
		Me.Radio_P02_B_01_No.Tag = "2"
		Me.Radio_P02_B_01_No.Text = "Inferior a EI2 t-C5 siendo t la mitad del tiempo de resistencia al fuego requerido" & _
       " a la pared en la que se encuentre, o bien la cuarta parte cuando el paso se rea" & _
       "lice a través de un vestíbulo de independencia y de dos puertas."
		'
		'Radio_P02_B_01_Si
		'
		Me.Radio_P02_B_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P02_B_01_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P02_B_01_Si.Checked = True
		Me.Radio_P02_B_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P02_B_01_Si.Location = New System.Drawing.Point(16, 50)
		Me.Radio_P02_B_01_Si.Name = "Radio_P02_B_01_Si"
		Me.Radio_P02_B_01_Si.Size = New System.Drawing.Size(330, 56)
		Me.Radio_P02_B_01_Si.TabIndex = 0
		Me.Radio_P02_B_01_Si.TabStop = True
		Me.Radio_P02_B_01_Si.Tag = "1"
		Me.Radio_P02_B_01_Si.Text = "Superior a EI2 t-C5 siendo t la mitad del tiempo de resistencia al fuego requerido" & _
       " a la pared en la que se encuentre, o bien la cuarta parte cuando el paso se rea" & _
       "lice a través de un vestíbulo de independencia y de dos puertas."
		'
		'Control_advertencia_P02_B_01
		'
		Me.Control_advertencia_P02_B_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P02_B_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P02_B_01.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia_P02_B_01.Location = New System.Drawing.Point(352, 158)
		Me.Control_advertencia_P02_B_01.mensaxe = "ADVERTENCIA: ""Las puertas de paso entre sectores no cumple la resistencia al fuego" & _
       " mínima"""
		Me.Control_advertencia_P02_B_01.Name = "Control_advertencia_P02_B_01"
		Me.Control_advertencia_P02_B_01.Size = New System.Drawing.Size(24, 24)
		Me.Control_advertencia_P02_B_01.TabIndex = 79
		Me.Control_advertencia_P02_B_01.Visible = False
		'
		'Groupb39
		'
		Me.Groupb39.BackColor = System.Drawing.Color.White
		Me.Groupb39.BorderColor = System.Drawing.Color.Black
		Me.Groupb39.Controls.Add(Me.Label9)
		Me.Groupb39.Controls.Add(Me.Radio_P02_B_02_No)
		Me.Groupb39.Controls.Add(Me.Radio_P02_B_02_Si)
		Me.Groupb39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb39.ForeColor = System.Drawing.Color.Black
		Me.Groupb39.Location = New System.Drawing.Point(8, 20)
		Me.Groupb39.Name = "Groupb39"
		Me.Groupb39.Size = New System.Drawing.Size(380, 223)
		Me.Groupb39.TabIndex = 143
		Me.Groupb39.TabStop = False
		Me.Groupb39.Text = Nothing
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.White
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.Black
		Me.Label9.Location = New System.Drawing.Point(8, 12)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(360, 20)
		Me.Label9.TabIndex = 46
		Me.Label9.Text = "¿Existen puertas que delimiten los sectores de incendio?"
		'
		'Radio_P02_B_02_No
		'
		Me.Radio_P02_B_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P02_B_02_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P02_B_02_No.Checked = True
		Me.Radio_P02_B_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P02_B_02_No.Location = New System.Drawing.Point(16, FIN_VALORES_RESISTENCIA_SECTOR)
		Me.Radio_P02_B_02_No.Name = "Radio_P02_B_02_No"
		Me.Radio_P02_B_02_No.Size = New System.Drawing.Size(281, 17)
		Me.Radio_P02_B_02_No.TabIndex = 1
		Me.Radio_P02_B_02_No.TabStop = True
		Me.Radio_P02_B_02_No.Tag = "2"
		Me.Radio_P02_B_02_No.Text = "No"
		'
		'Radio_P02_B_02_Si
		'
		Me.Radio_P02_B_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P02_B_02_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P02_B_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P02_B_02_Si.Location = New System.Drawing.Point(16, 181)
		Me.Radio_P02_B_02_Si.Name = "Radio_P02_B_02_Si"
		Me.Radio_P02_B_02_Si.Size = New System.Drawing.Size(288, 17)
		Me.Radio_P02_B_02_Si.TabIndex = 0
		Me.Radio_P02_B_02_Si.Tag = "1"
		Me.Radio_P02_B_02_Si.Text = "Si"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.White
		Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.Location = New System.Drawing.Point(5, 8)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(807, 40)
		Me.Label13.TabIndex = 28
		Me.Label13.Text = "Compartimentación en sectores de incendios (artículo 1). Sección SI 1 Propagación" & _
       " Interior"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel03
		'
		Me.Panel03.Controls.Add(Me.Groupb2)
		Me.Panel03.Controls.Add(Me.Label5)
		Me.Panel03.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.Panel03.Location = New System.Drawing.Point(8, 32)
		Me.Panel03.Name = "Panel03"
		Me.Panel03.Size = New System.Drawing.Size(817, 520)
		Me.Panel03.TabIndex = 343
		'
		'Groupb2
		'
		Me.Groupb2.BackColor = System.Drawing.Color.White
		Me.Groupb2.BorderColor = System.Drawing.Color.Black
		Me.Groupb2.Controls.Add(Me.TPanel_P03_01)
		Me.Groupb2.Controls.Add(Me.Groupb104)
		Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb2.Location = New System.Drawing.Point(4, 60)
		Me.Groupb2.Name = "Groupb2"
		Me.Groupb2.Size = New System.Drawing.Size(809, 456)
		Me.Groupb2.TabIndex = 154
		Me.Groupb2.TabStop = False
		Me.Groupb2.Text = Nothing
		'
		'TPanel_P03_01
		'
		Me.TPanel_P03_01.Alto_fijo = 344
		Me.TPanel_P03_01.Ancho_fijo = 791
		Me.TPanel_P03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TPanel_P03_01.Controls.Add(Me.Ctrl_locais)
		Me.TPanel_P03_01.DATO10 = Nothing
		Me.TPanel_P03_01.DATO11 = Nothing
		Me.TPanel_P03_01.DATO11a = Nothing
		Me.TPanel_P03_01.DATO12 = Nothing
		Me.TPanel_P03_01.DATO3 = Nothing
		Me.TPanel_P03_01.DATO8 = Nothing
		Me.TPanel_P03_01.DATO9 = Nothing
		Me.TPanel_P03_01.Location = New System.Drawing.Point(9, 104)
		Me.TPanel_P03_01.Name = "TPanel_P03_01"
		Me.TPanel_P03_01.Size = New System.Drawing.Size(791, 344)
		Me.TPanel_P03_01.TabIndex = 150
		Me.TPanel_P03_01.Visible = False
		'
		'Ctrl_locais
		'
		Me.Ctrl_locais.BackColor = System.Drawing.Color.White
		Me.Ctrl_locais.Controls.Add(Me.TransPanel1)
		Me.Ctrl_locais.Controls.Add(Me.TransPanel5)
		Me.Ctrl_locais.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Ctrl_locais.Idioma = CType(0, Idiomas.IdiomasUtilidades.Idiomas)
		Me.Ctrl_locais.Location = New System.Drawing.Point(0, 0)
		Me.Ctrl_locais.Modificado = False
		Me.Ctrl_locais.Mostrar_locais = False
		Me.Ctrl_locais.Name = "Ctrl_locais"
		Me.Ctrl_locais.Size = New System.Drawing.Size(801, 344)
		Me.Ctrl_locais.TabIndex = 149
		Me.Ctrl_locais.Tipo_de_obra = CType(1, Tipos_de_datos.Enumerados.Tipo_de_obras)
		'
		'TransPanel1
		'
		Me.TransPanel1.Alto_fijo = 307
		Me.TransPanel1.Ancho_fijo = VALOR_INTERROGACION_1
		Me.TransPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TransPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TransPanel1.DATO10 = Nothing
		Me.TransPanel1.DATO11 = Nothing
		Me.TransPanel1.DATO11a = Nothing
		Me.TransPanel1.DATO12 = Nothing
		Me.TransPanel1.DATO3 = Nothing
		Me.TransPanel1.DATO8 = Nothing
		Me.TransPanel1.DATO9 = Nothing
		Me.TransPanel1.Location = New System.Drawing.Point(424, 5)
		Me.TransPanel1.Name = "TransPanel1"
		Me.TransPanel1.Size = New System.Drawing.Size(0, 0)
		Me.TransPanel1.TabIndex = 100
		Me.TransPanel1.Visible = False
		'
		'TransPanel5
		'
		Me.TransPanel5.Alto_fijo = 312
		Me.TransPanel5.Ancho_fijo = VALOR_INTERROGACION_1
		Me.TransPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TransPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TransPanel5.DATO10 = Nothing
		Me.TransPanel5.DATO11 = Nothing
		Me.TransPanel5.DATO11a = Nothing
		Me.TransPanel5.DATO12 = Nothing
		Me.TransPanel5.DATO3 = Nothing
		Me.TransPanel5.DATO8 = Nothing
		Me.TransPanel5.DATO9 = Nothing
		Me.TransPanel5.Location = New System.Drawing.Point(424, 5)
		Me.TransPanel5.Name = "TransPanel5"
		Me.TransPanel5.Size = New System.Drawing.Size(0, 0)
		Me.TransPanel5.TabIndex = 100
		Me.TransPanel5.Visible = False
		'
		'Groupb104
		'
		Me.Groupb104.BackColor = System.Drawing.Color.White
		Me.Groupb104.BorderColor = System.Drawing.Color.Black
		Me.Groupb104.Controls.Add(Me.Radio_P03_01_Si)
		Me.Groupb104.Controls.Add(Me.Radio_P03_01_No)
		Me.Groupb104.Controls.Add(Me.Lkl_P03_01)
		Me.Groupb104.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb104.ForeColor = System.Drawing.Color.Black
		Me.Groupb104.Location = New System.Drawing.Point(8, 20)
		Me.Groupb104.Name = "Groupb104"
		Me.Groupb104.Size = New System.Drawing.Size(352, 78)
		Me.Groupb104.TabIndex = 149
		Me.Groupb104.TabStop = False
		Me.Groupb104.Text = Nothing
		'
		'Radio_P03_01_Si
		'
		Me.Radio_P03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P03_01_Si.Location = New System.Drawing.Point(16, 36)
		Me.Radio_P03_01_Si.Name = "Radio_P03_01_Si"
		Me.Radio_P03_01_Si.Size = New System.Drawing.Size(300, 17)
		Me.Radio_P03_01_Si.TabIndex = 2
		Me.Radio_P03_01_Si.Tag = "1"
		Me.Radio_P03_01_Si.Text = "Si"
		'
		'Radio_P03_01_No
		'
		Me.Radio_P03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P03_01_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P03_01_No.Checked = True
		Me.Radio_P03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P03_01_No.Location = New System.Drawing.Point(16, 53)
		Me.Radio_P03_01_No.Name = "Radio_P03_01_No"
		Me.Radio_P03_01_No.Size = New System.Drawing.Size(300, 17)
		Me.Radio_P03_01_No.TabIndex = 3
		Me.Radio_P03_01_No.TabStop = True
		Me.Radio_P03_01_No.Tag = "2"
		Me.Radio_P03_01_No.Text = "No"
		'
		'Lkl_P03_01
		'
		Me.Lkl_P03_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
		Me.Lkl_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Lkl_P03_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_P03_01.LinkColor = System.Drawing.Color.Black
		Me.Lkl_P03_01.Location = New System.Drawing.Point(8, 12)
		Me.Lkl_P03_01.Name = "Lkl_P03_01"
		Me.Lkl_P03_01.Size = New System.Drawing.Size(329, 20)
		Me.Lkl_P03_01.TabIndex = 146
		Me.Lkl_P03_01.TabStop = True
		Me.Lkl_P03_01.Text = "¿Existen locales y zonas de riesgo especial?"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.White
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(5, 8)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(807, 40)
		Me.Label5.TabIndex = 28
		Me.Label5.Text = "Locales y zonas de riesgo especial (artículo 2). Sección SI 1 Propagación Interior"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.White
		Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(8, 12)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(360, 112)
		Me.Label4.TabIndex = 44
		Me.Label4.Text = "¿La compartimentación contra incendios de los espacios ocupables tiene continuida" & _
       "d en los espacios ocultos, tales como patinillos, cámaras, falsos techos, suelos" & _
       " elevados, etc., salvo cuando éstos estén compartimentados respecto de los prime" & _
       "ros al menos con la misma resistencia al fuego, pudiendo reducirse ésta a la mit" & _
       "ad en los registros para mantenimiento?"
		'
		'Control_radio_flat5
		'
		Me.Control_radio_flat5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat5.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat5.Location = New System.Drawing.Point(16, 145)
		Me.Control_radio_flat5.Name = "Control_radio_flat5"
		Me.Control_radio_flat5.Size = New System.Drawing.Size(296, 17)
		Me.Control_radio_flat5.TabIndex = 1
		Me.Control_radio_flat5.Tag = "2"
		Me.Control_radio_flat5.Text = "No"
		'
		'Control_radio_flat6
		'
		Me.Control_radio_flat6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat6.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat6.Checked = True
		Me.Control_radio_flat6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat6.Location = New System.Drawing.Point(16, 128)
		Me.Control_radio_flat6.Name = "Control_radio_flat6"
		Me.Control_radio_flat6.Size = New System.Drawing.Size(296, 17)
		Me.Control_radio_flat6.TabIndex = 0
		Me.Control_radio_flat6.TabStop = True
		Me.Control_radio_flat6.Tag = "1"
		Me.Control_radio_flat6.Text = "Si"
		'
		'Control_advertencia4
		'
		Me.Control_advertencia4.BackColor = System.Drawing.Color.White
		Me.Control_advertencia4.CorDeFondo = System.Drawing.Color.White
		Me.Control_advertencia4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia4.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 141)
		Me.Control_advertencia4.mensaxe = ""
		Me.Control_advertencia4.Name = "Control_advertencia4"
		Me.Control_advertencia4.Size = New System.Drawing.Size(24, 24)
		Me.Control_advertencia4.TabIndex = 49
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.White
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.Black
		Me.Label6.Location = New System.Drawing.Point(5, 8)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(807, 40)
		Me.Label6.TabIndex = 28
		Me.Label6.Text = "Espacios ocultos. Paso de instalaciones a través de elementos de compartimentació" & _
       "n de incendios (artículo 3). Sección SI 1 Propagación Interior"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel04
		'
		Me.Panel04.BackColor = System.Drawing.Color.White
		Me.Panel04.Controls.Add(Me.Label6)
		Me.Panel04.Controls.Add(Me.Groupb3)
		Me.Panel04.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.Panel04.ForeColor = System.Drawing.Color.Black
		Me.Panel04.Location = New System.Drawing.Point(8, 32)
		Me.Panel04.Name = "Panel04"
		Me.Panel04.Size = New System.Drawing.Size(817, 520)
		Me.Panel04.TabIndex = 344
		Me.Panel04.Tag = "1"
		'
		'Groupb3
		'
		Me.Groupb3.BackColor = System.Drawing.Color.White
		Me.Groupb3.BorderColor = System.Drawing.Color.Black
		Me.Groupb3.Controls.Add(Me.Groupb4)
		Me.Groupb3.Controls.Add(Me.Groupb6)
		Me.Groupb3.Controls.Add(Me.Groupb5)
		Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb3.Location = New System.Drawing.Point(4, 60)
		Me.Groupb3.Name = "Groupb3"
		Me.Groupb3.Size = New System.Drawing.Size(809, 456)
		Me.Groupb3.TabIndex = 154
		Me.Groupb3.TabStop = False
		Me.Groupb3.Text = Nothing
		'
		'Groupb4
		'
		Me.Groupb4.BackColor = System.Drawing.Color.White
		Me.Groupb4.BorderColor = System.Drawing.Color.Black
		Me.Groupb4.Controls.Add(Me.Label1)
		Me.Groupb4.Controls.Add(Me.Control_radio_flat1)
		Me.Groupb4.Controls.Add(Me.Control_radio_flat2)
		Me.Groupb4.Controls.Add(Me.Control_advertencia5)
		Me.Groupb4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb4.ForeColor = System.Drawing.Color.Black
		Me.Groupb4.Location = New System.Drawing.Point(8, 252)
		Me.Groupb4.Name = "Groupb4"
		Me.Groupb4.Size = New System.Drawing.Size(380, 124)
		Me.Groupb4.TabIndex = 142
		Me.Groupb4.TabStop = False
		Me.Groupb4.Text = Nothing
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.White
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(8, 12)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(360, 66)
		Me.Label1.TabIndex = 46
		Me.Label1.Text = "¿Se limita a un máximo de tres plantas y a 10 m el desarrollo vertical de las cám" & _
       "aras no estancas (ventiladas) y en las que no existan elementos cuya clase de re" & _
       "acción al fuego sea B-s3,d2, BL-s3,d2 ó mejor?"
		'
		'Control_radio_flat1
		'
		Me.Control_radio_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat1.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat1.Location = New System.Drawing.Point(16, 98)
		Me.Control_radio_flat1.Name = "Control_radio_flat1"
		Me.Control_radio_flat1.Size = New System.Drawing.Size(288, 17)
		Me.Control_radio_flat1.TabIndex = 1
		Me.Control_radio_flat1.Tag = "2"
		Me.Control_radio_flat1.Text = "No"
		'
		'Control_radio_flat2
		'
		Me.Control_radio_flat2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat2.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat2.Checked = True
		Me.Control_radio_flat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat2.Location = New System.Drawing.Point(16, 82)
		Me.Control_radio_flat2.Name = "Control_radio_flat2"
		Me.Control_radio_flat2.Size = New System.Drawing.Size(288, 17)
		Me.Control_radio_flat2.TabIndex = 0
		Me.Control_radio_flat2.TabStop = True
		Me.Control_radio_flat2.Tag = "1"
		Me.Control_radio_flat2.Text = "Si"
		'
		'Control_advertencia5
		'
		Me.Control_advertencia5.BackColor = System.Drawing.Color.White
		Me.Control_advertencia5.CorDeFondo = System.Drawing.Color.White
		Me.Control_advertencia5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia5.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 94)
		Me.Control_advertencia5.mensaxe = ""
		Me.Control_advertencia5.Name = "Control_advertencia5"
		Me.Control_advertencia5.Size = New System.Drawing.Size(24, 24)
		Me.Control_advertencia5.TabIndex = 50
		'
		'Groupb6
		'
		Me.Groupb6.BackColor = System.Drawing.Color.White
		Me.Groupb6.BorderColor = System.Drawing.Color.Black
		Me.Groupb6.Controls.Add(Me.Label3)
		Me.Groupb6.Controls.Add(Me.Control_radio_flat4)
		Me.Groupb6.Controls.Add(Me.Control_radio_flat3)
		Me.Groupb6.Controls.Add(Me.Control_radio_flat7)
		Me.Groupb6.Controls.Add(Me.Control_advertencia6)
		Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb6.ForeColor = System.Drawing.Color.Black
		Me.Groupb6.Location = New System.Drawing.Point(421, 20)
		Me.Groupb6.Name = "Groupb6"
		Me.Groupb6.Size = New System.Drawing.Size(380, 358)
		Me.Groupb6.TabIndex = 141
		Me.Groupb6.TabStop = False
		Me.Groupb6.Text = Nothing
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.White
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(8, 12)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(360, 112)
		Me.Label3.TabIndex = 48
		Me.Label3.Text = "¿La resistencia al fuego requerida a los elementos de compartimentación de incend" & _
       "ios se mantiene en los puntos en los que dichos elementos son atravesados por el" & _
       "ementos de las instalaciones, tales como cables, tuberías, conducciones, conduct" & _
       "os de ventilación, etc, excluidas las penetraciones cuya sección de paso no exce" & _
       "da de 50 cm². Utilizando una de las siguientes alternativas?"
		'
		'Control_radio_flat4
		'
		Me.Control_radio_flat4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat4.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat4.Checked = True
		Me.Control_radio_flat4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat4.Location = New System.Drawing.Point(16, 128)
		Me.Control_radio_flat4.Name = "Control_radio_flat4"
		Me.Control_radio_flat4.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 95)
		Me.Control_radio_flat4.TabIndex = 0
		Me.Control_radio_flat4.TabStop = True
		Me.Control_radio_flat4.Tag = "1"
		Me.Control_radio_flat4.Text = "Disponer un elemento que, en caso de incendio, obture automáticamente la sección " & _
       "de paso y garantice en dicho punto una resistencia al fuego al menos igual a la " & _
       "del elemento atravesado, por ejemplo, una compuerta cortafuegos automática EI t " & _
       "(i<->o) siendo t el tiempo de resistencia al fuego requerida al elemento de compa" & _
       "rtimentación atravesado, o un dispositivo intumescente de obturación."
		'
		'Control_radio_flat3
		'
		Me.Control_radio_flat3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat3.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat3.Location = New System.Drawing.Point(16, 252)
		Me.Control_radio_flat3.Name = "Control_radio_flat3"
		Me.Control_radio_flat3.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 56)
		Me.Control_radio_flat3.TabIndex = 1
		Me.Control_radio_flat3.Tag = "2"
		Me.Control_radio_flat3.Text = "Elementos pasantes que aporten una resistencia al menos igual a la del elemento a" & _
       "travesado, por ejemplo, conductos de ventilación EI t (i<->o) siendo t el tiempo" & _
       " de resistencia al fuego requerida al elemento de compartimentación atravesado."
		'
		'Control_radio_flat7
		'
		Me.Control_radio_flat7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat7.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat7.Location = New System.Drawing.Point(16, 332)
		Me.Control_radio_flat7.Name = "Control_radio_flat7"
		Me.Control_radio_flat7.Size = New System.Drawing.Size(330, 17)
		Me.Control_radio_flat7.TabIndex = 2
		Me.Control_radio_flat7.Tag = "3"
		Me.Control_radio_flat7.Text = "Otros"
		'
		'Control_advertencia6
		'
		Me.Control_advertencia6.BackColor = System.Drawing.Color.White
		Me.Control_advertencia6.CorDeFondo = System.Drawing.Color.White
		Me.Control_advertencia6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia6.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 328)
		Me.Control_advertencia6.mensaxe = ""
		Me.Control_advertencia6.Name = "Control_advertencia6"
		Me.Control_advertencia6.Size = New System.Drawing.Size(24, 24)
		Me.Control_advertencia6.TabIndex = 51
		'
		'Groupb5
		'
		Me.Groupb5.BackColor = System.Drawing.Color.White
		Me.Groupb5.BorderColor = System.Drawing.Color.Black
		Me.Groupb5.Controls.Add(Me.Label4)
		Me.Groupb5.Controls.Add(Me.Control_radio_flat6)
		Me.Groupb5.Controls.Add(Me.Control_radio_flat5)
		Me.Groupb5.Controls.Add(Me.Control_advertencia4)
		Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb5.ForeColor = System.Drawing.Color.Black
		Me.Groupb5.Location = New System.Drawing.Point(8, 20)
		Me.Groupb5.Name = "Groupb5"
		Me.Groupb5.Size = New System.Drawing.Size(380, 170)
		Me.Groupb5.TabIndex = 139
		Me.Groupb5.TabStop = False
		Me.Groupb5.Text = Nothing
		'
		'Panel05
		'
		Me.Panel05.BackColor = System.Drawing.Color.White
		Me.Panel05.Controls.Add(Me.Groupb7)
		Me.Panel05.Controls.Add(Me.Label10)
		Me.Panel05.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.Panel05.ForeColor = System.Drawing.Color.Black
		Me.Panel05.Location = New System.Drawing.Point(8, 32)
		Me.Panel05.Name = "Panel05"
		Me.Panel05.Size = New System.Drawing.Size(817, 520)
		Me.Panel05.TabIndex = 345
		'
		'Groupb7
		'
		Me.Groupb7.BackColor = System.Drawing.Color.White
		Me.Groupb7.BorderColor = System.Drawing.Color.Black
		Me.Groupb7.Controls.Add(Me.Groupb8)
		Me.Groupb7.Controls.Add(Me.Groupb10)
		Me.Groupb7.Controls.Add(Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele)
		Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb7.Location = New System.Drawing.Point(4, 60)
		Me.Groupb7.Name = "Groupb7"
		Me.Groupb7.Size = New System.Drawing.Size(809, 456)
		Me.Groupb7.TabIndex = 155
		Me.Groupb7.TabStop = False
		Me.Groupb7.Text = Nothing
		'
		'Groupb8
		'
		Me.Groupb8.BackColor = System.Drawing.Color.White
		Me.Groupb8.BorderColor = System.Drawing.Color.Black
		Me.Groupb8.Controls.Add(Me.Label8)
		Me.Groupb8.Controls.Add(Me.Control_radio_flat12)
		Me.Groupb8.Controls.Add(Me.Control_radio_flat11)
		Me.Groupb8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb8.ForeColor = System.Drawing.Color.Black
		Me.Groupb8.Location = New System.Drawing.Point(8, 20)
		Me.Groupb8.Name = "Groupb8"
		Me.Groupb8.Size = New System.Drawing.Size(380, 92)
		Me.Groupb8.TabIndex = 140
		Me.Groupb8.TabStop = False
		Me.Groupb8.Text = Nothing
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.White
		Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.Black
		Me.Label8.Location = New System.Drawing.Point(8, 12)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 32)
		Me.Label8.TabIndex = 46
		Me.Label8.Text = "¿Existe algún elemento textil de cubierta integrado en el edificio?"
		'
		'Control_radio_flat12
		'
		Me.Control_radio_flat12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat12.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat12.Location = New System.Drawing.Point(16, 50)
		Me.Control_radio_flat12.Name = "Control_radio_flat12"
		Me.Control_radio_flat12.Size = New System.Drawing.Size(300, 17)
		Me.Control_radio_flat12.TabIndex = 0
		Me.Control_radio_flat12.Tag = "1"
		Me.Control_radio_flat12.Text = "Si"
		'
		'Control_radio_flat11
		'
		Me.Control_radio_flat11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat11.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat11.Checked = True
		Me.Control_radio_flat11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat11.Location = New System.Drawing.Point(16, 67)
		Me.Control_radio_flat11.Name = "Control_radio_flat11"
		Me.Control_radio_flat11.Size = New System.Drawing.Size(300, 17)
		Me.Control_radio_flat11.TabIndex = 1
		Me.Control_radio_flat11.TabStop = True
		Me.Control_radio_flat11.Tag = "2"
		Me.Control_radio_flat11.Text = "No"
		'
		'Groupb10
		'
		Me.Groupb10.BackColor = System.Drawing.Color.White
		Me.Groupb10.BorderColor = System.Drawing.Color.Black
		Me.Groupb10.Controls.Add(Me.Control_radio_flat13)
		Me.Groupb10.Controls.Add(Me.Control_radio_flat14)
		Me.Groupb10.Controls.Add(Me.Control_advertencia3)
		Me.Groupb10.Controls.Add(Me.Lkl_P05_01)
		Me.Groupb10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb10.ForeColor = System.Drawing.Color.Black
		Me.Groupb10.Location = New System.Drawing.Point(8, 112)
		Me.Groupb10.Name = "Groupb10"
		Me.Groupb10.Size = New System.Drawing.Size(380, 92)
		Me.Groupb10.TabIndex = 139
		Me.Groupb10.TabStop = False
		Me.Groupb10.Text = Nothing
		'
		'Control_radio_flat13
		'
		Me.Control_radio_flat13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat13.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat13.Location = New System.Drawing.Point(16, 67)
		Me.Control_radio_flat13.Name = "Control_radio_flat13"
		Me.Control_radio_flat13.Size = New System.Drawing.Size(300, 17)
		Me.Control_radio_flat13.TabIndex = 1
		Me.Control_radio_flat13.Tag = "2"
		Me.Control_radio_flat13.Text = "No"
		'
		'Control_radio_flat14
		'
		Me.Control_radio_flat14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Control_radio_flat14.ButtonColor = System.Drawing.SystemColors.Control
		Me.Control_radio_flat14.Checked = True
		Me.Control_radio_flat14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Control_radio_flat14.Location = New System.Drawing.Point(16, 50)
		Me.Control_radio_flat14.Name = "Control_radio_flat14"
		Me.Control_radio_flat14.Size = New System.Drawing.Size(300, 17)
		Me.Control_radio_flat14.TabIndex = 0
		Me.Control_radio_flat14.TabStop = True
		Me.Control_radio_flat14.Tag = "1"
		Me.Control_radio_flat14.Text = "Si"
		'
		'Control_advertencia3
		'
		Me.Control_advertencia3.BackColor = System.Drawing.Color.White
		Me.Control_advertencia3.CorDeFondo = System.Drawing.Color.White
		Me.Control_advertencia3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia3.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 63)
		Me.Control_advertencia3.mensaxe = "ADVERTENCIA: ""Se deben cumplir las clases de reacción"""
		Me.Control_advertencia3.Name = "Control_advertencia3"
		Me.Control_advertencia3.Size = New System.Drawing.Size(24, 24)
		Me.Control_advertencia3.TabIndex = 62
		Me.Control_advertencia3.Visible = False
		'
	End Sub

End Class
