Imports formularios.ficheros
Imports Tipos_de_datos.Datos_Direccion
Imports Tipos_de_datos
Imports Tipos_de_datos.CEE_Funciones
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Datos_Proyecto
Imports Tipos_de_datos.TipoAyudas
Imports Tipos_de_datos.Enumerados.mensaxes

Imports System.Convert
Imports formularios.utilidades

Imports VB = Microsoft.VisualBasic
Imports Tipos_de_datos.Constantes_Vivienda
Imports funciones.calculos_comunes

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Me.TransPanel16.Location = New System.Drawing.Point(16, 124)
        Me.TransPanel16.Name = "TransPanel16"
        Me.TransPanel16.Size = New System.Drawing.Size(708, 380)
        Me.TransPanel16.TabIndex = 176
        '
        'Groupb13
        '
        Me.Groupb13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb13.Controls.Add(Me.PictureBox55)
        Me.Groupb13.Controls.Add(Me.lb_ficha2_max_alta1)
        Me.Groupb13.Controls.Add(Me.lb_ficha2_proy_alta1)
        Me.Groupb13.Controls.Add(Me.Label489)
        Me.Groupb13.Location = New System.Drawing.Point(4, 0)
        Me.Groupb13.Name = "Groupb13"
        Me.Groupb13.Size = New System.Drawing.Size(696, 40)
        Me.Groupb13.TabIndex = 185
        Me.Groupb13.TabStop = False
        Me.Groupb13.Text = Nothing
        '
        'PictureBox55
        '
        Me.PictureBox55.Image = CType(resources.GetObject("PictureBox55.Image"), System.Drawing.Image)
        Me.PictureBox55.Location = New System.Drawing.Point(580, 16)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.TabIndex = 221
        Me.PictureBox55.TabStop = False
        '
        'lb_ficha2_max_alta1
        '
        Me.lb_ficha2_max_alta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_alta1.Location = New System.Drawing.Point(608, 12)
        Me.lb_ficha2_max_alta1.Name = "lb_ficha2_max_alta1"
        Me.lb_ficha2_max_alta1.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_max_alta1.TabIndex = 16
        Me.lb_ficha2_max_alta1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lb_ficha2_proy_alta1
        '
        Me.lb_ficha2_proy_alta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_proy_alta1.Location = New System.Drawing.Point(492, 12)
        Me.lb_ficha2_proy_alta1.Name = "lb_ficha2_proy_alta1"
        Me.lb_ficha2_proy_alta1.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_proy_alta1.TabIndex = 15
        Me.lb_ficha2_proy_alta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label489
        '
        Me.Label489.Location = New System.Drawing.Point(152, 12)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(300, 23)
        Me.Label489.TabIndex = 6
        Me.Label489.Text = "Muros de fachada"
        '
        'Groupb14
        '
        Me.Groupb14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb14.Controls.Add(Me.PictureBox42)
        Me.Groupb14.Controls.Add(Me.tb_ficha2_alta1)
        Me.Groupb14.Controls.Add(Me.ck_ficha2_alta1)
        Me.Groupb14.Controls.Add(Me.lb_ficha2_max_alta2)
        Me.Groupb14.Controls.Add(Me.Label488)
        Me.Groupb14.Location = New System.Drawing.Point(4, 32)
        Me.Groupb14.Name = "Groupb14"
        Me.Groupb14.Size = New System.Drawing.Size(696, 56)
        Me.Groupb14.TabIndex = 186
        Me.Groupb14.TabStop = False
        Me.Groupb14.Text = Nothing
        '
        'PictureBox42
        '
        Me.PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), System.Drawing.Image)
        Me.PictureBox42.Location = New System.Drawing.Point(580, 24)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 222
        Me.PictureBox42.TabStop = False
        '
        'tb_ficha2_alta1
        '
        Me.tb_ficha2_alta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_alta1.Location = New System.Drawing.Point(492, 20)
        Me.tb_ficha2_alta1.Name = "tb_ficha2_alta1"
        Me.tb_ficha2_alta1.Size = New System.Drawing.Size(76, 24)
        Me.tb_ficha2_alta1.TabIndex = 185
        Me.tb_ficha2_alta1.Text = ""
        Me.tb_ficha2_alta1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ck_ficha2_alta1
        '
        Me.ck_ficha2_alta1.Checked = True
        Me.ck_ficha2_alta1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_alta1.Location = New System.Drawing.Point(28, 20)
        Me.ck_ficha2_alta1.Name = "ck_ficha2_alta1"
        Me.ck_ficha2_alta1.Size = New System.Drawing.Size(28, 24)
        Me.ck_ficha2_alta1.TabIndex = 0
        '
        'lb_ficha2_max_alta2
        '
        Me.lb_ficha2_max_alta2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_alta2.Location = New System.Drawing.Point(608, 20)
        Me.lb_ficha2_max_alta2.Name = "lb_ficha2_max_alta2"
        Me.lb_ficha2_max_alta2.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_max_alta2.TabIndex = 18
        Me.lb_ficha2_max_alta2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label488
        '
        Me.Label488.Location = New System.Drawing.Point(152, 12)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(300, 40)
        Me.Label488.TabIndex = 7
        Me.Label488.Text = "Primer metro  del perímetro de suelos apoyados y muros en contacto con el terreno"
        '
        'Groupb15
        '
        Me.Groupb15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb15.Controls.Add(Me.Link_calcular_particiones_interiores_alta)
        Me.Groupb15.Controls.Add(Me.PictureBox43)
        Me.Groupb15.Controls.Add(Me.tb_ficha2_alta2)
        Me.Groupb15.Controls.Add(Me.lb_ficha2_max_alta3)
        Me.Groupb15.Controls.Add(Me.Label487)
        Me.Groupb15.Controls.Add(Me.ck_ficha2_alta2)
        Me.Groupb15.Location = New System.Drawing.Point(4, 80)
        Me.Groupb15.Name = "Groupb15"
        Me.Groupb15.Size = New System.Drawing.Size(696, 48)
        Me.Groupb15.TabIndex = 187
        Me.Groupb15.TabStop = False
        Me.Groupb15.Text = Nothing
        '
        'Link_calcular_particiones_interiores_alta
        '
        Me.Link_calcular_particiones_interiores_alta.Location = New System.Drawing.Point(380, 20)
        Me.Link_calcular_particiones_interiores_alta.Name = "Link_calcular_particiones_interiores_alta"
        Me.Link_calcular_particiones_interiores_alta.Size = New System.Drawing.Size(108, 20)
        Me.Link_calcular_particiones_interiores_alta.TabIndex = 223
        Me.Link_calcular_particiones_interiores_alta.TabStop = True
        Me.Link_calcular_particiones_interiores_alta.Text = "Calcular máximo"
        '
        'PictureBox43
        '
        Me.PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), System.Drawing.Image)
        Me.PictureBox43.Location = New System.Drawing.Point(580, 20)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.TabIndex = 222
        Me.PictureBox43.TabStop = False
        '
        'tb_ficha2_alta2
        '
        Me.tb_ficha2_alta2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_alta2.Location = New System.Drawing.Point(492, 16)
        Me.tb_ficha2_alta2.Name = "tb_ficha2_alta2"
        Me.tb_ficha2_alta2.Size = New System.Drawing.Size(76, 24)
        Me.tb_ficha2_alta2.TabIndex = 186
        Me.tb_ficha2_alta2.Text = ""
        Me.tb_ficha2_alta2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_ficha2_max_alta3
        '
        Me.lb_ficha2_max_alta3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_alta3.Location = New System.Drawing.Point(608, 16)
        Me.lb_ficha2_max_alta3.Name = "lb_ficha2_max_alta3"
        Me.lb_ficha2_max_alta3.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_max_alta3.TabIndex = 20
        Me.lb_ficha2_max_alta3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label487
        '
        Me.Label487.Location = New System.Drawing.Point(152, 12)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(236, 32)
        Me.Label487.TabIndex = 8
        Me.Label487.Text = "Particiones interiores en contacto con espacios no habitables"
        '
        'ck_ficha2_alta2
        '
        Me.ck_ficha2_alta2.Checked = True
        Me.ck_ficha2_alta2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_alta2.Location = New System.Drawing.Point(28, 16)
        Me.ck_ficha2_alta2.Name = "ck_ficha2_alta2"
        Me.ck_ficha2_alta2.Size = New System.Drawing.Size(28, 24)
        Me.ck_ficha2_alta2.TabIndex = 1
        '
        'Groupb16
        '
        Me.Groupb16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb16.Controls.Add(Me.PictureBox44)
        Me.Groupb16.Controls.Add(Me.lb_ficha2_max_alta4)
        Me.Groupb16.Controls.Add(Me.lb_ficha2_proy_alta4)
        Me.Groupb16.Controls.Add(Me.Label486)
        Me.Groupb16.Location = New System.Drawing.Point(4, 120)
        Me.Groupb16.Name = "Groupb16"
        Me.Groupb16.Size = New System.Drawing.Size(696, 44)
        Me.Groupb16.TabIndex = 188
        Me.Groupb16.TabStop = False
        Me.Groupb16.Text = Nothing
        '
        'PictureBox44
        '
        Me.PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), System.Drawing.Image)
        Me.PictureBox44.Location = New System.Drawing.Point(580, 18)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 222
        Me.PictureBox44.TabStop = False
        '
        'lb_ficha2_max_alta4
        '
        Me.lb_ficha2_max_alta4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_alta4.Location = New System.Drawing.Point(608, 14)
        Me.lb_ficha2_max_alta4.Name = "lb_ficha2_max_alta4"
        Me.lb_ficha2_max_alta4.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_max_alta4.TabIndex = 22
        Me.lb_ficha2_max_alta4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lb_ficha2_proy_alta4
        '
        Me.lb_ficha2_proy_alta4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_proy_alta4.Location = New System.Drawing.Point(492, 14)
        Me.lb_ficha2_proy_alta4.Name = "lb_ficha2_proy_alta4"
        Me.lb_ficha2_proy_alta4.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_proy_alta4.TabIndex = 21
        Me.lb_ficha2_proy_alta4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label486
        '
        Me.Label486.Location = New System.Drawing.Point(152, 16)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(202, 23)
        Me.Label486.TabIndex = 9
        Me.Label486.Text = "Suelos"
        '
        'Groupb17
        '
        Me.Groupb17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb17.Controls.Add(Me.PictureBox45)
        Me.Groupb17.Controls.Add(Me.lb_ficha2_max_alta5)
        Me.Groupb17.Controls.Add(Me.lb_ficha2_proy_alta5)
        Me.Groupb17.Controls.Add(Me.Label481)
        Me.Groupb17.Location = New System.Drawing.Point(4, 156)
        Me.Groupb17.Name = "Groupb17"
        Me.Groupb17.Size = New System.Drawing.Size(696, 40)
        Me.Groupb17.TabIndex = 189
        Me.Groupb17.TabStop = False
        Me.Groupb17.Text = Nothing
        '
        'PictureBox45
        '
        Me.PictureBox45.Image = CType(resources.GetObject("PictureBox45.Image"), System.Drawing.Image)
        Me.PictureBox45.Location = New System.Drawing.Point(580, 16)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 222
        Me.PictureBox45.TabStop = False
        '
        'lb_ficha2_max_alta5
        '
        Me.lb_ficha2_max_alta5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_alta5.Location = New System.Drawing.Point(608, 12)
        Me.lb_ficha2_max_alta5.Name = "lb_ficha2_max_alta5"
        Me.lb_ficha2_max_alta5.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_max_alta5.TabIndex = 24
        Me.lb_ficha2_max_alta5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lb_ficha2_proy_alta5
        '
        Me.lb_ficha2_proy_alta5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_proy_alta5.Location = New System.Drawing.Point(492, 12)
        Me.lb_ficha2_proy_alta5.Name = "lb_ficha2_proy_alta5"
        Me.lb_ficha2_proy_alta5.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_proy_alta5.TabIndex = 23
        Me.lb_ficha2_proy_alta5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label481
        '
        Me.Label481.Location = New System.Drawing.Point(152, 12)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(300, 23)
        Me.Label481.TabIndex = 14
        Me.Label481.Text = "Cubiertas"
        '
        'Groupb18
        '
        Me.Groupb18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb18.Controls.Add(Me.PictureBox46)
        Me.Groupb18.Controls.Add(Me.ck_ficha2_alta6)
        Me.Groupb18.Controls.Add(Me.tb_ficha2_alta6)
        Me.Groupb18.Controls.Add(Me.lb_ficha2_max_alta6)
        Me.Groupb18.Controls.Add(Me.Label485)
        Me.Groupb18.Location = New System.Drawing.Point(4, 188)
        Me.Groupb18.Name = "Groupb18"
        Me.Groupb18.Size = New System.Drawing.Size(696, 40)
        Me.Groupb18.TabIndex = 190
        Me.Groupb18.TabStop = False
        Me.Groupb18.Text = Nothing
        '
        'PictureBox46
        '
        Me.PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), System.Drawing.Image)
        Me.PictureBox46.Location = New System.Drawing.Point(580, 16)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabIndex = 223
        Me.PictureBox46.TabStop = False
        '
        'ck_ficha2_alta6
        '
        Me.ck_ficha2_alta6.Checked = True
        Me.ck_ficha2_alta6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_alta6.Location = New System.Drawing.Point(28, 12)
        Me.ck_ficha2_alta6.Name = "ck_ficha2_alta6"
        Me.ck_ficha2_alta6.Size = New System.Drawing.Size(28, 24)
        Me.ck_ficha2_alta6.TabIndex = 222
        '
        'tb_ficha2_alta6
        '
        Me.tb_ficha2_alta6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_alta6.Location = New System.Drawing.Point(492, 12)
        Me.tb_ficha2_alta6.Name = "tb_ficha2_alta6"
        Me.tb_ficha2_alta6.Size = New System.Drawing.Size(76, 24)
        Me.tb_ficha2_alta6.TabIndex = 221
        Me.tb_ficha2_alta6.Text = ""
        Me.tb_ficha2_alta6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_ficha2_max_alta6
        '
        Me.lb_ficha2_max_alta6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_alta6.Location = New System.Drawing.Point(608, 12)
        Me.lb_ficha2_max_alta6.Name = "lb_ficha2_max_alta6"
        Me.lb_ficha2_max_alta6.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_max_alta6.TabIndex = 26
        Me.lb_ficha2_max_alta6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label485
        '
        Me.Label485.Location = New System.Drawing.Point(152, 12)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(300, 23)
        Me.Label485.TabIndex = 10
        Me.Label485.Text = "Vidrios de huecos y lucernarios"
        '
        'Groupb19
        '
        Me.Groupb19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb19.Controls.Add(Me.PictureBox47)
        Me.Groupb19.Controls.Add(Me.tb_ficha2_alta3)
        Me.Groupb19.Controls.Add(Me.lb_ficha2_max_alta7)
        Me.Groupb19.Controls.Add(Me.Label484)
        Me.Groupb19.Controls.Add(Me.ck_ficha2_alta3)
        Me.Groupb19.Location = New System.Drawing.Point(4, 220)
        Me.Groupb19.Name = "Groupb19"
        Me.Groupb19.Size = New System.Drawing.Size(696, 40)
        Me.Groupb19.TabIndex = 191
        Me.Groupb19.TabStop = False
        Me.Groupb19.Text = Nothing
        '
        'PictureBox47
        '
        Me.PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), System.Drawing.Image)
        Me.PictureBox47.Location = New System.Drawing.Point(580, 16)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 223
        Me.PictureBox47.TabStop = False
        '
        'tb_ficha2_alta3
        '
        Me.tb_ficha2_alta3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_alta3.Location = New System.Drawing.Point(492, 12)
        Me.tb_ficha2_alta3.Name = "tb_ficha2_alta3"
        Me.tb_ficha2_alta3.Size = New System.Drawing.Size(76, 24)
        Me.tb_ficha2_alta3.TabIndex = 186
        Me.tb_ficha2_alta3.Text = ""
        Me.tb_ficha2_alta3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_ficha2_max_alta7
        '
        Me.lb_ficha2_max_alta7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_alta7.Location = New System.Drawing.Point(608, 12)
        Me.lb_ficha2_max_alta7.Name = "lb_ficha2_max_alta7"
        Me.lb_ficha2_max_alta7.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_max_alta7.TabIndex = 28
        Me.lb_ficha2_max_alta7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label484
        '
        Me.Label484.Location = New System.Drawing.Point(152, 12)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(300, 23)
        Me.Label484.TabIndex = 11
        Me.Label484.Text = "Marcos de huecos y lucernarios"
        '
        'ck_ficha2_alta3
        '
        Me.ck_ficha2_alta3.Checked = True
        Me.ck_ficha2_alta3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_alta3.Location = New System.Drawing.Point(28, 12)
        Me.ck_ficha2_alta3.Name = "ck_ficha2_alta3"
        Me.ck_ficha2_alta3.Size = New System.Drawing.Size(28, 24)
        Me.ck_ficha2_alta3.TabIndex = 2
        '
        'Groupb20
        '
        Me.Groupb20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb20.Controls.Add(Me.PictureBox48)
        Me.Groupb20.Controls.Add(Me.tb_ficha2_alta4)
        Me.Groupb20.Controls.Add(Me.lb_ficha2_max_alta8)
        Me.Groupb20.Controls.Add(Me.Label483)
        Me.Groupb20.Controls.Add(Me.ck_ficha2_alta4)
        Me.Groupb20.Location = New System.Drawing.Point(4, 252)
        Me.Groupb20.Name = "Groupb20"
        Me.Groupb20.Size = New System.Drawing.Size(696, 40)
        Me.Groupb20.TabIndex = 192
        Me.Groupb20.TabStop = False
        Me.Groupb20.Text = Nothing
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(580, 16)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabIndex = 223
        Me.PictureBox48.TabStop = False
        '
        'tb_ficha2_alta4
        '
        Me.tb_ficha2_alta4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_alta4.Location = New System.Drawing.Point(492, 12)
        Me.tb_ficha2_alta4.Name = "tb_ficha2_alta4"
        Me.tb_ficha2_alta4.Size = New System.Drawing.Size(76, 24)
        Me.tb_ficha2_alta4.TabIndex = 186
        Me.tb_ficha2_alta4.Text = ""
        Me.tb_ficha2_alta4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_ficha2_max_alta8
        '
        Me.lb_ficha2_max_alta8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_alta8.Location = New System.Drawing.Point(608, 12)
        Me.lb_ficha2_max_alta8.Name = "lb_ficha2_max_alta8"
        Me.lb_ficha2_max_alta8.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_max_alta8.TabIndex = 30
        Me.lb_ficha2_max_alta8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label483
        '
        Me.Label483.Location = New System.Drawing.Point(152, 12)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(300, 23)
        Me.Label483.TabIndex = 12
        Me.Label483.Text = "Medianerías"
        '
        'ck_ficha2_alta4
        '
        Me.ck_ficha2_alta4.Checked = True
        Me.ck_ficha2_alta4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_alta4.Location = New System.Drawing.Point(28, 12)
        Me.ck_ficha2_alta4.Name = "ck_ficha2_alta4"
        Me.ck_ficha2_alta4.Size = New System.Drawing.Size(28, 24)
        Me.ck_ficha2_alta4.TabIndex = 3
        '
        'Groupb21
        '
        Me.Groupb21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb21.Controls.Add(Me.PictureBox49)
        Me.Groupb21.Controls.Add(Me.tb_ficha2_alta5)
        Me.Groupb21.Controls.Add(Me.lb_ficha2_max_alta9)
        Me.Groupb21.Controls.Add(Me.Label482)
        Me.Groupb21.Location = New System.Drawing.Point(4, 284)
        Me.Groupb21.Name = "Groupb21"
        Me.Groupb21.Size = New System.Drawing.Size(696, 88)
        Me.Groupb21.TabIndex = 193
        Me.Groupb21.TabStop = False
        Me.Groupb21.Text = Nothing
        '
        'PictureBox49
        '
        Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
        Me.PictureBox49.Location = New System.Drawing.Point(580, 32)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 223
        Me.PictureBox49.TabStop = False
        '
        'tb_ficha2_alta5
        '
        Me.tb_ficha2_alta5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_alta5.Location = New System.Drawing.Point(492, 28)
        Me.tb_ficha2_alta5.Name = "tb_ficha2_alta5"
        Me.tb_ficha2_alta5.Size = New System.Drawing.Size(76, 24)
        Me.tb_ficha2_alta5.TabIndex = 221
        Me.tb_ficha2_alta5.Text = ""
        Me.tb_ficha2_alta5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_ficha2_max_alta9
        '
        Me.lb_ficha2_max_alta9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_alta9.Location = New System.Drawing.Point(608, 28)
        Me.lb_ficha2_max_alta9.Name = "lb_ficha2_max_alta9"
        Me.lb_ficha2_max_alta9.Size = New System.Drawing.Size(76, 24)
        Me.lb_ficha2_max_alta9.TabIndex = 32
        Me.lb_ficha2_max_alta9.Text = "1,2 "
        Me.lb_ficha2_max_alta9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label482
        '
        Me.Label482.Location = New System.Drawing.Point(152, 12)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(300, 72)
        Me.Label482.TabIndex = 13
        Me.Label482.Text = "Particiones interiores en edificios de viviendas que limiten unidades de uso con " & _
        "un sistema de calefacción previsto desde proyecto con las zonas comunes no calef" & _
        "actadas"
        '
        'Label490
        '
        Me.Label490.BackColor = System.Drawing.Color.White
        Me.Label490.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label490.Location = New System.Drawing.Point(24, 72)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(164, 44)
        Me.Label490.TabIndex = 149
        Me.Label490.Text = "Marcar si existe el cerramiento o partición interior"
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label491
        '
        Me.Label491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label491.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label491.Location = New System.Drawing.Point(12, 8)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(780, 28)
        Me.Label491.TabIndex = 120
        Me.Label491.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label492
        '
        Me.Label492.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label492.Location = New System.Drawing.Point(16, 40)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(608, 24)
        Me.Label492.TabIndex = 51
        Me.Label492.Text = "CONFORMIDAD- Demanda enerxética. Zonas de alta carga térmica"
        '
        'Label493
        '
        Me.Label493.BackColor = System.Drawing.Color.White
        Me.Label493.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label493.Location = New System.Drawing.Point(204, 72)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(260, 44)
        Me.Label493.TabIndex = 122
        Me.Label493.Text = "Cerramientos y particiones interiores de la envolvente térmica"
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label452
        '
        Me.Label452.BackColor = System.Drawing.Color.White
        Me.Label452.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.Location = New System.Drawing.Point(496, 72)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(120, 44)
        Me.Label452.TabIndex = 178
        Me.Label452.Text = "Umax (proyecto) W/m²ºK"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label453
        '
        Me.Label453.BackColor = System.Drawing.Color.White
        Me.Label453.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.Location = New System.Drawing.Point(620, 72)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(100, 44)
        Me.Label453.TabIndex = 177
        Me.Label453.Text = "Umax (W/m²ºK)"
        Me.Label453.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion1_18
        '
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.Label336)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.Groupb210)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.ctr_advertencia_alta_ocosSO)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.PictureBox24)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.Panel43)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.Label407)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.lb_Umedia_OcosSO_alta_carga)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.lb_Ulimite_OcosSO_alta_carga)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.TPanel_Caracteristicas6_AltaCarga)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.Label357)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.Label358)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.Label359)
        Me.pnl_HE_Seccion1_18.Controls.Add(Me.Label361)
        Me.pnl_HE_Seccion1_18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_18.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion1_18.Name = "pnl_HE_Seccion1_18"
        Me.pnl_HE_Seccion1_18.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_18.TabIndex = 457
        Me.pnl_HE_Seccion1_18.Visible = False
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.White
        Me.Label336.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(20, 120)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(144, 16)
        Me.Label336.TabIndex = 183
        Me.Label336.Text = "Orientación SO"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb210
        '
        Me.Groupb210.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb210.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5)
        Me.Groupb210.Controls.Add(Me.Panel12)
        Me.Groupb210.Location = New System.Drawing.Point(4, 120)
        Me.Groupb210.Name = "Groupb210"
        Me.Groupb210.Size = New System.Drawing.Size(456, 176)
        Me.Groupb210.TabIndex = 219
        Me.Groupb210.TabStop = False
        Me.Groupb210.Text = Nothing
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.Location = New System.Drawing.Point(4, 24)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.Size = New System.Drawing.Size(220, 142)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.TabIndex = 190
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Ocos_SO
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label58)
        Me.Panel12.Controls.Add(Me.ccf_PorcentaxeOcos_alta_SO)
        Me.Panel12.Location = New System.Drawing.Point(224, 20)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(228, 152)
        Me.Panel12.TabIndex = 199
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(48, 100)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(156, 20)
        Me.Label58.TabIndex = 194
        Me.Label58.Text = "Porcentaje de huecos:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ccf_PorcentaxeOcos_alta_SO
        '
        Me.ccf_PorcentaxeOcos_alta_SO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_alta_SO.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_alta_SO.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_alta_SO.Location = New System.Drawing.Point(60, 120)
        Me.ccf_PorcentaxeOcos_alta_SO.Name = "ccf_PorcentaxeOcos_alta_SO"
        Me.ccf_PorcentaxeOcos_alta_SO.Size = New System.Drawing.Size(124, 24)
        Me.ccf_PorcentaxeOcos_alta_SO.TabIndex = 198
        '
        'ctr_advertencia_alta_ocosSO
        '
        Me.ctr_advertencia_alta_ocosSO.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosSO.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosSO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_ocosSO.Location = New System.Drawing.Point(464, 204)
        Me.ctr_advertencia_alta_ocosSO.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_ocosSO.Name = "ctr_advertencia_alta_ocosSO"
        Me.ctr_advertencia_alta_ocosSO.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_ocosSO.TabIndex = 218
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(508, 180)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 216
        Me.PictureBox24.TabStop = False
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.Label335)
        Me.Panel43.Controls.Add(Me.Label340)
        Me.Panel43.Controls.Add(Me.Label348)
        Me.Panel43.Controls.Add(Me.Label349)
        Me.Panel43.Location = New System.Drawing.Point(460, 148)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(112, 28)
        Me.Panel43.TabIndex = 209
        '
        'Label335
        '
        Me.Label335.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(72, 4)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(16, 23)
        Me.Label335.TabIndex = 204
        Me.Label335.Tag = "U_media_limite"
        Me.Label335.Text = "U"
        '
        'Label340
        '
        Me.Label340.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(88, 8)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(32, 20)
        Me.Label340.TabIndex = 205
        Me.Label340.Tag = "U_media_limite"
        Me.Label340.Text = "Hlim"
        '
        'Label348
        '
        Me.Label348.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(24, 8)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(24, 20)
        Me.Label348.TabIndex = 203
        Me.Label348.Tag = "U_media_huecos_suroeste"
        Me.Label348.Text = "Hm"
        '
        'Label349
        '
        Me.Label349.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(8, 4)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(14, 23)
        Me.Label349.TabIndex = 202
        Me.Label349.Tag = "U_media_huecos_suroeste"
        Me.Label349.Text = "U"
        '
        'Label407
        '
        Me.Label407.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(12, 60)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(448, 24)
        Me.Label407.TabIndex = 192
        Me.Label407.Text = "HUECOS."
        '
        'lb_Umedia_OcosSO_alta_carga
        '
        Me.lb_Umedia_OcosSO_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosSO_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosSO_alta_carga.Location = New System.Drawing.Point(460, 176)
        Me.lb_Umedia_OcosSO_alta_carga.Name = "lb_Umedia_OcosSO_alta_carga"
        Me.lb_Umedia_OcosSO_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosSO_alta_carga.TabIndex = 184
        '
        'lb_Ulimite_OcosSO_alta_carga
        '
        Me.lb_Ulimite_OcosSO_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosSO_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosSO_alta_carga.Location = New System.Drawing.Point(528, 176)
        Me.lb_Ulimite_OcosSO_alta_carga.Name = "lb_Ulimite_OcosSO_alta_carga"
        Me.lb_Ulimite_OcosSO_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosSO_alta_carga.TabIndex = 186
        '
        'TPanel_Caracteristicas6_AltaCarga
        '
        Me.TPanel_Caracteristicas6_AltaCarga.Alto_fijo = 376
        Me.TPanel_Caracteristicas6_AltaCarga.Ancho_fijo = 212
        Me.TPanel_Caracteristicas6_AltaCarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas6_AltaCarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas6_AltaCarga.Controls.Add(Me.Panel11)
        Me.TPanel_Caracteristicas6_AltaCarga.DATO10 = Nothing
        Me.TPanel_Caracteristicas6_AltaCarga.DATO11 = Nothing
        Me.TPanel_Caracteristicas6_AltaCarga.DATO11a = Nothing
        Me.TPanel_Caracteristicas6_AltaCarga.DATO12 = Nothing
        Me.TPanel_Caracteristicas6_AltaCarga.DATO3 = Nothing
        Me.TPanel_Caracteristicas6_AltaCarga.DATO8 = Nothing
        Me.TPanel_Caracteristicas6_AltaCarga.DATO9 = Nothing
        Me.TPanel_Caracteristicas6_AltaCarga.Location = New System.Drawing.Point(576, 128)
        Me.TPanel_Caracteristicas6_AltaCarga.Name = "TPanel_Caracteristicas6_AltaCarga"
        Me.TPanel_Caracteristicas6_AltaCarga.Size = New System.Drawing.Size(212, 376)
        Me.TPanel_Caracteristicas6_AltaCarga.TabIndex = 176
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.tbSumFactorSolarHuecosSO_alta)
        Me.Panel11.Controls.Add(Me.tbFactorSolarHuecosSO_alta)
        Me.Panel11.Controls.Add(Me.Label341)
    End Sub

End Class
