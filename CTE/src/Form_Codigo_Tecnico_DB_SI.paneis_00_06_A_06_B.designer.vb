Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_SI))
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label133)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label140)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label141)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label142)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Panel5)
        Me.Panel_Titulo_seccion_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_06.Name = "Panel_Titulo_seccion_06"
        Me.Panel_Titulo_seccion_06.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Titulo_seccion_06.TabIndex = VALOR_MENSAXE_ADVERTENCIA_22
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(676, 116)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(20, 32)
        Me.Label132.TabIndex = 131
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(110, 112)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(20, 40)
        Me.Label133.TabIndex = 130
        '
        'Label140
        '
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label140.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(128, 116)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(552, 32)
        Me.Label140.TabIndex = 126
        Me.Label140.Text = "Seguridad en caso de incendio"
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(524, 60)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(168, 56)
        Me.Label141.TabIndex = 129
        Me.Label141.Text = "SI"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(120, 64)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(428, 56)
        Me.Label142.TabIndex = 128
        Me.Label142.Text = "Documento Básico "
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.Label134)
        Me.Panel5.Controls.Add(Me.Label135)
        Me.Panel5.Controls.Add(Me.Label136)
        Me.Panel5.Controls.Add(Me.Label137)
        Me.Panel5.Controls.Add(Me.Label138)
        Me.Panel5.Controls.Add(Me.Label139)
        Me.Panel5.Location = New System.Drawing.Point(128, 144)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(552, 316)
        Me.Panel5.TabIndex = 127
        '
        'Label134
        '
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label134.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(4, 176)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(540, 32)
        Me.Label134.TabIndex = 5
        Me.Label134.Text = "SI 6 Resistencia al fuego de la estructura"
        '
        'Label135
        '
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label135.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Gray
        Me.Label135.Location = New System.Drawing.Point(4, 144)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(540, 32)
        Me.Label135.TabIndex = 4
        Me.Label135.Text = "SI 5 Intervención de bomberos"
        '
        'Label136
        '
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label136.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Gray
        Me.Label136.Location = New System.Drawing.Point(4, 112)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(540, 32)
        Me.Label136.TabIndex = 3
        Me.Label136.Text = "SI 4 Instalaciones de protección contra incendios"
        '
        'Label137
        '
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label137.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Gray
        Me.Label137.Location = New System.Drawing.Point(4, 80)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(540, 32)
        Me.Label137.TabIndex = 2
        Me.Label137.Text = "SI 3 Evacuación de ocupantes"
        '
        'Label138
        '
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label138.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Gray
        Me.Label138.Location = New System.Drawing.Point(4, 48)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(540, 32)
        Me.Label138.TabIndex = 1
        Me.Label138.Text = "SI 2 Propagación exterior"
        '
        'Label139
        '
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label139.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Gray
        Me.Label139.Location = New System.Drawing.Point(4, 16)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(540, 32)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "SI 1 Propagación interior"
        '
        'Panel_00
        '
        Me.Panel_00.BackColor = System.Drawing.Color.White
        Me.Panel_00.Controls.Add(Me.Groupb103)
        Me.Panel_00.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_00.ForeColor = System.Drawing.Color.Black
        Me.Panel_00.Location = New System.Drawing.Point(8, 32)
        Me.Panel_00.Name = "Panel_00"
        Me.Panel_00.Size = New System.Drawing.Size(817, 520)
        Me.Panel_00.TabIndex = 386
        '
        'Groupb103
        '
        Me.Groupb103.BackColor = System.Drawing.Color.White
        Me.Groupb103.BorderColor = System.Drawing.Color.Black
        Me.Groupb103.Controls.Add(Me.Rtb_P00_01)
        Me.Groupb103.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb103.Location = New System.Drawing.Point(4, 130)
        Me.Groupb103.Name = "Groupb103"
        Me.Groupb103.Size = New System.Drawing.Size(809, VALOR_MENSAXE_ADVERTENCIA_5)
        Me.Groupb103.TabIndex = 155
        Me.Groupb103.TabStop = False
        Me.Groupb103.Text = Nothing
        '
        'Rtb_P00_01
        '
        Me.Rtb_P00_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rtb_P00_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rtb_P00_01.Location = New System.Drawing.Point(55, 32)
        Me.Rtb_P00_01.Name = "Rtb_P00_01"
        Me.Rtb_P00_01.ReadOnly = True
        Me.Rtb_P00_01.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Rtb_P00_01.Size = New System.Drawing.Size(700, 168)
        Me.Rtb_P00_01.TabIndex = 1
        Me.Rtb_P00_01.Text = "El presente documento está pendiente de calificación por parte del Ministerio de v" & _
            "ivienda." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "En breve pondremos a disposición del colegiado la prim" & _
            "era de las actualizaciones. Recuerde actualizarse periódicamente en la opción ""h" & _
            "erramientas>actualización en línea""." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cualquier consulta, considerac" & _
            "ión, mejora o corrección que desee proponer la podrá enviar a la dirección consu" & _
            "ltas@editor.example"
        '
        'Panel06_A
        '
        Me.Panel06_A.BackColor = System.Drawing.Color.White
        Me.Panel06_A.Controls.Add(Me.Label148)
        Me.Panel06_A.Controls.Add(Me.Groupb14)
        Me.Panel06_A.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel06_A.ForeColor = System.Drawing.Color.Black
        Me.Panel06_A.Location = New System.Drawing.Point(8, 32)
        Me.Panel06_A.Name = "Panel06_A"
        Me.Panel06_A.Size = New System.Drawing.Size(817, 520)
        Me.Panel06_A.TabIndex = 387
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.White
        Me.Label148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label148.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(5, 8)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(807, 40)
        Me.Label148.TabIndex = 28
        Me.Label148.Text = "Medianerías y fachadas (artículo 1). Sección SI 2 Propagación Exterior"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb14
        '
        Me.Groupb14.BackColor = System.Drawing.Color.White
        Me.Groupb14.BorderColor = System.Drawing.Color.Black
        Me.Groupb14.Controls.Add(Me.Pnl_P06_A_01)
        Me.Groupb14.Controls.Add(Me.TransPanel4)
        Me.Groupb14.Controls.Add(Me.Label147)
        Me.Groupb14.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb14.Location = New System.Drawing.Point(4, 60)
        Me.Groupb14.Name = "Groupb14"
        Me.Groupb14.Size = New System.Drawing.Size(809, 456)
        Me.Groupb14.TabIndex = 156
        Me.Groupb14.TabStop = False
        Me.Groupb14.Text = Nothing
        '
        'Pnl_P06_A_01
        '
        Me.Pnl_P06_A_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_P06_A_01.Controls.Add(Me.Pct_P06_A_01)
        Me.Pnl_P06_A_01.Controls.Add(Me.Lbl_P06_A_titulo_grafico)
        Me.Pnl_P06_A_01.Location = New System.Drawing.Point(423, 174)
        Me.Pnl_P06_A_01.Name = "Pnl_P06_A_01"
        Me.Pnl_P06_A_01.Size = New System.Drawing.Size(378, 274)
        Me.Pnl_P06_A_01.TabIndex = 142
        Me.Pnl_P06_A_01.Visible = False
        '
        'Pct_P06_A_01
        '
        Me.Pct_P06_A_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pct_P06_A_01.Image = CType(resources.GetObject("Pct_P06_A_01.Image"), System.Drawing.Image)
        Me.Pct_P06_A_01.Location = New System.Drawing.Point(0, 20)
        Me.Pct_P06_A_01.Name = "Pct_P06_A_01"
        Me.Pct_P06_A_01.Size = New System.Drawing.Size(376, 252)
        Me.Pct_P06_A_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pct_P06_A_01.TabIndex = 142
        Me.Pct_P06_A_01.TabStop = False
        '
        'Lbl_P06_A_titulo_grafico
        '
        Me.Lbl_P06_A_titulo_grafico.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_P06_A_titulo_grafico.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_P06_A_titulo_grafico.Name = "Lbl_P06_A_titulo_grafico"
        Me.Lbl_P06_A_titulo_grafico.Size = New System.Drawing.Size(376, 20)
        Me.Lbl_P06_A_titulo_grafico.TabIndex = 141
        Me.Lbl_P06_A_titulo_grafico.Text = "Fachadas enfrentadas"
        Me.Lbl_P06_A_titulo_grafico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel4
        '
        Me.TransPanel4.Alto_fijo = 408
        Me.TransPanel4.Ancho_fijo = VALOR_MENSAXE_ADVERTENCIA_P24_01
        Me.TransPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel4.Controls.Add(Me.Control_riscos_propagacion_horizontal3)
        Me.TransPanel4.Controls.Add(Me.Control_riscos_propagacion_horizontal2)
        Me.TransPanel4.Controls.Add(Me.Control_riscos_propagacion_horizontal1)
        Me.TransPanel4.Controls.Add(Me.Lbl_P06_A_supera)
        Me.TransPanel4.Controls.Add(Me.Lbl_P06_A_distancia)
        Me.TransPanel4.Controls.Add(Me.Lbl_P06_A_angulo)
        Me.TransPanel4.Controls.Add(Me.Lbl_P06_A_grafico)
        Me.TransPanel4.Controls.Add(Me.Lbl_P06_A_marque)
        Me.TransPanel4.DATO10 = Nothing
        Me.TransPanel4.DATO11 = Nothing
        Me.TransPanel4.DATO11a = Nothing
        Me.TransPanel4.DATO12 = Nothing
        Me.TransPanel4.DATO3 = Nothing
        Me.TransPanel4.DATO8 = Nothing
        Me.TransPanel4.DATO9 = Nothing
        Me.TransPanel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel4.Location = New System.Drawing.Point(8, 64)
        Me.TransPanel4.Name = "TransPanel4"
        Me.TransPanel4.Size = New System.Drawing.Size(408, VALOR_INTERROGACION_4_1_1)
        Me.TransPanel4.TabIndex = 70
        '
        'Control_riscos_propagacion_horizontal3
        '
        Me.Control_riscos_propagacion_horizontal3.Angulo = "60º"
        Me.Control_riscos_propagacion_horizontal3.CumpleRequisistos = True
        Me.Control_riscos_propagacion_horizontal3.DistanciaMinima = "2,50"
        Me.Control_riscos_propagacion_horizontal3.ExisteSituacion = False
        Me.Control_riscos_propagacion_horizontal3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_riscos_propagacion_horizontal3.Imaxe = CType(resources.GetObject("Control_riscos_propagacion_horizontal3.Imaxe"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal3.Imaxe_sobre_o_rato = CType(resources.GetObject("Control_riscos_propagacion_horizontal3.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal3.Location = New System.Drawing.Point(-1, 272)
        Me.Control_riscos_propagacion_horizontal3.Name = "Control_riscos_propagacion_horizontal3"
        Me.Control_riscos_propagacion_horizontal3.Size = New System.Drawing.Size(408, 112)
        Me.Control_riscos_propagacion_horizontal3.TabIndex = 7
        Me.Control_riscos_propagacion_horizontal3.TituloImaxe = "Fachadas a 60º"
        '
        'Control_riscos_propagacion_horizontal2
        '
        Me.Control_riscos_propagacion_horizontal2.Angulo = "45º"
        Me.Control_riscos_propagacion_horizontal2.CumpleRequisistos = True
        Me.Control_riscos_propagacion_horizontal2.DistanciaMinima = "2,75"
        Me.Control_riscos_propagacion_horizontal2.ExisteSituacion = False
        Me.Control_riscos_propagacion_horizontal2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_riscos_propagacion_horizontal2.Imaxe = CType(resources.GetObject("Control_riscos_propagacion_horizontal2.Imaxe"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal2.Imaxe_sobre_o_rato = CType(resources.GetObject("Control_riscos_propagacion_horizontal2.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal2.Location = New System.Drawing.Point(-1, 162)
        Me.Control_riscos_propagacion_horizontal2.Name = "Control_riscos_propagacion_horizontal2"
        Me.Control_riscos_propagacion_horizontal2.Size = New System.Drawing.Size(408, 112)
        Me.Control_riscos_propagacion_horizontal2.TabIndex = 6
        Me.Control_riscos_propagacion_horizontal2.TituloImaxe = "Fachadas a 45º"
        '
        'Control_riscos_propagacion_horizontal1
        '
        Me.Control_riscos_propagacion_horizontal1.Angulo = "0º"
        Me.Control_riscos_propagacion_horizontal1.CumpleRequisistos = True
        Me.Control_riscos_propagacion_horizontal1.DistanciaMinima = "3,00"
        Me.Control_riscos_propagacion_horizontal1.ExisteSituacion = False
        Me.Control_riscos_propagacion_horizontal1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_riscos_propagacion_horizontal1.Imaxe = CType(resources.GetObject("Control_riscos_propagacion_horizontal1.Imaxe"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal1.Imaxe_sobre_o_rato = CType(resources.GetObject("Control_riscos_propagacion_horizontal1.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal1.Location = New System.Drawing.Point(-1, 52)
        Me.Control_riscos_propagacion_horizontal1.Name = "Control_riscos_propagacion_horizontal1"
        Me.Control_riscos_propagacion_horizontal1.Size = New System.Drawing.Size(408, 112)
        Me.Control_riscos_propagacion_horizontal1.TabIndex = 5
        Me.Control_riscos_propagacion_horizontal1.TituloImaxe = "Fachadas enfrentadas"
        '
        'Lbl_P06_A_supera
        '
        Me.Lbl_P06_A_supera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_A_supera.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_A_supera.Location = New System.Drawing.Point(327, -1)
        Me.Lbl_P06_A_supera.Name = "Lbl_P06_A_supera"
        Me.Lbl_P06_A_supera.Size = New System.Drawing.Size(80, 54)
        Me.Lbl_P06_A_supera.TabIndex = 4
        Me.Lbl_P06_A_supera.Text = "¿Se superan las distancias mínimas?"
        Me.Lbl_P06_A_supera.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P06_A_distancia
        '
        Me.Lbl_P06_A_distancia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_A_distancia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_A_distancia.Location = New System.Drawing.Point(264, -1)
        Me.Lbl_P06_A_distancia.Name = "Lbl_P06_A_distancia"
        Me.Lbl_P06_A_distancia.Size = New System.Drawing.Size(64, 54)
        Me.Lbl_P06_A_distancia.TabIndex = 3
        Me.Lbl_P06_A_distancia.Text = "Distancia mínima"
        Me.Lbl_P06_A_distancia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P06_A_angulo
        '
        Me.Lbl_P06_A_angulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_A_angulo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_A_angulo.Location = New System.Drawing.Point(209, -1)
        Me.Lbl_P06_A_angulo.Name = "Lbl_P06_A_angulo"
        Me.Lbl_P06_A_angulo.Size = New System.Drawing.Size(56, 54)
        Me.Lbl_P06_A_angulo.TabIndex = 2
        Me.Lbl_P06_A_angulo.Text = "Ángulo"
        Me.Lbl_P06_A_angulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P06_A_grafico
        '
        Me.Lbl_P06_A_grafico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_A_grafico.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_A_grafico.Location = New System.Drawing.Point(70, -1)
        Me.Lbl_P06_A_grafico.Name = "Lbl_P06_A_grafico"
        Me.Lbl_P06_A_grafico.Size = New System.Drawing.Size(140, 54)
        Me.Lbl_P06_A_grafico.TabIndex = 1
        Me.Lbl_P06_A_grafico.Text = "Gráfico"
        Me.Lbl_P06_A_grafico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P06_A_marque
        '
        Me.Lbl_P06_A_marque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_A_marque.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_A_marque.Location = New System.Drawing.Point(-1, -1)
        Me.Lbl_P06_A_marque.Name = "Lbl_P06_A_marque"
        Me.Lbl_P06_A_marque.Size = New System.Drawing.Size(72, 54)
        Me.Lbl_P06_A_marque.TabIndex = 0
        Me.Lbl_P06_A_marque.Text = "Marque si existe esta situación"
        Me.Lbl_P06_A_marque.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.White
        Me.Label147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(8, 18)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(790, 42)
        Me.Label147.TabIndex = 71
        Me.Label147.Text = "Riesgo de propagación exterior horizontal del incendio a través de las fachadas e" & _
            "ntre dos sectores de incendio, entre una zona de riesgo especial alto y otras zon" & _
            "as o hacia una escalera protegida o pasillo protegido desde otras zonas, marque," & _
            " si existe alguna de estas situaciones:"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel06_B
        '
        Me.Panel06_B.BackColor = System.Drawing.Color.White
        Me.Panel06_B.Controls.Add(Me.Groupb106)
        Me.Panel06_B.Controls.Add(Me.Label156)
        Me.Panel06_B.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel06_B.ForeColor = System.Drawing.Color.Black
        Me.Panel06_B.Location = New System.Drawing.Point(8, 32)
        Me.Panel06_B.Name = "Panel06_B"
        Me.Panel06_B.Size = New System.Drawing.Size(817, 520)
        Me.Panel06_B.TabIndex = 388
        '
        'Groupb106
        '
        Me.Groupb106.BackColor = System.Drawing.Color.White
        Me.Groupb106.BorderColor = System.Drawing.Color.Black
        Me.Groupb106.Controls.Add(Me.Label155)
        Me.Groupb106.Controls.Add(Me.Pnl_P06_B_01)
        Me.Groupb106.Controls.Add(Me.Gbx_P06_B_01)
        Me.Groupb106.Controls.Add(Me.TransPanel6)
        Me.Groupb106.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb106.Location = New System.Drawing.Point(4, 60)
        Me.Groupb106.Name = "Groupb106"
        Me.Groupb106.Size = New System.Drawing.Size(809, 456)
        Me.Groupb106.TabIndex = 156
        Me.Groupb106.TabStop = False
        Me.Groupb106.Text = Nothing
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(8, 18)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(786, 42)
        Me.Label155.TabIndex = 71
        Me.Label155.Text = "Riesgo de propagación exterior horizontal del incendio a través de las fachadas e" & _
            "ntre dos sectores de incendio, entre una zona de riesgo especial alto y otras zon" & _
            "as o hacia una escalera protegida o pasillo protegido desde otras zonas, marque," & _
            " si existe alguna de estas situaciones:"
        '
        'Pnl_P06_B_01
        '
        Me.Pnl_P06_B_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_P06_B_01.Controls.Add(Me.Pct_P06_B_01)
        Me.Pnl_P06_B_01.Controls.Add(Me.Lbl_P06_B_titulo_fachada)
        Me.Pnl_P06_B_01.Location = New System.Drawing.Point(423, 174)
        Me.Pnl_P06_B_01.Name = "Pnl_P06_B_01"
        Me.Pnl_P06_B_01.Size = New System.Drawing.Size(378, 274)
        Me.Pnl_P06_B_01.TabIndex = 141
        Me.Pnl_P06_B_01.Visible = False
        '
        'Pct_P06_B_01
        '
        Me.Pct_P06_B_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pct_P06_B_01.Image = CType(resources.GetObject("Pct_P06_B_01.Image"), System.Drawing.Image)
        Me.Pct_P06_B_01.Location = New System.Drawing.Point(0, 20)
        Me.Pct_P06_B_01.Name = "Pct_P06_B_01"
        Me.Pct_P06_B_01.Size = New System.Drawing.Size(376, 252)
        Me.Pct_P06_B_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pct_P06_B_01.TabIndex = 142
        Me.Pct_P06_B_01.TabStop = False
        '
        'Lbl_P06_B_titulo_fachada
        '
        Me.Lbl_P06_B_titulo_fachada.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_P06_B_titulo_fachada.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_P06_B_titulo_fachada.Name = "Lbl_P06_B_titulo_fachada"
        Me.Lbl_P06_B_titulo_fachada.Size = New System.Drawing.Size(376, 20)
        Me.Lbl_P06_B_titulo_fachada.TabIndex = 141
        Me.Lbl_P06_B_titulo_fachada.Text = "Fachadas enfrentadas"
        Me.Lbl_P06_B_titulo_fachada.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Gbx_P06_B_01
        '
        Me.Gbx_P06_B_01.BackColor = System.Drawing.Color.White
        Me.Gbx_P06_B_01.BorderColor = System.Drawing.Color.Black
        Me.Gbx_P06_B_01.Controls.Add(Me.Lbl_P06_B_01)
        Me.Gbx_P06_B_01.Controls.Add(Me.Radio_P06_B_01_Si)
        Me.Gbx_P06_B_01.Controls.Add(Me.Radio_P06_B_01_No)
        Me.Gbx_P06_B_01.Controls.Add(Me.Control_advertencia_P06_B_01)
        Me.Gbx_P06_B_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbx_P06_B_01.ForeColor = System.Drawing.Color.Black
        Me.Gbx_P06_B_01.Location = New System.Drawing.Point(422, 56)
        Me.Gbx_P06_B_01.Name = "Gbx_P06_B_01"
        Me.Gbx_P06_B_01.Size = New System.Drawing.Size(380, 112)
        Me.Gbx_P06_B_01.TabIndex = 139
        Me.Gbx_P06_B_01.TabStop = False
        Me.Gbx_P06_B_01.Text = Nothing
        '
        'Lbl_P06_B_01
        '
        Me.Lbl_P06_B_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P06_B_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_B_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P06_B_01.Name = "Lbl_P06_B_01"
        Me.Lbl_P06_B_01.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 32)
        Me.Lbl_P06_B_01.TabIndex = 68
        Me.Lbl_P06_B_01.Text = "¿Las medianerías o muros colindantes con otro edificio son al menos EF - 120?"
        '
        'Radio_P06_B_01_Si
        '
        Me.Radio_P06_B_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_B_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_B_01_Si.Checked = True
        Me.Radio_P06_B_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_B_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P06_B_01_Si.Name = "Radio_P06_B_01_Si"
        Me.Radio_P06_B_01_Si.Size = New System.Drawing.Size(300, 17)
        Me.Radio_P06_B_01_Si.TabIndex = 2
        Me.Radio_P06_B_01_Si.TabStop = True
        Me.Radio_P06_B_01_Si.Tag = "1"
        Me.Radio_P06_B_01_Si.Text = "Si"
        '
        'Radio_P06_B_01_No
        '
        Me.Radio_P06_B_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_B_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_B_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_B_01_No.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P06_B_01_No.Name = "Radio_P06_B_01_No"
        Me.Radio_P06_B_01_No.Size = New System.Drawing.Size(300, 17)
        Me.Radio_P06_B_01_No.TabIndex = 3
        Me.Radio_P06_B_01_No.Tag = "2"
        Me.Radio_P06_B_01_No.Text = "No"
        '
        'Control_advertencia_P06_B_01
        '
        Me.Control_advertencia_P06_B_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P06_B_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P06_B_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_B_01.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 84)
        Me.Control_advertencia_P06_B_01.mensaxe = "ADVERTENCIA: ""No se permite una EF menor de 120"""
        Me.Control_advertencia_P06_B_01.Name = "Control_advertencia_P06_B_01"
        Me.Control_advertencia_P06_B_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P06_B_01.TabIndex = 69
        Me.Control_advertencia_P06_B_01.Visible = False
        '
        'TransPanel6
        '
        Me.TransPanel6.Alto_fijo = 408
        Me.TransPanel6.Ancho_fijo = VALOR_MENSAXE_ADVERTENCIA_P24_01
        Me.TransPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel6.Controls.Add(Me.Control_riscos_propagacion_horizontal6)
        Me.TransPanel6.Controls.Add(Me.Control_riscos_propagacion_horizontal5)
        Me.TransPanel6.Controls.Add(Me.Control_riscos_propagacion_horizontal4)
        Me.TransPanel6.Controls.Add(Me.Lbl_P06_B_distancia)
        Me.TransPanel6.Controls.Add(Me.Lbl_P06_B_angulo)
        Me.TransPanel6.Controls.Add(Me.Lbl_P06_B_marque)
        Me.TransPanel6.Controls.Add(Me.Lbl_P06_B_supera)
        Me.TransPanel6.Controls.Add(Me.Lbl_P06_B_grafico)
        Me.TransPanel6.DATO10 = Nothing
        Me.TransPanel6.DATO11 = Nothing
        Me.TransPanel6.DATO11a = Nothing
        Me.TransPanel6.DATO12 = Nothing
        Me.TransPanel6.DATO3 = Nothing
        Me.TransPanel6.DATO8 = Nothing
        Me.TransPanel6.DATO9 = Nothing
        Me.TransPanel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel6.Location = New System.Drawing.Point(8, 64)
        Me.TransPanel6.Name = "TransPanel6"
        Me.TransPanel6.Size = New System.Drawing.Size(408, VALOR_INTERROGACION_4_1_1)
        Me.TransPanel6.TabIndex = 70
        '
        'Control_riscos_propagacion_horizontal6
        '
        Me.Control_riscos_propagacion_horizontal6.Angulo = "180º"
        Me.Control_riscos_propagacion_horizontal6.CumpleRequisistos = True
        Me.Control_riscos_propagacion_horizontal6.DistanciaMinima = "0,50"
        Me.Control_riscos_propagacion_horizontal6.ExisteSituacion = False
        Me.Control_riscos_propagacion_horizontal6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_riscos_propagacion_horizontal6.Imaxe = CType(resources.GetObject("Control_riscos_propagacion_horizontal6.Imaxe"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal6.Imaxe_sobre_o_rato = CType(resources.GetObject("Control_riscos_propagacion_horizontal6.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal6.Location = New System.Drawing.Point(-1, 272)
        Me.Control_riscos_propagacion_horizontal6.Name = "Control_riscos_propagacion_horizontal6"
        Me.Control_riscos_propagacion_horizontal6.Size = New System.Drawing.Size(408, 112)
        Me.Control_riscos_propagacion_horizontal6.TabIndex = 7
        Me.Control_riscos_propagacion_horizontal6.TituloImaxe = "Fachadas a 180º"
        '
        'Control_riscos_propagacion_horizontal5
        '
        Me.Control_riscos_propagacion_horizontal5.Angulo = "135º"
        Me.Control_riscos_propagacion_horizontal5.CumpleRequisistos = True
        Me.Control_riscos_propagacion_horizontal5.DistanciaMinima = "1,25"
        Me.Control_riscos_propagacion_horizontal5.ExisteSituacion = False
        Me.Control_riscos_propagacion_horizontal5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_riscos_propagacion_horizontal5.Imaxe = CType(resources.GetObject("Control_riscos_propagacion_horizontal5.Imaxe"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal5.Imaxe_sobre_o_rato = CType(resources.GetObject("Control_riscos_propagacion_horizontal5.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal5.Location = New System.Drawing.Point(-1, 162)
        Me.Control_riscos_propagacion_horizontal5.Name = "Control_riscos_propagacion_horizontal5"
        Me.Control_riscos_propagacion_horizontal5.Size = New System.Drawing.Size(408, 112)
        Me.Control_riscos_propagacion_horizontal5.TabIndex = 6
        Me.Control_riscos_propagacion_horizontal5.TituloImaxe = "Fachadas a 135º"
        '
        'Control_riscos_propagacion_horizontal4
        '
        Me.Control_riscos_propagacion_horizontal4.Angulo = "90º"
        Me.Control_riscos_propagacion_horizontal4.CumpleRequisistos = True
        Me.Control_riscos_propagacion_horizontal4.DistanciaMinima = "2,00"
        Me.Control_riscos_propagacion_horizontal4.ExisteSituacion = False
        Me.Control_riscos_propagacion_horizontal4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_riscos_propagacion_horizontal4.Imaxe = CType(resources.GetObject("Control_riscos_propagacion_horizontal4.Imaxe"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal4.Imaxe_sobre_o_rato = CType(resources.GetObject("Control_riscos_propagacion_horizontal4.Imaxe_sobre_o_rato"), System.Drawing.Image)
        Me.Control_riscos_propagacion_horizontal4.Location = New System.Drawing.Point(-1, 52)
        Me.Control_riscos_propagacion_horizontal4.Name = "Control_riscos_propagacion_horizontal4"
        Me.Control_riscos_propagacion_horizontal4.Size = New System.Drawing.Size(408, 112)
        Me.Control_riscos_propagacion_horizontal4.TabIndex = 5
        Me.Control_riscos_propagacion_horizontal4.TituloImaxe = "Fachadas 90º"
        '
        'Lbl_P06_B_distancia
        '
        Me.Lbl_P06_B_distancia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_B_distancia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_B_distancia.Location = New System.Drawing.Point(264, -1)
        Me.Lbl_P06_B_distancia.Name = "Lbl_P06_B_distancia"
        Me.Lbl_P06_B_distancia.Size = New System.Drawing.Size(64, 55)
        Me.Lbl_P06_B_distancia.TabIndex = 3
        Me.Lbl_P06_B_distancia.Text = "Distancia mínima"
        Me.Lbl_P06_B_distancia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P06_B_angulo
        '
        Me.Lbl_P06_B_angulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_B_angulo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_B_angulo.Location = New System.Drawing.Point(209, -1)
        Me.Lbl_P06_B_angulo.Name = "Lbl_P06_B_angulo"
        Me.Lbl_P06_B_angulo.Size = New System.Drawing.Size(57, 55)
        Me.Lbl_P06_B_angulo.TabIndex = 2
        Me.Lbl_P06_B_angulo.Text = "Ángulo"
        Me.Lbl_P06_B_angulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P06_B_marque
        '
        Me.Lbl_P06_B_marque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_B_marque.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_B_marque.Location = New System.Drawing.Point(-1, -1)
        Me.Lbl_P06_B_marque.Name = "Lbl_P06_B_marque"
        Me.Lbl_P06_B_marque.Size = New System.Drawing.Size(72, 55)
        Me.Lbl_P06_B_marque.TabIndex = 0
        Me.Lbl_P06_B_marque.Text = "Marque si existe esta situación"
        Me.Lbl_P06_B_marque.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P06_B_supera
        '
        Me.Lbl_P06_B_supera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_B_supera.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_B_supera.Location = New System.Drawing.Point(326, -1)
        Me.Lbl_P06_B_supera.Name = "Lbl_P06_B_supera"
        Me.Lbl_P06_B_supera.Size = New System.Drawing.Size(81, 55)
        Me.Lbl_P06_B_supera.TabIndex = 4
        Me.Lbl_P06_B_supera.Text = "¿Se superan las distancias mínimas?"
        Me.Lbl_P06_B_supera.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P06_B_grafico
        '
        Me.Lbl_P06_B_grafico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_B_grafico.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_B_grafico.Location = New System.Drawing.Point(70, -1)
        Me.Lbl_P06_B_grafico.Name = "Lbl_P06_B_grafico"
        Me.Lbl_P06_B_grafico.Size = New System.Drawing.Size(140, 55)
        Me.Lbl_P06_B_grafico.TabIndex = 8
        Me.Lbl_P06_B_grafico.Text = "Gráfico"
        Me.Lbl_P06_B_grafico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.White
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label156.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(5, 8)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(807, 40)
        Me.Label156.TabIndex = 28
        Me.Label156.Text = "Medianerías y fachadas (artículo 1). Sección SI 2 Propagación Exterior"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11_B
        '
        Me.Panel11_B.BackColor = System.Drawing.Color.White
        Me.Panel11_B.Controls.Add(Me.Groupb105)
        Me.Panel11_B.Controls.Add(Me.Label2)
        Me.Panel11_B.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel11_B.ForeColor = System.Drawing.Color.Black
        Me.Panel11_B.Location = New System.Drawing.Point(8, 32)
        Me.Panel11_B.Name = "Panel11_B"
        Me.Panel11_B.Size = New System.Drawing.Size(817, 520)
        Me.Panel11_B.TabIndex = VALOR_MENSAXE_ADVERTENCIA_P20_02
        '
        'Groupb105
        '
        Me.Groupb105.BackColor = System.Drawing.Color.White
        Me.Groupb105.BorderColor = System.Drawing.Color.Black
        Me.Groupb105.Controls.Add(Me.Ctrl_loxitudes_evacuacion)
        Me.Groupb105.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb105.Location = New System.Drawing.Point(4, 60)
        Me.Groupb105.Name = "Groupb105"
        Me.Groupb105.Size = New System.Drawing.Size(809, 456)
        Me.Groupb105.TabIndex = 353
        Me.Groupb105.TabStop = False
        Me.Groupb105.Text = Nothing
        '
        'Ctrl_loxitudes_evacuacion
        '
        Me.Ctrl_loxitudes_evacuacion.Desactivar_control = True
        Me.Ctrl_loxitudes_evacuacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_loxitudes_evacuacion.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_loxitudes_evacuacion.Location = New System.Drawing.Point(9, 28)
    End Sub
End Class
