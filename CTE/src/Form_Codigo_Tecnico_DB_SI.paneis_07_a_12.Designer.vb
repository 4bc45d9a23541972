Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_SI))
        '
        'Lkl_P05_01
        '
        Me.Lkl_P05_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P05_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P05_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P05_01.Location = New System.Drawing.Point(8, 12)
        Me.Lkl_P05_01.Name = "Lkl_P05_01"
        Me.Lkl_P05_01.Size = New System.Drawing.Size(330, 32)
        Me.Lkl_P05_01.TabIndex = 141
        Me.Lkl_P05_01.TabStop = True
        Me.Lkl_P05_01.Text = "¿Se cumplen las clases de reacción al fuego de los elementos constructivos?"
        Me.Lkl_P05_01.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele
        '
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Alto_fijo = 84
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Ancho_fijo = 379
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Controls.Add(Me.Groupb9)
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Location = New System.Drawing.Point(422, 28)
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Name = "Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele"
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Size = New System.Drawing.Size(379, 84)
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.TabIndex = 59
        Me.Pnl_Jus_Inc_Int_Rea_Exi_P05_Ele.Visible = False
        '
        'Groupb9
        '
        Me.Groupb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb9.BorderColor = System.Drawing.Color.Black
        Me.Groupb9.Controls.Add(Me.Label7)
        Me.Groupb9.Controls.Add(Me.Control_advertencia2)
        Me.Groupb9.Controls.Add(Me.Control_radio_flat8)
        Me.Groupb9.Controls.Add(Me.Control_radio_flat9)
        Me.Groupb9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb9.ForeColor = System.Drawing.Color.Black
        Me.Groupb9.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb9.Name = "Groupb9"
        Me.Groupb9.Size = New System.Drawing.Size(380, 92)
        Me.Groupb9.TabIndex = 141
        Me.Groupb9.TabStop = False
        Me.Groupb9.Text = Nothing
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 32)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "¿El elemento textil es al menos M2, conforme a  UNE 23727:1990?"
        '
        'Control_advertencia2
        '
        Me.Control_advertencia2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia2.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia2.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 63)
        Me.Control_advertencia2.mensaxe = "ADVERTENCIA: ""No se permite elemento téxtil con menor clase resistente"""
        Me.Control_advertencia2.Name = "Control_advertencia2"
        Me.Control_advertencia2.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia2.TabIndex = 61
        Me.Control_advertencia2.Visible = False
        '
        'Control_radio_flat8
        '
        Me.Control_radio_flat8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat8.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat8.Location = New System.Drawing.Point(16, 67)
        Me.Control_radio_flat8.Name = "Control_radio_flat8"
        Me.Control_radio_flat8.Size = New System.Drawing.Size(300, 17)
        Me.Control_radio_flat8.TabIndex = 3
        Me.Control_radio_flat8.Tag = "2"
        Me.Control_radio_flat8.Text = "No"
        '
        'Control_radio_flat9
        '
        Me.Control_radio_flat9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat9.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat9.Checked = True
        Me.Control_radio_flat9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat9.Location = New System.Drawing.Point(16, 50)
        Me.Control_radio_flat9.Name = "Control_radio_flat9"
        Me.Control_radio_flat9.Size = New System.Drawing.Size(300, 17)
        Me.Control_radio_flat9.TabIndex = 2
        Me.Control_radio_flat9.TabStop = True
        Me.Control_radio_flat9.Tag = "1"
        Me.Control_radio_flat9.Text = "Si"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(5, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(807, 40)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Reacción al fuego de los elementos constructivos, decorativos y de mobiliario (ar" & _
            "tículo 4). Sección SI 1 Propagación Interior"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel07
        '
        Me.Panel07.BackColor = System.Drawing.Color.White
        Me.Panel07.Controls.Add(Me.Groupb12)
        Me.Panel07.Controls.Add(Me.Label30)
        Me.Panel07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel07.ForeColor = System.Drawing.Color.Black
        Me.Panel07.Location = New System.Drawing.Point(8, 32)
        Me.Panel07.Name = "Panel07"
        Me.Panel07.Size = New System.Drawing.Size(817, 520)
        Me.Panel07.TabIndex = 347
        '
        'Groupb12
        '
        Me.Groupb12.BackColor = System.Drawing.Color.White
        Me.Groupb12.BorderColor = System.Drawing.Color.Black
        Me.Groupb12.Controls.Add(Me.Pnl_P07_01)
        Me.Groupb12.Controls.Add(Me.Groupb13)
        Me.Groupb12.Controls.Add(Me.Label16)
        Me.Groupb12.Controls.Add(Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie)
        Me.Groupb12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb12.Location = New System.Drawing.Point(4, 60)
        Me.Groupb12.Name = "Groupb12"
        Me.Groupb12.Size = New System.Drawing.Size(809, 456)
        Me.Groupb12.TabIndex = 154
        Me.Groupb12.TabStop = False
        Me.Groupb12.Text = Nothing
        '
        'Pnl_P07_01
        '
        Me.Pnl_P07_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_P07_01.Controls.Add(Me.Lbl_P07_titulo_imaxe)
        Me.Pnl_P07_01.Controls.Add(Me.Pct_P07_01)
        Me.Pnl_P07_01.Location = New System.Drawing.Point(423, 204)
        Me.Pnl_P07_01.Name = "Pnl_P07_01"
        Me.Pnl_P07_01.Size = New System.Drawing.Size(378, 243)
        Me.Pnl_P07_01.TabIndex = 142
        Me.Pnl_P07_01.Visible = False
        '
        'Lbl_P07_titulo_imaxe
        '
        Me.Lbl_P07_titulo_imaxe.Location = New System.Drawing.Point(-1, -1)
        Me.Lbl_P07_titulo_imaxe.Name = "Lbl_P07_titulo_imaxe"
        Me.Lbl_P07_titulo_imaxe.Size = New System.Drawing.Size(377, 24)
        Me.Lbl_P07_titulo_imaxe.TabIndex = 141
        Me.Lbl_P07_titulo_imaxe.Text = "Fachadas enfrentadas"
        Me.Lbl_P07_titulo_imaxe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pct_P07_01
        '
        Me.Pct_P07_01.Image = CType(resources.GetObject("Pct_P07_01.Image"), System.Drawing.Image)
        Me.Pct_P07_01.Location = New System.Drawing.Point(-1, 20)
        Me.Pct_P07_01.Name = "Pct_P07_01"
        Me.Pct_P07_01.Size = New System.Drawing.Size(388, 220)
        Me.Pct_P07_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Pct_P07_01.TabIndex = 140
        Me.Pct_P07_01.TabStop = False
        '
        'Groupb13
        '
        Me.Groupb13.BackColor = System.Drawing.Color.White
        Me.Groupb13.BorderColor = System.Drawing.Color.Black
        Me.Groupb13.Controls.Add(Me.Label24)
        Me.Groupb13.Controls.Add(Me.Control_radio_flat19)
        Me.Groupb13.Controls.Add(Me.Control_radio_flat18)
        Me.Groupb13.Controls.Add(Me.Control_advertencia9)
        Me.Groupb13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb13.ForeColor = System.Drawing.Color.Black
        Me.Groupb13.Location = New System.Drawing.Point(422, 33)
        Me.Groupb13.Name = "Groupb13"
        Me.Groupb13.Size = New System.Drawing.Size(380, 164)
        Me.Groupb13.TabIndex = 140
        Me.Groupb13.TabStop = False
        Me.Groupb13.Text = Nothing
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(8, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(368, 106)
        Me.Label24.TabIndex = 74
        Me.Label24.Text = "¿La clase de reacción al fuego de los materiales que ocupen más del 10% de la sup" & _
            "erficie del acabado exterior de las fachadas o de las superficies interiores de l" & _
            "as cámaras ventiladas que dichas fachadas puedan tener, es como mínimo B-s3 d2,h" & _
            "asta una altura de 3,5 m como mínimo, en aquellas fachadas cuyo arranque inferio" & _
            "r sea accesible al público desde la rasante exterior o desde una cubierta y en to" & _
            "da la altura de la fachada cuando esta exceda de 18 m, con independencia de dond" & _
            "e se encuentre su arranque?"
        '
        'Control_radio_flat19
        '
        Me.Control_radio_flat19.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat19.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat19.Checked = True
        Me.Control_radio_flat19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Control_radio_flat19.Location = New System.Drawing.Point(16, 120)
        Me.Control_radio_flat19.Name = "Control_radio_flat19"
        Me.Control_radio_flat19.Size = New System.Drawing.Size(300, 20)
        Me.Control_radio_flat19.TabIndex = 0
        Me.Control_radio_flat19.TabStop = True
        Me.Control_radio_flat19.Tag = "1"
        Me.Control_radio_flat19.Text = "Si"
        '
        'Control_radio_flat18
        '
        Me.Control_radio_flat18.BackColor = System.Drawing.Color.White
        Me.Control_radio_flat18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat18.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Control_radio_flat18.Location = New System.Drawing.Point(16, 137)
        Me.Control_radio_flat18.Name = "Control_radio_flat18"
        Me.Control_radio_flat18.Size = New System.Drawing.Size(300, 20)
        Me.Control_radio_flat18.TabIndex = 1
        Me.Control_radio_flat18.Tag = "2"
        Me.Control_radio_flat18.Text = "No"
        '
        'Control_advertencia9
        '
        Me.Control_advertencia9.BackColor = System.Drawing.Color.White
        Me.Control_advertencia9.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Control_advertencia9.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 135)
        Me.Control_advertencia9.mensaxe = "ADVERTENCIA: ""No se permite posible una clase de reacción al fuego inferior""."
        Me.Control_advertencia9.Name = "Control_advertencia9"
        Me.Control_advertencia9.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia9.TabIndex = 75
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(400, 16)
        Me.Label16.TabIndex = 71
        Me.Label16.Text = "Riesgo de propagación vertical, marque, si existe, la situación:"
        Me.Label16.Visible = False
        '
        'Pnl_Jus_Inc_Ext_Med_Ver_Rie
        '
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Alto_fijo = VALOR_MENSAXE_ADVERTENCIA_P30_01
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Ancho_fijo = 408
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Controls.Add(Me.Control_riscos_propagacion_vertical2)
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Controls.Add(Me.Control_riscos_propagacion_vertical1)
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Controls.Add(Me.Label23)
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Controls.Add(Me.Label26)
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Controls.Add(Me.Label27)
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Location = New System.Drawing.Point(8, 41)
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Name = "Pnl_Jus_Inc_Ext_Med_Ver_Rie"
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.Size = New System.Drawing.Size(408, VALOR_MENSAXE_ADVERTENCIA_P30_01)
        Me.Pnl_Jus_Inc_Ext_Med_Ver_Rie.TabIndex = 70
        '
        'Control_riscos_propagacion_vertical2
        '
        Me.Control_riscos_propagacion_vertical2.Condicions = "La fachada debe ser al menos EI 60 en una franja de 1 m de altura menos la dimens" & _
            "ión del saliente, como mínimo, medida sobre el plano de la fachada."
        Me.Control_riscos_propagacion_vertical2.CumpleRequisistos = True
        Me.Control_riscos_propagacion_vertical2.ExisteSituacion = False
        Me.Control_riscos_propagacion_vertical2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_riscos_propagacion_vertical2.Imaxe = CType(resources.GetObject("Control_riscos_propagacion_vertical2.Imaxe"), System.Drawing.Image)
        Me.Control_riscos_propagacion_vertical2.Imaxe_do_rato = CType(resources.GetObject("Control_riscos_propagacion_vertical2.Imaxe_do_rato"), System.Drawing.Image)
        Me.Control_riscos_propagacion_vertical2.Location = New System.Drawing.Point(-1, 233)
        Me.Control_riscos_propagacion_vertical2.Name = "Control_riscos_propagacion_vertical2"
        Me.Control_riscos_propagacion_vertical2.Size = New System.Drawing.Size(408, 172)
        Me.Control_riscos_propagacion_vertical2.TabIndex = 9
        Me.Control_riscos_propagacion_vertical2.TituloImaxe = "Encuentro forjado-fachada con saliente"
        '
        'Control_riscos_propagacion_vertical1
        '
        Me.Control_riscos_propagacion_vertical1.Condicions = "La fachada debe ser al menos EI 60 en una franja de 1 m de altura, como mínimo, " & _
            "medida sobre el plano de la fachada."
        Me.Control_riscos_propagacion_vertical1.CumpleRequisistos = True
        Me.Control_riscos_propagacion_vertical1.ExisteSituacion = False
        Me.Control_riscos_propagacion_vertical1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_riscos_propagacion_vertical1.Imaxe = CType(resources.GetObject("Control_riscos_propagacion_vertical1.Imaxe"), System.Drawing.Image)
        Me.Control_riscos_propagacion_vertical1.Imaxe_do_rato = CType(resources.GetObject("Control_riscos_propagacion_vertical1.Imaxe_do_rato"), System.Drawing.Image)
        Me.Control_riscos_propagacion_vertical1.Location = New System.Drawing.Point(-1, 62)
        Me.Control_riscos_propagacion_vertical1.Name = "Control_riscos_propagacion_vertical1"
        Me.Control_riscos_propagacion_vertical1.Size = New System.Drawing.Size(408, 172)
        Me.Control_riscos_propagacion_vertical1.TabIndex = 8
        Me.Control_riscos_propagacion_vertical1.TituloImaxe = "Encuentro forjado-fachada"
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(328, -1)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 64)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "¿Se cumplen las condiciones?"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(70, -1)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(170, 64)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Gráfico"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(-1, -1)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 64)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Marque si existe esta situación"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(5, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(807, 40)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Medianerías y fachadas (artículo 1). Sección SI 2 Propagación Exterior"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel08
        '
        Me.Panel08.BackColor = System.Drawing.Color.White
        Me.Panel08.Controls.Add(Me.Groupb15)
        Me.Panel08.Controls.Add(Me.Label37)
        Me.Panel08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel08.ForeColor = System.Drawing.Color.Black
        Me.Panel08.Location = New System.Drawing.Point(8, 32)
        Me.Panel08.Name = "Panel08"
        Me.Panel08.Size = New System.Drawing.Size(817, 520)
        Me.Panel08.TabIndex = 348
        '
        'Groupb15
        '
        Me.Groupb15.BackColor = System.Drawing.Color.White
        Me.Groupb15.BorderColor = System.Drawing.Color.Black
        Me.Groupb15.Controls.Add(Me.Groupb16)
        Me.Groupb15.Controls.Add(Me.Groupb17)
        Me.Groupb15.Controls.Add(Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi)
        Me.Groupb15.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb15.Location = New System.Drawing.Point(4, 60)
        Me.Groupb15.Name = "Groupb15"
        Me.Groupb15.Size = New System.Drawing.Size(809, 456)
        Me.Groupb15.TabIndex = 155
        Me.Groupb15.TabStop = False
        Me.Groupb15.Text = Nothing
        '
        'Groupb16
        '
        Me.Groupb16.BackColor = System.Drawing.Color.White
        Me.Groupb16.BorderColor = System.Drawing.Color.Black
        Me.Groupb16.Controls.Add(Me.Label39)
        Me.Groupb16.Controls.Add(Me.Control_radio_flat28)
        Me.Groupb16.Controls.Add(Me.Control_radio_flat29)
        Me.Groupb16.Controls.Add(Me.Control_advertencia11)
        Me.Groupb16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb16.ForeColor = System.Drawing.Color.Black
        Me.Groupb16.Location = New System.Drawing.Point(8, 126)
        Me.Groupb16.Name = "Groupb16"
        Me.Groupb16.Size = New System.Drawing.Size(380, 206)
        Me.Groupb16.TabIndex = 140
        Me.Groupb16.TabStop = False
        Me.Groupb16.Text = Nothing
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(8, 12)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(364, 148)
        Me.Label39.TabIndex = 78
        Me.Label39.Text = "¿Los materiales que ocupan más del 10% del revestimiento o acabado exterior de la" & _
            "s zonas de cubierta situadas a menos de 5 m de distancia de la proyección vertica" & _
            "l de cualquier zona de fachada, del mismo o de otro edificio, cuya resistencia a" & _
            "l fuego no sea al menos EI 60, incluida la cara superior de los voladizos cuyo sa" & _
            "liente exceda de 1 m, así como los lucernarios, claraboyas y cualquier otro eleme" & _
            "nto de iluminación o ventilación, pertenecen a la clase de reacción al fuego BROO" & _
            "F (t1)?"
        '
        'Control_radio_flat28
        '
        Me.Control_radio_flat28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat28.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat28.Location = New System.Drawing.Point(16, 180)
        Me.Control_radio_flat28.Name = "Control_radio_flat28"
        Me.Control_radio_flat28.Size = New System.Drawing.Size(300, 17)
        Me.Control_radio_flat28.TabIndex = 1
        Me.Control_radio_flat28.Tag = "2"
        Me.Control_radio_flat28.Text = "No"
        '
        'Control_radio_flat29
        '
        Me.Control_radio_flat29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat29.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat29.Checked = True
        Me.Control_radio_flat29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat29.Location = New System.Drawing.Point(16, 164)
        Me.Control_radio_flat29.Name = "Control_radio_flat29"
        Me.Control_radio_flat29.Size = New System.Drawing.Size(300, 17)
        Me.Control_radio_flat29.TabIndex = 0
        Me.Control_radio_flat29.TabStop = True
        Me.Control_radio_flat29.Tag = "1"
        Me.Control_radio_flat29.Text = "Si"
        '
        'Control_advertencia11
        '
        Me.Control_advertencia11.BackColor = System.Drawing.Color.White
        Me.Control_advertencia11.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia11.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 176)
        Me.Control_advertencia11.mensaxe = ""
        Me.Control_advertencia11.Name = "Control_advertencia11"
        Me.Control_advertencia11.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia11.TabIndex = 79
        '
        'Groupb17
        '
        Me.Groupb17.BackColor = System.Drawing.Color.White
        Me.Groupb17.BorderColor = System.Drawing.Color.Black
        Me.Groupb17.Controls.Add(Me.Label36)
        Me.Groupb17.Controls.Add(Me.Control_radio_flat25)
        Me.Groupb17.Controls.Add(Me.Control_radio_flat24)
        Me.Groupb17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb17.ForeColor = System.Drawing.Color.Black
        Me.Groupb17.Location = New System.Drawing.Point(8, 20)
        Me.Groupb17.Name = "Groupb17"
        Me.Groupb17.Size = New System.Drawing.Size(380, 106)
        Me.Groupb17.TabIndex = 139
        Me.Groupb17.TabStop = False
        Me.Groupb17.Text = Nothing
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(8, 12)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 48)
        Me.Label36.TabIndex = 66
        Me.Label36.Text = "¿Existen riesgo de propagación exterior del incendio por la cubierta (apartado 2." & _
            "1 de la sección  2 del DB-SI) ya sea por edificios colindantes o por el mismo ed" & _
            "ificio?"
        '
        'Control_radio_flat25
        '
        Me.Control_radio_flat25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat25.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat25.Location = New System.Drawing.Point(16, 64)
        Me.Control_radio_flat25.Name = "Control_radio_flat25"
        Me.Control_radio_flat25.Size = New System.Drawing.Size(300, 17)
        Me.Control_radio_flat25.TabIndex = 0
        Me.Control_radio_flat25.Tag = "1"
        Me.Control_radio_flat25.Text = "Si"
        '
        'Control_radio_flat24
        '
        Me.Control_radio_flat24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat24.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat24.Checked = True
        Me.Control_radio_flat24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat24.Location = New System.Drawing.Point(16, 81)
        Me.Control_radio_flat24.Name = "Control_radio_flat24"
        Me.Control_radio_flat24.Size = New System.Drawing.Size(300, 17)
        Me.Control_radio_flat24.TabIndex = 1
        Me.Control_radio_flat24.TabStop = True
        Me.Control_radio_flat24.Tag = "2"
        Me.Control_radio_flat24.Text = "No"
        '
        'Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi
        '
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Alto_fijo = 302
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Ancho_fijo = 379
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Controls.Add(Me.Control_radio_flat26)
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Controls.Add(Me.Control_radio_flat27)
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Location = New System.Drawing.Point(421, 28)
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Name = "Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi"
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.Size = New System.Drawing.Size(379, 302)
        Me.Pnl_Jus_Inc_Ext_Cub_Rie_P08_Exi.TabIndex = 75
        '
        'Control_radio_flat26
        '
        Me.Control_radio_flat26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat26.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat26.Location = New System.Drawing.Point(8, 182)
        Me.Control_radio_flat26.Name = "Control_radio_flat26"
        Me.Control_radio_flat26.Size = New System.Drawing.Size(342, 30)
        Me.Control_radio_flat26.TabIndex = 3
        Me.Control_radio_flat26.Tag = "2"
        Me.Control_radio_flat26.Text = "Se prolonga la medianería o el elemento compartimentador 0,60 m por encima del ac" & _
            "abado de la cubierta."
        '
        'Control_radio_flat27
        '
        Me.Control_radio_flat27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat27.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat27.Checked = True
        Me.Control_radio_flat27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat27.Location = New System.Drawing.Point(8, 24)
        Me.Control_radio_flat27.Name = "Control_radio_flat27"
        Me.Control_radio_flat27.Size = New System.Drawing.Size(342, 82)
        Me.Control_radio_flat27.TabIndex = 2
        Me.Control_radio_flat27.TabStop = True
        Me.Control_radio_flat27.Tag = "1"
        Me.Control_radio_flat27.Text = "La cubierta tiene una resistencia al fuego REI 60, como mínimo, en una franja de " & _
            "0,50 m de anchura medida desde el edificio colindante, así como en una franja de " & _
            "1,00 m de anchura situada sobre el encuentro con la cubierta de todo elemento co" & _
            "mpartimentador de un sector de incendio o de un local de riesgo especial alto."
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(5, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(807, 40)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "Cubiertas (artículo 2). Sección SI 2 Propagación Exterior"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(5, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(807, 40)
        Me.Label49.TabIndex = 28
        Me.Label49.Text = "Cálculo de ocupación (artículo 2). Sección SI 3 Evacuación de ocupantes"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.Groupb19)
        Me.Panel10.Controls.Add(Me.Label49)
        Me.Panel10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel10.ForeColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(8, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(817, 520)
        Me.Panel10.TabIndex = 349
        '
        'Groupb19
        '
        Me.Groupb19.BackColor = System.Drawing.Color.White
        Me.Groupb19.BorderColor = System.Drawing.Color.Black
        Me.Groupb19.Controls.Add(Me.Ctrl_recintos)
        Me.Groupb19.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb19.Location = New System.Drawing.Point(4, 60)
        Me.Groupb19.Name = "Groupb19"
        Me.Groupb19.Size = New System.Drawing.Size(809, 456)
        Me.Groupb19.TabIndex = 349
        Me.Groupb19.TabStop = False
        Me.Groupb19.Text = Nothing
        '
        'Ctrl_recintos
        '
        Me.Ctrl_recintos.Desactivar_control = True
        Me.Ctrl_recintos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_recintos.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_recintos.Location = New System.Drawing.Point(9, 28)
        Me.Ctrl_recintos.Modificado = False
        Me.Ctrl_recintos.Name = "Ctrl_recintos"
        Me.Ctrl_recintos.Posicion_recinto_seleccionado = -1
        Me.Ctrl_recintos.Size = New System.Drawing.Size(794, 422)
        Me.Ctrl_recintos.TabIndex = 0
        Me.Ctrl_recintos.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Reforma
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me.Groupb21)
        Me.Panel11.Controls.Add(Me.Label45)
        Me.Panel11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel11.ForeColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(8, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(817, 520)
        Me.Panel11.TabIndex = VALOR_INTERROGACION_1
        '
        'Groupb21
        '
        Me.Groupb21.BackColor = System.Drawing.Color.White
        Me.Groupb21.BorderColor = System.Drawing.Color.Black
        Me.Groupb21.Controls.Add(Me.Ctrl_saidas_recintos)
        Me.Groupb21.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb21.Location = New System.Drawing.Point(4, 60)
        Me.Groupb21.Name = "Groupb21"
        Me.Groupb21.Size = New System.Drawing.Size(809, 456)
        Me.Groupb21.TabIndex = 353
        Me.Groupb21.TabStop = False
        Me.Groupb21.Text = Nothing
        '
        'Ctrl_saidas_recintos
        '
        Me.Ctrl_saidas_recintos.Desactivar_control = True
        Me.Ctrl_saidas_recintos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_saidas_recintos.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_saidas_recintos.Location = New System.Drawing.Point(9, 28)
        Me.Ctrl_saidas_recintos.Modificado = False
        Me.Ctrl_saidas_recintos.Name = "Ctrl_saidas_recintos"
        Me.Ctrl_saidas_recintos.Size = New System.Drawing.Size(794, 422)
        Me.Ctrl_saidas_recintos.TabIndex = 346
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(5, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(807, 40)
        Me.Label45.TabIndex = 28
        Me.Label45.Text = "Número de salidas (artículo 3). Sección SI 3 Evacuación de ocupantes"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.Groupb22)
        Me.Panel12.Controls.Add(Me.Label65)
        Me.Panel12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel12.ForeColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(8, 32)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(817, 520)
        Me.Panel12.TabIndex = VALOR_MENSAXE_ADVERTENCIA_14
        '
        'Groupb22
        '
        Me.Groupb22.BackColor = System.Drawing.Color.White
        Me.Groupb22.BorderColor = System.Drawing.Color.Black
        Me.Groupb22.Controls.Add(Me.Ctrl_Elementos_de_evacuacion)
        Me.Groupb22.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb22.Location = New System.Drawing.Point(4, 60)
        Me.Groupb22.Name = "Groupb22"
        Me.Groupb22.Size = New System.Drawing.Size(809, 456)
        Me.Groupb22.TabIndex = 354
        Me.Groupb22.TabStop = False
        Me.Groupb22.Text = Nothing
        '
        'Ctrl_Elementos_de_evacuacion
        '
        Me.Ctrl_Elementos_de_evacuacion.BackColor = System.Drawing.Color.White
        Me.Ctrl_Elementos_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_Elementos_de_evacuacion.idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_Elementos_de_evacuacion.Location = New System.Drawing.Point(9, 28)
        Me.Ctrl_Elementos_de_evacuacion.Modificado = True
        Me.Ctrl_Elementos_de_evacuacion.Name = "Ctrl_Elementos_de_evacuacion"
        Me.Ctrl_Elementos_de_evacuacion.Size = New System.Drawing.Size(792, 422)
        Me.Ctrl_Elementos_de_evacuacion.TabIndex = 0
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.White
    End Sub

End Class
