Partial Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx


    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_SI))
        Me.Ctrl_loxitudes_evacuacion.Modificado = False
        Me.Ctrl_loxitudes_evacuacion.Name = "Ctrl_loxitudes_evacuacion"
        Me.Ctrl_loxitudes_evacuacion.Size = New System.Drawing.Size(794, 422)
        Me.Ctrl_loxitudes_evacuacion.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(807, 40)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Longitud de los recorridos de evacuación (artículo 3). Sección SI 3 Evacuación de " & _
            "ocupantes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_01
        '
        Me.Panel_01.Controls.Add(Me.Groupb41)
        Me.Panel_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_01.TabIndex = VALOR_MENSAXE_ADVERTENCIA_P20_03
        '
        'Groupb41
        '
        Me.Groupb41.BackColor = System.Drawing.Color.White
        Me.Groupb41.BorderColor = System.Drawing.Color.Black
        Me.Groupb41.Controls.Add(Me.Groupb43)
        Me.Groupb41.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb41.Location = New System.Drawing.Point(4, 60)
        Me.Groupb41.Name = "Groupb41"
        Me.Groupb41.Size = New System.Drawing.Size(809, 456)
        Me.Groupb41.TabIndex = 154
        Me.Groupb41.TabStop = False
        Me.Groupb41.Text = Nothing
        '
        'Groupb43
        '
        Me.Groupb43.BackColor = System.Drawing.Color.White
        Me.Groupb43.BorderColor = System.Drawing.Color.Black
        Me.Groupb43.Controls.Add(Me.Control_informacion_P01)
        Me.Groupb43.Controls.Add(Me.Label15)
        Me.Groupb43.Controls.Add(Me.Radio_P01_No)
        Me.Groupb43.Controls.Add(Me.Radio_P01_Si)
        Me.Groupb43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb43.ForeColor = System.Drawing.Color.Black
        Me.Groupb43.Location = New System.Drawing.Point(8, 20)
        Me.Groupb43.Name = "Groupb43"
        Me.Groupb43.Size = New System.Drawing.Size(380, 79)
        Me.Groupb43.TabIndex = 143
        Me.Groupb43.TabStop = False
        Me.Groupb43.Text = Nothing
        '
        'Control_informacion_P01
        '
        Me.Control_informacion_P01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P01.Location = New System.Drawing.Point(344, 14)
        Me.Control_informacion_P01.Name = "Control_informacion_P01"
        Me.Control_informacion_P01.Size = New System.Drawing.Size(32, 30)
        Me.Control_informacion_P01.TabIndex = 47
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(8, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(312, 20)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "¿Es de aplicación el DB-SI? (Ver información)"
        '
        'Radio_P01_No
        '
        Me.Radio_P01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_No.Location = New System.Drawing.Point(8, 50)
        Me.Radio_P01_No.Name = "Radio_P01_No"
        Me.Radio_P01_No.Size = New System.Drawing.Size(281, 17)
        Me.Radio_P01_No.TabIndex = 1
        Me.Radio_P01_No.Tag = "2"
        Me.Radio_P01_No.Text = "No"
        '
        'Radio_P01_Si
        '
        Me.Radio_P01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_Si.Checked = True
        Me.Radio_P01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_Si.Location = New System.Drawing.Point(8, 32)
        Me.Radio_P01_Si.Name = "Radio_P01_Si"
        Me.Radio_P01_Si.Size = New System.Drawing.Size(288, 17)
        Me.Radio_P01_Si.TabIndex = 0
        Me.Radio_P01_Si.TabStop = True
        Me.Radio_P01_Si.Tag = "1"
        Me.Radio_P01_Si.Text = "Si"
        '
        'Panel06_C
        '
        Me.Panel06_C.BackColor = System.Drawing.Color.White
        Me.Panel06_C.Controls.Add(Me.Groupb42)
        Me.Panel06_C.Controls.Add(Me.Label40)
        Me.Panel06_C.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel06_C.ForeColor = System.Drawing.Color.Black
        Me.Panel06_C.Location = New System.Drawing.Point(8, 32)
        Me.Panel06_C.Name = "Panel06_C"
        Me.Panel06_C.Size = New System.Drawing.Size(817, 520)
        Me.Panel06_C.TabIndex = VALOR_INTERROGACION_4_1_2
        '
        'Groupb42
        '
        Me.Groupb42.BackColor = System.Drawing.Color.White
        Me.Groupb42.BorderColor = System.Drawing.Color.Black
        Me.Groupb42.Controls.Add(Me.Pnl_P06_C_01)
        Me.Groupb42.Controls.Add(Me.TPanel_P06C_01)
        Me.Groupb42.Controls.Add(Me.Label29)
        Me.Groupb42.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb42.Location = New System.Drawing.Point(4, 60)
        Me.Groupb42.Name = "Groupb42"
        Me.Groupb42.Size = New System.Drawing.Size(809, 456)
        Me.Groupb42.TabIndex = 156
        Me.Groupb42.TabStop = False
        Me.Groupb42.Text = Nothing
        '
        'Pnl_P06_C_01
        '
        Me.Pnl_P06_C_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_P06_C_01.Controls.Add(Me.Pct_P06_C_01)
        Me.Pnl_P06_C_01.Controls.Add(Me.Lbl_P06_C_titulo_grafico)
        Me.Pnl_P06_C_01.Location = New System.Drawing.Point(423, 174)
        Me.Pnl_P06_C_01.Name = "Pnl_P06_C_01"
        Me.Pnl_P06_C_01.Size = New System.Drawing.Size(378, 274)
        Me.Pnl_P06_C_01.TabIndex = 142
        Me.Pnl_P06_C_01.Visible = False
        '
        'Pct_P06_C_01
        '
        Me.Pct_P06_C_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pct_P06_C_01.Image = CType(resources.GetObject("Pct_P06_C_01.Image"), System.Drawing.Image)
        Me.Pct_P06_C_01.Location = New System.Drawing.Point(0, 20)
        Me.Pct_P06_C_01.Name = "Pct_P06_C_01"
        Me.Pct_P06_C_01.Size = New System.Drawing.Size(376, 252)
        Me.Pct_P06_C_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pct_P06_C_01.TabIndex = 142
        Me.Pct_P06_C_01.TabStop = False
        '
        'Lbl_P06_C_titulo_grafico
        '
        Me.Lbl_P06_C_titulo_grafico.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_P06_C_titulo_grafico.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_P06_C_titulo_grafico.Name = "Lbl_P06_C_titulo_grafico"
        Me.Lbl_P06_C_titulo_grafico.Size = New System.Drawing.Size(376, 20)
        Me.Lbl_P06_C_titulo_grafico.TabIndex = 141
        Me.Lbl_P06_C_titulo_grafico.Text = "Fachadas enfrentadas"
        Me.Lbl_P06_C_titulo_grafico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TPanel_P06C_01
        '
        Me.TPanel_P06C_01.Alto_fijo = VALOR_INTERROGACION_4_1_1
        Me.TPanel_P06C_01.Ancho_fijo = 408
        Me.TPanel_P06C_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06C_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P06C_01.Controls.Add(Me.Ctrl_riscos_propagacion_horizontal_P06C_03)
        Me.TPanel_P06C_01.Controls.Add(Me.Ctrl_riscos_propagacion_horizontal_P06C_02)
        Me.TPanel_P06C_01.Controls.Add(Me.Ctrl_riscos_propagacion_horizontal_P06C_01)
        Me.TPanel_P06C_01.Controls.Add(Me.Label18)
        Me.TPanel_P06C_01.Controls.Add(Me.Label19)
        Me.TPanel_P06C_01.Controls.Add(Me.Label20)
        Me.TPanel_P06C_01.Controls.Add(Me.Label21)
        Me.TPanel_P06C_01.Controls.Add(Me.Label22)
        Me.TPanel_P06C_01.DATO10 = Nothing
        Me.TPanel_P06C_01.DATO11 = Nothing
        Me.TPanel_P06C_01.DATO11a = Nothing
        Me.TPanel_P06C_01.DATO12 = Nothing
        Me.TPanel_P06C_01.DATO3 = Nothing
        Me.TPanel_P06C_01.DATO8 = Nothing
        Me.TPanel_P06C_01.DATO9 = Nothing
        Me.TPanel_P06C_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P06C_01.Location = New System.Drawing.Point(8, 64)
        Me.TPanel_P06C_01.Name = "TPanel_P06C_01"
        Me.TPanel_P06C_01.Size = New System.Drawing.Size(408, VALOR_INTERROGACION_4_1_1)
        Me.TPanel_P06C_01.TabIndex = 70
        '
        'Ctrl_riscos_propagacion_horizontal_P06C_03
        '
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.Angulo = "90º"
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.CumpleRequisistos = True
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.DistanciaMinima = "1"
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.ExisteSituacion = False
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.Imaxe = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06C_03.Imaxe"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.Imaxe_sobre_o_rato = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06C_03.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.Location = New System.Drawing.Point(-1, 272)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.Name = "Ctrl_riscos_propagacion_horizontal_P06C_03"
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.Size = New System.Drawing.Size(408, 112)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.TabIndex = 8
        Me.Ctrl_riscos_propagacion_horizontal_P06C_03.TituloImaxe = "Fachadas 90º"
        '
        'Ctrl_riscos_propagacion_horizontal_P06C_02
        '
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.Angulo = "60º"
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.CumpleRequisistos = True
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.DistanciaMinima = "1,25"
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.ExisteSituacion = False
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.Imaxe = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06C_02.Imaxe"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.Imaxe_sobre_o_rato = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06C_02.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.Location = New System.Drawing.Point(-1, 162)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.Name = "Ctrl_riscos_propagacion_horizontal_P06C_02"
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.Size = New System.Drawing.Size(408, 112)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.TabIndex = 7
        Me.Ctrl_riscos_propagacion_horizontal_P06C_02.TituloImaxe = "Fachadas a 60º"
        '
        'Ctrl_riscos_propagacion_horizontal_P06C_01
        '
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.Angulo = "45º"
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.CumpleRequisistos = True
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.DistanciaMinima = "1,375"
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.ExisteSituacion = False
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.Imaxe = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06C_01.Imaxe"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.Imaxe_sobre_o_rato = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06C_01.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.Location = New System.Drawing.Point(-1, 52)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.Name = "Ctrl_riscos_propagacion_horizontal_P06C_01"
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.Size = New System.Drawing.Size(408, 112)
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.TabIndex = 6
        Me.Ctrl_riscos_propagacion_horizontal_P06C_01.TituloImaxe = "Fachadas a 45º"
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(327, -1)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 54)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "¿Se superan las distancias mínimas?"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(264, -1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 54)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Distancia mínima"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(209, -1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 54)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Ángulo"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(70, -1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(140, 54)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Gráfico"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(-1, -1)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 54)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Marque si existe esta situación"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(788, 36)
        Me.Label29.TabIndex = 71
        Me.Label29.Text = "Riesgo de propagación de incendio horizontal entre edificios diferentes y colinda" & _
            "ntes, marque, si existe alguna de estas situaciones:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(5, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(807, 40)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "Medianerías y fachadas (artículo 1). Sección SI 2 Propagación Exterior"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel06_D
        '
        Me.Panel06_D.BackColor = System.Drawing.Color.White
        Me.Panel06_D.Controls.Add(Me.Groupb44)
        Me.Panel06_D.Controls.Add(Me.Label55)
        Me.Panel06_D.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel06_D.ForeColor = System.Drawing.Color.Black
        Me.Panel06_D.Location = New System.Drawing.Point(8, 32)
        Me.Panel06_D.Name = "Panel06_D"
        Me.Panel06_D.Size = New System.Drawing.Size(817, 520)
        Me.Panel06_D.TabIndex = VALOR_INTERROGACION_4_1_6
        '
        'Groupb44
        '
        Me.Groupb44.BackColor = System.Drawing.Color.White
        Me.Groupb44.BorderColor = System.Drawing.Color.Black
        Me.Groupb44.Controls.Add(Me.Pnl_P06_D_01)
        Me.Groupb44.Controls.Add(Me.TPanel_P06D_01)
        Me.Groupb44.Controls.Add(Me.Label54)
        Me.Groupb44.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb44.Location = New System.Drawing.Point(4, 60)
        Me.Groupb44.Name = "Groupb44"
        Me.Groupb44.Size = New System.Drawing.Size(809, 456)
        Me.Groupb44.TabIndex = 156
        Me.Groupb44.TabStop = False
        Me.Groupb44.Text = Nothing
        '
        'Pnl_P06_D_01
        '
        Me.Pnl_P06_D_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_P06_D_01.Controls.Add(Me.Pct_P06_D_01)
        Me.Pnl_P06_D_01.Controls.Add(Me.Lbl_P06_D_titulo_grafico)
        Me.Pnl_P06_D_01.Location = New System.Drawing.Point(422, 64)
        Me.Pnl_P06_D_01.Name = "Pnl_P06_D_01"
        Me.Pnl_P06_D_01.Size = New System.Drawing.Size(378, 274)
        Me.Pnl_P06_D_01.TabIndex = 141
        Me.Pnl_P06_D_01.Visible = False
        '
        'Pct_P06_D_01
        '
        Me.Pct_P06_D_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pct_P06_D_01.Image = CType(resources.GetObject("Pct_P06_D_01.Image"), System.Drawing.Image)
        Me.Pct_P06_D_01.Location = New System.Drawing.Point(0, 20)
        Me.Pct_P06_D_01.Name = "Pct_P06_D_01"
        Me.Pct_P06_D_01.Size = New System.Drawing.Size(376, 252)
        Me.Pct_P06_D_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pct_P06_D_01.TabIndex = 142
        Me.Pct_P06_D_01.TabStop = False
        '
        'Lbl_P06_D_titulo_grafico
        '
        Me.Lbl_P06_D_titulo_grafico.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_P06_D_titulo_grafico.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_P06_D_titulo_grafico.Name = "Lbl_P06_D_titulo_grafico"
        Me.Lbl_P06_D_titulo_grafico.Size = New System.Drawing.Size(376, 20)
        Me.Lbl_P06_D_titulo_grafico.TabIndex = 141
        Me.Lbl_P06_D_titulo_grafico.Text = "Fachadas enfrentadas"
        Me.Lbl_P06_D_titulo_grafico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TPanel_P06D_01
        '
        Me.TPanel_P06D_01.Alto_fijo = 274
        Me.TPanel_P06D_01.Ancho_fijo = 408
        Me.TPanel_P06D_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06D_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P06D_01.Controls.Add(Me.Label48)
        Me.TPanel_P06D_01.Controls.Add(Me.Ctrl_riscos_propagacion_horizontal_P06D_03)
        Me.TPanel_P06D_01.Controls.Add(Me.Ctrl_riscos_propagacion_horizontal_P06D_02)
        Me.TPanel_P06D_01.Controls.Add(Me.Label50)
        Me.TPanel_P06D_01.Controls.Add(Me.Label51)
        Me.TPanel_P06D_01.Controls.Add(Me.Label52)
        Me.TPanel_P06D_01.Controls.Add(Me.Label53)
        Me.TPanel_P06D_01.DATO10 = Nothing
        Me.TPanel_P06D_01.DATO11 = Nothing
        Me.TPanel_P06D_01.DATO11a = Nothing
        Me.TPanel_P06D_01.DATO12 = Nothing
        Me.TPanel_P06D_01.DATO3 = Nothing
        Me.TPanel_P06D_01.DATO8 = Nothing
        Me.TPanel_P06D_01.DATO9 = Nothing
        Me.TPanel_P06D_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P06D_01.Location = New System.Drawing.Point(8, 64)
        Me.TPanel_P06D_01.Name = "TPanel_P06D_01"
        Me.TPanel_P06D_01.Size = New System.Drawing.Size(408, 274)
        Me.TPanel_P06D_01.TabIndex = 70
        '
        'Label48
        '
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(70, -1)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(140, 54)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "Gráfico"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ctrl_riscos_propagacion_horizontal_P06D_03
        '
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.Angulo = "180º"
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.CumpleRequisistos = True
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.DistanciaMinima = "0,25"
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.ExisteSituacion = False
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.Imaxe = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06D_03.Imaxe"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.Imaxe_sobre_o_rato = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06D_03.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.Location = New System.Drawing.Point(-1, 162)
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.Name = "Ctrl_riscos_propagacion_horizontal_P06D_03"
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.Size = New System.Drawing.Size(408, 112)
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.TabIndex = 7
        Me.Ctrl_riscos_propagacion_horizontal_P06D_03.TituloImaxe = "Fachadas a 180º"
        '
        'Ctrl_riscos_propagacion_horizontal_P06D_02
        '
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.Angulo = "135º"
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.CumpleRequisistos = True
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.DistanciaMinima = "0,625"
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.ExisteSituacion = False
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.Imaxe = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06D_02.Imaxe"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.Imaxe_sobre_o_rato = CType(resources.GetObject("Ctrl_riscos_propagacion_horizontal_P06D_02.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.Location = New System.Drawing.Point(-1, 52)
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.Name = "Ctrl_riscos_propagacion_horizontal_P06D_02"
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.Size = New System.Drawing.Size(408, 112)
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.TabIndex = 6
        Me.Ctrl_riscos_propagacion_horizontal_P06D_02.TituloImaxe = "Fachadas a 135º"
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(327, -1)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 54)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "¿Se superan las distancias mínimas?"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(264, -1)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(64, 54)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Distancia mínima"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(209, -1)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 54)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Ángulo"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(-1, -1)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 54)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Marque si existe esta situación"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(794, 38)
        Me.Label54.TabIndex = 71
        Me.Label54.Text = "Riesgo de propagación de incendio horizontal entre edificios diferentes y colinda" & _
            "ntes, marque, si existe alguna de estas situaciones:"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(5, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(807, 40)
        Me.Label55.TabIndex = 28
        Me.Label55.Text = "Medianerías y fachadas (artículo 1). Sección SI 2 Propagación Exterior"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_Codigo_Tecnico_DB_SI
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel_Titulo_seccion_01)
        Me.Controls.Add(Me.Panel06_D)
        Me.Controls.Add(Me.Panel06_C)
        Me.Controls.Add(Me.Panel06_B)
        Me.Controls.Add(Me.Panel06_A)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11_B)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel09)
        Me.Controls.Add(Me.Panel08)
        Me.Controls.Add(Me.Panel04)
        Me.Controls.Add(Me.Panel03)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel02_B)
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.Panel_00)
        Me.Controls.Add(Me.Panel02_A)
        Me.Controls.Add(Me.Panel_Titulo_seccion_06)
        Me.Controls.Add(Me.Panel_Titulo_seccion_05)
        Me.Controls.Add(Me.Panel_Titulo_seccion_02)
        Me.Controls.Add(Me.Panel_Titulo_seccion_03)
        Me.Controls.Add(Me.Panel_Titulo_seccion_04)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel05)
        Me.Controls.Add(Me.Panel07)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel23)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 65
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Codigo_Tecnico_DB_SI"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel02_B.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.TPanel_P02_B_01.ResumeLayout(False)
        Me.Groupb11.ResumeLayout(False)
        Me.Groupb39.ResumeLayout(False)
        Me.Panel03.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.TPanel_P03_01.ResumeLayout(False)
        Me.Ctrl_locais.ResumeLayout(False)
        Me.Groupb104.ResumeLayout(False)
        Me.Panel04.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
        Me.Groupb6.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.Panel05.ResumeLayout(False)
        Me.Groupb7.ResumeLayout(False)
        Me.Groupb8.ResumeLayout(False)
        Me.Groupb10.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.ResumeLayout(False)
        Me.Groupb9.ResumeLayout(False)
        Me.Panel07.ResumeLayout(False)
        Me.Groupb12.ResumeLayout(False)
        Me.Pnl_P07_01.ResumeLayout(False)
        Me.Groupb13.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.ResumeLayout(False)
        Me.Panel08.ResumeLayout(False)
        Me.Groupb15.ResumeLayout(False)
        Me.Groupb16.ResumeLayout(False)
        Me.Groupb17.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Groupb19.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Groupb21.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Groupb22.ResumeLayout(False)
        Me.Panel09.ResumeLayout(False)
        Me.Groupb18.ResumeLayout(False)
        Me.Pnl_P09_01.ResumeLayout(False)
        Me.Groupb20.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Groupb23.ResumeLayout(False)
        Me.Groupb24.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Groupb26.ResumeLayout(False)
        Me.Groupb33.ResumeLayout(False)
        Me.Groupb30.ResumeLayout(False)
        Me.Groupb31.ResumeLayout(False)
        Me.Groupb29.ResumeLayout(False)
        Me.Groupb28.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Groupb34.ResumeLayout(False)
        Me.Groupb32.ResumeLayout(False)
        Me.Groupb40.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Groupb35.ResumeLayout(False)
        Me.Groupb36.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.ResumeLayout(False)
        Me.Groupb37.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Groupb25.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.ResumeLayout(False)
        Me.Ctrl_portas_de_evacuacion.ResumeLayout(False)
        Me.Groupb27.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Groupb38.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Groupb78.ResumeLayout(False)
        Me.Groupb80.ResumeLayout(False)
        Me.Groupb79.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Groupb87.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.ResumeLayout(False)
        Me.Groupb90.ResumeLayout(False)
        Me.Groupb89.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.ResumeLayout(False)
        Me.Groupb88.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Groupb91.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.ResumeLayout(False)
        Me.Groupb93.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.ResumeLayout(False)
        Me.Groupb94.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Groupb92.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Groupb95.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Groupb98.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.ResumeLayout(False)
        Me.Groupb97.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Ele_Est_P30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Groupb100.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Res_Cum_P31.ResumeLayout(False)
        Me.Groupb99.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Groupb96.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Groupb101.ResumeLayout(False)
        Me.Pnl_Jus_Inc_Res_Ane_P31.ResumeLayout(False)
        Me.Panel02_A.ResumeLayout(False)
        Me.Groupb102.ResumeLayout(False)
        Me.Panel_Titulo_seccion_01.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel_Titulo_seccion_02.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel_Titulo_seccion_03.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel_Titulo_seccion_04.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel_Titulo_seccion_05.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel_Titulo_seccion_06.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel_00.ResumeLayout(False)
        Me.Groupb103.ResumeLayout(False)
        Me.Panel06_A.ResumeLayout(False)
        Me.Groupb14.ResumeLayout(False)
        Me.Pnl_P06_A_01.ResumeLayout(False)
        Me.TransPanel4.ResumeLayout(False)
        Me.Panel06_B.ResumeLayout(False)
        Me.Groupb106.ResumeLayout(False)
        Me.Pnl_P06_B_01.ResumeLayout(False)
        Me.Gbx_P06_B_01.ResumeLayout(False)
        Me.TransPanel6.ResumeLayout(False)
        Me.Panel11_B.ResumeLayout(False)
        Me.Groupb105.ResumeLayout(False)
        Me.Panel_01.ResumeLayout(False)
        Me.Groupb41.ResumeLayout(False)
        Me.Groupb43.ResumeLayout(False)
        Me.Panel06_C.ResumeLayout(False)
        Me.Groupb42.ResumeLayout(False)
        Me.Pnl_P06_C_01.ResumeLayout(False)
        Me.TPanel_P06C_01.ResumeLayout(False)
        Me.Panel06_D.ResumeLayout(False)
        Me.Groupb44.ResumeLayout(False)
        Me.Pnl_P06_D_01.ResumeLayout(False)
        Me.TPanel_P06D_01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
