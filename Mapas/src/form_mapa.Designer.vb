Imports controles

Partial Public Class form_mapa
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_mapa))
        Me.gbx_zonas = New controles.Groupb()
        Me.Txt_zona_termica = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_valor_zona_temp_minima = New System.Windows.Forms.TextBox()
        Me.txt_valor_zona_grados_dia = New System.Windows.Forms.TextBox()
        Me.txt_valor_zona_sismica = New System.Windows.Forms.TextBox()
        Me.lbl_zona_temp_minima = New System.Windows.Forms.Label()
        Me.lbl_zona_grados_dia = New System.Windows.Forms.Label()
        Me.lbl_zona_sismica = New System.Windows.Forms.Label()
        Me.txt_valor_zona_eolica = New System.Windows.Forms.TextBox()
        Me.lbl_zona_eolica = New System.Windows.Forms.Label()
        Me.Txt_valor_zona_raios = New System.Windows.Forms.TextBox()
        Me.Lbl_zona_raios = New System.Windows.Forms.Label()
        Me.gbx_Temperaturas = New controles.Groupb()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_minimas_media = New System.Windows.Forms.TextBox()
        Me.txt_valor_temp_terreno = New System.Windows.Forms.TextBox()
        Me.lbl_temp_terreno = New System.Windows.Forms.Label()
        Me.btn_Cancelar = New System.Windows.Forms.Button()
        Me.btn_Aceptar = New System.Windows.Forms.Button()
        Me.gbx_coordenadasUTM = New controles.Groupb()
        Me.txt_huso_UTM = New System.Windows.Forms.TextBox()
        Me.txt_Y_UTM = New System.Windows.Forms.TextBox()
        Me.txt_X_UTM = New System.Windows.Forms.TextBox()
        Me.lbl_huso = New System.Windows.Forms.Label()
        Me.lbl_Y = New System.Windows.Forms.Label()
        Me.lbl_X = New System.Windows.Forms.Label()
        Me.gbx_localizacion = New controles.Groupb()
        Me.Txt_altura = New System.Windows.Forms.TextBox()
        Me.Lbl_altura = New System.Windows.Forms.Label()
        Me.txt_provincia = New System.Windows.Forms.TextBox()
        Me.cbx_municipio = New controles.control_combo_flat()
        Me.lbl_municipio = New System.Windows.Forms.Label()
        Me.lbl_provincia = New System.Windows.Forms.Label()
        Me.cbx_tipo_mapa = New controles.control_combo_flat()
        Me.lbl_mapa = New System.Windows.Forms.Label()
        Me.pnl_punto = New controles.PanelCircular()
        Me.pnl_mapa = New System.Windows.Forms.Panel()
        Me.pbx_dibujo_mapa = New System.Windows.Forms.PictureBox()
        Me.lbl_info = New System.Windows.Forms.Label()
        Me.Groupb1 = New controles.Groupb()
        Me.gbx_Datos_CTE = New controles.Groupb()
        Me.txt_valor_zona_eolica_CTE = New System.Windows.Forms.TextBox()
        Me.lbl_zona_eolica_CTE = New System.Windows.Forms.Label()
        Me.Lbl_zona_climatica_radiacion = New System.Windows.Forms.Label()
        Me.Txt_valor_zona_climatica_radiacion = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_valor_zona_pluviometrica_CTE = New System.Windows.Forms.TextBox()
        Me.Lbl_zona_climatica = New System.Windows.Forms.Label()
        Me.Txt_valor_zona_climatica = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.gbx_zonas.SuspendLayout()
        Me.gbx_Temperaturas.SuspendLayout()
        Me.gbx_coordenadasUTM.SuspendLayout()
        Me.gbx_localizacion.SuspendLayout()
        Me.pnl_mapa.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.gbx_Datos_CTE.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbx_zonas
        '
        Me.gbx_zonas.BorderColor = System.Drawing.Color.White
        Me.gbx_zonas.Controls.Add(Me.txt_valor_zona_temp_minima)
        Me.gbx_zonas.Controls.Add(Me.txt_valor_zona_grados_dia)
        Me.gbx_zonas.Controls.Add(Me.txt_valor_zona_sismica)
        Me.gbx_zonas.Controls.Add(Me.lbl_zona_temp_minima)
        Me.gbx_zonas.Controls.Add(Me.lbl_zona_grados_dia)
        Me.gbx_zonas.Controls.Add(Me.lbl_zona_sismica)
        Me.gbx_zonas.Controls.Add(Me.txt_valor_zona_eolica)
        Me.gbx_zonas.Controls.Add(Me.lbl_zona_eolica)
        Me.gbx_zonas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_zonas.ForeColor = System.Drawing.Color.White
        Me.gbx_zonas.Location = New System.Drawing.Point(700, 354)
        Me.gbx_zonas.Name = "gbx_zonas"
        Me.gbx_zonas.Size = New System.Drawing.Size(196, 124)
        Me.gbx_zonas.TabIndex = 24
        Me.gbx_zonas.TabStop = False
        Me.gbx_zonas.Text = "Datos normativa derogada : "
        '
        'Txt_zona_termica
        '
        Me.Txt_zona_termica.AutoSize = False
        Me.Txt_zona_termica.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_zona_termica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_zona_termica.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_zona_termica.Location = New System.Drawing.Point(132, 162)
        Me.Txt_zona_termica.Name = "Txt_zona_termica"
        Me.Txt_zona_termica.ReadOnly = True
        Me.Txt_zona_termica.Size = New System.Drawing.Size(50, 22)
        Me.Txt_zona_termica.TabIndex = 11
        Me.Txt_zona_termica.Text = ""
        Me.Txt_zona_termica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(10, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 22)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Z. Térmica (HS 3)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_valor_zona_temp_minima
        '
        Me.txt_valor_zona_temp_minima.AutoSize = False
        Me.txt_valor_zona_temp_minima.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_valor_zona_temp_minima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_zona_temp_minima.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_zona_temp_minima.Location = New System.Drawing.Point(132, 52)
        Me.txt_valor_zona_temp_minima.Name = "txt_valor_zona_temp_minima"
        Me.txt_valor_zona_temp_minima.ReadOnly = True
        Me.txt_valor_zona_temp_minima.Size = New System.Drawing.Size(50, 22)
        Me.txt_valor_zona_temp_minima.TabIndex = 7
        Me.txt_valor_zona_temp_minima.Text = ""
        Me.txt_valor_zona_temp_minima.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valor_zona_grados_dia
        '
        Me.txt_valor_zona_grados_dia.AutoSize = False
        Me.txt_valor_zona_grados_dia.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_valor_zona_grados_dia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_zona_grados_dia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_zona_grados_dia.Location = New System.Drawing.Point(132, 22)
        Me.txt_valor_zona_grados_dia.Name = "txt_valor_zona_grados_dia"
        Me.txt_valor_zona_grados_dia.ReadOnly = True
        Me.txt_valor_zona_grados_dia.Size = New System.Drawing.Size(50, 22)
        Me.txt_valor_zona_grados_dia.TabIndex = 6
        Me.txt_valor_zona_grados_dia.Text = ""
        Me.txt_valor_zona_grados_dia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valor_zona_sismica
        '
        Me.txt_valor_zona_sismica.AutoSize = False
        Me.txt_valor_zona_sismica.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_valor_zona_sismica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_zona_sismica.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_zona_sismica.Location = New System.Drawing.Point(132, 110)
        Me.txt_valor_zona_sismica.Name = "txt_valor_zona_sismica"
        Me.txt_valor_zona_sismica.ReadOnly = True
        Me.txt_valor_zona_sismica.Size = New System.Drawing.Size(50, 22)
        Me.txt_valor_zona_sismica.TabIndex = 5
        Me.txt_valor_zona_sismica.Text = ""
        Me.txt_valor_zona_sismica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_valor_zona_sismica.Visible = False
        '
        'lbl_zona_temp_minima
        '
        Me.lbl_zona_temp_minima.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_zona_temp_minima.Location = New System.Drawing.Point(10, 52)
        Me.lbl_zona_temp_minima.Name = "lbl_zona_temp_minima"
        Me.lbl_zona_temp_minima.Size = New System.Drawing.Size(120, 22)
        Me.lbl_zona_temp_minima.TabIndex = 3
        Me.lbl_zona_temp_minima.Text = "Z. Tª mínima"
        Me.lbl_zona_temp_minima.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_zona_grados_dia
        '
        Me.lbl_zona_grados_dia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_zona_grados_dia.Location = New System.Drawing.Point(10, 22)
        Me.lbl_zona_grados_dia.Name = "lbl_zona_grados_dia"
        Me.lbl_zona_grados_dia.Size = New System.Drawing.Size(120, 22)
        Me.lbl_zona_grados_dia.TabIndex = 2
        Me.lbl_zona_grados_dia.Text = "Z. Grados Día"
        Me.lbl_zona_grados_dia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_zona_sismica
        '
        Me.lbl_zona_sismica.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_zona_sismica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_zona_sismica.ForeColor = System.Drawing.Color.White
        Me.lbl_zona_sismica.Location = New System.Drawing.Point(10, 110)
        Me.lbl_zona_sismica.Name = "lbl_zona_sismica"
        Me.lbl_zona_sismica.Size = New System.Drawing.Size(120, 22)
        Me.lbl_zona_sismica.TabIndex = 1
        Me.lbl_zona_sismica.Text = "Z. Sísmica"
        Me.lbl_zona_sismica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_zona_sismica.Visible = False
        '
        'txt_valor_zona_eolica
        '
        Me.txt_valor_zona_eolica.AutoSize = False
        Me.txt_valor_zona_eolica.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_valor_zona_eolica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_zona_eolica.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_zona_eolica.Location = New System.Drawing.Point(132, 82)
        Me.txt_valor_zona_eolica.Name = "txt_valor_zona_eolica"
        Me.txt_valor_zona_eolica.ReadOnly = True
        Me.txt_valor_zona_eolica.Size = New System.Drawing.Size(50, 22)
        Me.txt_valor_zona_eolica.TabIndex = 4
        Me.txt_valor_zona_eolica.Text = ""
        Me.txt_valor_zona_eolica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_zona_eolica
        '
        Me.lbl_zona_eolica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_zona_eolica.Location = New System.Drawing.Point(10, 82)
        Me.lbl_zona_eolica.Name = "lbl_zona_eolica"
        Me.lbl_zona_eolica.Size = New System.Drawing.Size(120, 22)
        Me.lbl_zona_eolica.TabIndex = 0
        Me.lbl_zona_eolica.Text = "Z. Eólica"
        Me.lbl_zona_eolica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_valor_zona_raios
        '
        Me.Txt_valor_zona_raios.AutoSize = False
        Me.Txt_valor_zona_raios.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_valor_zona_raios.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_valor_zona_raios.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_valor_zona_raios.Location = New System.Drawing.Point(132, 78)
        Me.Txt_valor_zona_raios.Name = "Txt_valor_zona_raios"
        Me.Txt_valor_zona_raios.ReadOnly = True
        Me.Txt_valor_zona_raios.Size = New System.Drawing.Size(50, 22)
        Me.Txt_valor_zona_raios.TabIndex = 9
        Me.Txt_valor_zona_raios.Text = ""
        Me.Txt_valor_zona_raios.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_zona_raios
        '
        Me.Lbl_zona_raios.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_zona_raios.Location = New System.Drawing.Point(12, 78)
        Me.Lbl_zona_raios.Name = "Lbl_zona_raios"
        Me.Lbl_zona_raios.Size = New System.Drawing.Size(120, 22)
        Me.Lbl_zona_raios.TabIndex = 8
        Me.Lbl_zona_raios.Text = "Z. Raios"
        Me.Lbl_zona_raios.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_Temperaturas
        '
        Me.gbx_Temperaturas.BorderColor = System.Drawing.Color.White
        Me.gbx_Temperaturas.Controls.Add(Me.Label1)
        Me.gbx_Temperaturas.Controls.Add(Me.txt_minimas_media)
        Me.gbx_Temperaturas.Controls.Add(Me.txt_valor_temp_terreno)
        Me.gbx_Temperaturas.Controls.Add(Me.lbl_temp_terreno)
        Me.gbx_Temperaturas.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.gbx_Temperaturas.ForeColor = System.Drawing.Color.White
        Me.gbx_Temperaturas.Location = New System.Drawing.Point(700, 254)
        Me.gbx_Temperaturas.Name = "gbx_Temperaturas"
        Me.gbx_Temperaturas.Size = New System.Drawing.Size(196, 94)
        Me.gbx_Temperaturas.TabIndex = 23
        Me.gbx_Temperaturas.TabStop = False
        Me.gbx_Temperaturas.Text = "Datos ambiente: "
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(10, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 22)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Tª  mínimas de media:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_minimas_media
        '
        Me.txt_minimas_media.AutoSize = False
        Me.txt_minimas_media.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_minimas_media.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_minimas_media.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_minimas_media.Location = New System.Drawing.Point(132, 30)
        Me.txt_minimas_media.Name = "txt_minimas_media"
        Me.txt_minimas_media.ReadOnly = True
        Me.txt_minimas_media.Size = New System.Drawing.Size(50, 22)
        Me.txt_minimas_media.TabIndex = 21
        Me.txt_minimas_media.Text = ""
        Me.txt_minimas_media.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_valor_temp_terreno
        '
        Me.txt_valor_temp_terreno.AutoSize = False
        Me.txt_valor_temp_terreno.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_valor_temp_terreno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_temp_terreno.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_temp_terreno.Location = New System.Drawing.Point(132, 60)
        Me.txt_valor_temp_terreno.Name = "txt_valor_temp_terreno"
        Me.txt_valor_temp_terreno.ReadOnly = True
        Me.txt_valor_temp_terreno.Size = New System.Drawing.Size(50, 22)
        Me.txt_valor_temp_terreno.TabIndex = 20
        Me.txt_valor_temp_terreno.Text = ""
        Me.txt_valor_temp_terreno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_temp_terreno
        '
        Me.lbl_temp_terreno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_temp_terreno.ForeColor = System.Drawing.Color.White
        Me.lbl_temp_terreno.Location = New System.Drawing.Point(10, 60)
        Me.lbl_temp_terreno.Name = "lbl_temp_terreno"
        Me.lbl_temp_terreno.Size = New System.Drawing.Size(120, 22)
        Me.lbl_temp_terreno.TabIndex = 19
        Me.lbl_temp_terreno.Text = "Tª Terreno:"
        Me.lbl_temp_terreno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Cancelar
        '
        Me.btn_Cancelar.BackColor = System.Drawing.Color.White
        Me.btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancelar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btn_Cancelar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Cancelar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_Cancelar.Location = New System.Drawing.Point(812, 626)
        Me.btn_Cancelar.Name = "btn_Cancelar"
        Me.btn_Cancelar.Size = New System.Drawing.Size(77, 24)
        Me.btn_Cancelar.TabIndex = 6
        Me.btn_Cancelar.Text = "&Cancelar"
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.BackColor = System.Drawing.Color.White
        Me.btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Aceptar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btn_Aceptar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_Aceptar.Location = New System.Drawing.Point(708, 626)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(80, 24)
        Me.btn_Aceptar.TabIndex = 5
        Me.btn_Aceptar.Text = "&Aceptar"
        '
        'gbx_coordenadasUTM
        '
        Me.gbx_coordenadasUTM.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_coordenadasUTM.BorderColor = System.Drawing.Color.White
        Me.gbx_coordenadasUTM.Controls.Add(Me.txt_huso_UTM)
        Me.gbx_coordenadasUTM.Controls.Add(Me.txt_Y_UTM)
        Me.gbx_coordenadasUTM.Controls.Add(Me.txt_X_UTM)
        Me.gbx_coordenadasUTM.Controls.Add(Me.lbl_huso)
        Me.gbx_coordenadasUTM.Controls.Add(Me.lbl_Y)
        Me.gbx_coordenadasUTM.Controls.Add(Me.lbl_X)
        Me.gbx_coordenadasUTM.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.gbx_coordenadasUTM.ForeColor = System.Drawing.Color.White
        Me.gbx_coordenadasUTM.Location = New System.Drawing.Point(0, 604)
        Me.gbx_coordenadasUTM.Name = "gbx_coordenadasUTM"
        Me.gbx_coordenadasUTM.Size = New System.Drawing.Size(360, 50)
        Me.gbx_coordenadasUTM.TabIndex = 22
        Me.gbx_coordenadasUTM.TabStop = False
        Me.gbx_coordenadasUTM.Text = "Coordenadas UTM"
        '
        'txt_huso_UTM
        '
        Me.txt_huso_UTM.AutoSize = False
        Me.txt_huso_UTM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_huso_UTM.Location = New System.Drawing.Point(290, 20)
        Me.txt_huso_UTM.Name = "txt_huso_UTM"
        Me.txt_huso_UTM.Size = New System.Drawing.Size(40, 22)
        Me.txt_huso_UTM.TabIndex = 17
        Me.txt_huso_UTM.Text = ""
        Me.txt_huso_UTM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Y_UTM
        '
        Me.txt_Y_UTM.AutoSize = False
        Me.txt_Y_UTM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Y_UTM.Location = New System.Drawing.Point(148, 20)
        Me.txt_Y_UTM.Name = "txt_Y_UTM"
        Me.txt_Y_UTM.Size = New System.Drawing.Size(100, 22)
        Me.txt_Y_UTM.TabIndex = 16
        Me.txt_Y_UTM.Text = ""
        Me.txt_Y_UTM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_X_UTM
        '
        Me.txt_X_UTM.AutoSize = False
        Me.txt_X_UTM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_X_UTM.Location = New System.Drawing.Point(24, 20)
        Me.txt_X_UTM.Name = "txt_X_UTM"
        Me.txt_X_UTM.Size = New System.Drawing.Size(100, 22)
        Me.txt_X_UTM.TabIndex = 15
        Me.txt_X_UTM.Text = ""
        Me.txt_X_UTM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_huso
        '
        Me.lbl_huso.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_huso.ForeColor = System.Drawing.Color.White
        Me.lbl_huso.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_huso.Location = New System.Drawing.Point(256, 20)
        Me.lbl_huso.Name = "lbl_huso"
        Me.lbl_huso.Size = New System.Drawing.Size(40, 24)
        Me.lbl_huso.TabIndex = 13
        Me.lbl_huso.Text = "Huso: "
        Me.lbl_huso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Y
        '
        Me.lbl_Y.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Y.ForeColor = System.Drawing.Color.White
        Me.lbl_Y.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Y.Location = New System.Drawing.Point(132, 20)
        Me.lbl_Y.Name = "lbl_Y"
        Me.lbl_Y.Size = New System.Drawing.Size(24, 24)
        Me.lbl_Y.TabIndex = 12
        Me.lbl_Y.Text = "Y: "
        Me.lbl_Y.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_X
        '
        Me.lbl_X.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_X.ForeColor = System.Drawing.Color.White
        Me.lbl_X.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_X.Location = New System.Drawing.Point(8, 20)
        Me.lbl_X.Name = "lbl_X"
        Me.lbl_X.Size = New System.Drawing.Size(24, 24)
        Me.lbl_X.TabIndex = 11
        Me.lbl_X.Text = "X: "
        Me.lbl_X.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_localizacion
        '
        Me.gbx_localizacion.BorderColor = System.Drawing.Color.White
        Me.gbx_localizacion.Controls.Add(Me.Txt_altura)
        Me.gbx_localizacion.Controls.Add(Me.Lbl_altura)
        Me.gbx_localizacion.Controls.Add(Me.txt_provincia)
        Me.gbx_localizacion.Controls.Add(Me.cbx_municipio)
        Me.gbx_localizacion.Controls.Add(Me.lbl_municipio)
        Me.gbx_localizacion.Controls.Add(Me.lbl_provincia)
        Me.gbx_localizacion.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.gbx_localizacion.ForeColor = System.Drawing.Color.White
        Me.gbx_localizacion.Location = New System.Drawing.Point(0, 0)
        Me.gbx_localizacion.Name = "gbx_localizacion"
        Me.gbx_localizacion.Size = New System.Drawing.Size(696, 50)
        Me.gbx_localizacion.TabIndex = 25
        Me.gbx_localizacion.TabStop = False
        Me.gbx_localizacion.Text = "Localización"
        '
        'Txt_altura
        '
        Me.Txt_altura.AutoSize = False
        Me.Txt_altura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_altura.Location = New System.Drawing.Point(614, 20)
        Me.Txt_altura.Name = "Txt_altura"
        Me.Txt_altura.Size = New System.Drawing.Size(72, 22)
        Me.Txt_altura.TabIndex = 7
        Me.Txt_altura.Text = ""
        Me.Txt_altura.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_altura
        '
        Me.Lbl_altura.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_altura.Location = New System.Drawing.Point(546, 20)
        Me.Lbl_altura.Name = "Lbl_altura"
        Me.Lbl_altura.Size = New System.Drawing.Size(80, 22)
        Me.Lbl_altura.TabIndex = 6
        Me.Lbl_altura.Text = "Altura (m): "
        Me.Lbl_altura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_provincia
        '
        Me.txt_provincia.AutoSize = False
        Me.txt_provincia.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_provincia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_provincia.Location = New System.Drawing.Point(70, 20)
        Me.txt_provincia.Name = "txt_provincia"
        Me.txt_provincia.ReadOnly = True
        Me.txt_provincia.Size = New System.Drawing.Size(188, 22)
        Me.txt_provincia.TabIndex = 1
        Me.txt_provincia.Text = ""
        '
        'cbx_municipio
        '
        Me.cbx_municipio.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cbx_municipio.ButtonColor = System.Drawing.SystemColors.Control
        Me.cbx_municipio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbx_municipio.Location = New System.Drawing.Point(340, 20)
        Me.cbx_municipio.Name = "cbx_municipio"
        Me.cbx_municipio.Size = New System.Drawing.Size(192, 22)
        Me.cbx_municipio.TabIndex = 4
        '
        'lbl_municipio
        '
        Me.lbl_municipio.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lbl_municipio.Location = New System.Drawing.Point(274, 20)
        Me.lbl_municipio.Name = "lbl_municipio"
        Me.lbl_municipio.Size = New System.Drawing.Size(80, 22)
        Me.lbl_municipio.TabIndex = 2
        Me.lbl_municipio.Text = "Municipio:"
        Me.lbl_municipio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_provincia
        '
        Me.lbl_provincia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_provincia.Location = New System.Drawing.Point(8, 20)
        Me.lbl_provincia.Name = "lbl_provincia"
        Me.lbl_provincia.Size = New System.Drawing.Size(80, 22)
        Me.lbl_provincia.TabIndex = 0
        Me.lbl_provincia.Text = "Provincia: "
        Me.lbl_provincia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbx_tipo_mapa
        '
        Me.cbx_tipo_mapa.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cbx_tipo_mapa.ButtonColor = System.Drawing.SystemColors.Control
        Me.cbx_tipo_mapa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbx_tipo_mapa.Items.AddRange(New Object() {"Provincias", "Zona Graos Día", "Zona Tª Mínima de Media", "Zona Eólica", "Zona Sísmica", "Zona Eólica CTE", "Zona pluviométrica CTE"})
        Me.cbx_tipo_mapa.Location = New System.Drawing.Point(62, 20)
        Me.cbx_tipo_mapa.Name = "cbx_tipo_mapa"
        Me.cbx_tipo_mapa.Size = New System.Drawing.Size(262, 22)
        Me.cbx_tipo_mapa.TabIndex = 5
        '
        'lbl_mapa
        '
        Me.lbl_mapa.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lbl_mapa.Location = New System.Drawing.Point(8, 20)
        Me.lbl_mapa.Name = "lbl_mapa"
        Me.lbl_mapa.Size = New System.Drawing.Size(88, 24)
        Me.lbl_mapa.TabIndex = 3
        Me.lbl_mapa.Text = "Mapas:"
        Me.lbl_mapa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_punto
        '
        Me.pnl_punto.BackColor = System.Drawing.Color.Red
        Me.pnl_punto.Location = New System.Drawing.Point(100, 115)
        Me.pnl_punto.Name = "pnl_punto"
        Me.pnl_punto.Size = New System.Drawing.Size(8, 8)
        Me.pnl_punto.TabIndex = 12
        Me.pnl_punto.Visible = False
        '
        'pnl_mapa
        '
        Me.pnl_mapa.Controls.Add(Me.pnl_punto)
        Me.pnl_mapa.Controls.Add(Me.pbx_dibujo_mapa)
        Me.pnl_mapa.Location = New System.Drawing.Point(0, 52)
        Me.pnl_mapa.Name = "pnl_mapa"
        Me.pnl_mapa.Size = New System.Drawing.Size(696, 552)
        Me.pnl_mapa.TabIndex = 15
        '
        'pbx_dibujo_mapa
        '
        Me.pbx_dibujo_mapa.BackColor = System.Drawing.SystemColors.Desktop
        Me.pbx_dibujo_mapa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx_dibujo_mapa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbx_dibujo_mapa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pbx_dibujo_mapa.Image = CType(resources.GetObject("pbx_dibujo_mapa.Image"), System.Drawing.Image)
        Me.pbx_dibujo_mapa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbx_dibujo_mapa.Location = New System.Drawing.Point(0, 0)
        Me.pbx_dibujo_mapa.Name = "pbx_dibujo_mapa"
        Me.pbx_dibujo_mapa.Size = New System.Drawing.Size(696, 552)
        Me.pbx_dibujo_mapa.TabIndex = 15
        Me.pbx_dibujo_mapa.TabStop = False
        '
        'lbl_info
        '
        Me.lbl_info.BackColor = System.Drawing.Color.White
        Me.lbl_info.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_info.Location = New System.Drawing.Point(498, 58)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(192, 32)
        Me.lbl_info.TabIndex = 16
        Me.lbl_info.Text = "Pincha con el ratón sobre la localización de la obra en el mapa"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb1
        '
        Me.Groupb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.BorderColor = System.Drawing.Color.White
        Me.Groupb1.Controls.Add(Me.cbx_tipo_mapa)
        Me.Groupb1.Controls.Add(Me.lbl_mapa)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Groupb1.ForeColor = System.Drawing.Color.White
        Me.Groupb1.Location = New System.Drawing.Point(362, 604)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(334, 50)
        Me.Groupb1.TabIndex = 26
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Mapas"
        '
        'gbx_Datos_CTE
        '
        Me.gbx_Datos_CTE.BorderColor = System.Drawing.Color.White
        Me.gbx_Datos_CTE.Controls.Add(Me.txt_valor_zona_eolica_CTE)
        Me.gbx_Datos_CTE.Controls.Add(Me.lbl_zona_eolica_CTE)
        Me.gbx_Datos_CTE.Controls.Add(Me.Lbl_zona_climatica_radiacion)
        Me.gbx_Datos_CTE.Controls.Add(Me.Txt_valor_zona_climatica_radiacion)
        Me.gbx_Datos_CTE.Controls.Add(Me.Label3)
        Me.gbx_Datos_CTE.Controls.Add(Me.Txt_valor_zona_pluviometrica_CTE)
        Me.gbx_Datos_CTE.Controls.Add(Me.Lbl_zona_climatica)
        Me.gbx_Datos_CTE.Controls.Add(Me.Txt_valor_zona_climatica)
        Me.gbx_Datos_CTE.Controls.Add(Me.Lbl_zona_raios)
        Me.gbx_Datos_CTE.Controls.Add(Me.Txt_valor_zona_raios)
        Me.gbx_Datos_CTE.Controls.Add(Me.Txt_zona_termica)
        Me.gbx_Datos_CTE.Controls.Add(Me.Label2)
        Me.gbx_Datos_CTE.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.gbx_Datos_CTE.ForeColor = System.Drawing.Color.White
        Me.gbx_Datos_CTE.Location = New System.Drawing.Point(700, 44)
        Me.gbx_Datos_CTE.Name = "gbx_Datos_CTE"
        Me.gbx_Datos_CTE.Size = New System.Drawing.Size(196, 192)
        Me.gbx_Datos_CTE.TabIndex = 27
        Me.gbx_Datos_CTE.TabStop = False
        Me.gbx_Datos_CTE.Text = "Datos CTE : "
        '
        'txt_valor_zona_eolica_CTE
        '
        Me.txt_valor_zona_eolica_CTE.AutoSize = False
        Me.txt_valor_zona_eolica_CTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_valor_zona_eolica_CTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_zona_eolica_CTE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_zona_eolica_CTE.Location = New System.Drawing.Point(132, 106)
        Me.txt_valor_zona_eolica_CTE.Name = "txt_valor_zona_eolica_CTE"
        Me.txt_valor_zona_eolica_CTE.ReadOnly = True
        Me.txt_valor_zona_eolica_CTE.Size = New System.Drawing.Size(50, 22)
        Me.txt_valor_zona_eolica_CTE.TabIndex = 17
        Me.txt_valor_zona_eolica_CTE.Text = ""
        Me.txt_valor_zona_eolica_CTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_zona_eolica_CTE
        '
        Me.lbl_zona_eolica_CTE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_zona_eolica_CTE.Location = New System.Drawing.Point(10, 106)
        Me.lbl_zona_eolica_CTE.Name = "lbl_zona_eolica_CTE"
        Me.lbl_zona_eolica_CTE.Size = New System.Drawing.Size(120, 22)
        Me.lbl_zona_eolica_CTE.TabIndex = 16
        Me.lbl_zona_eolica_CTE.Text = "Z. Eólica CTE"
        Me.lbl_zona_eolica_CTE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_zona_climatica_radiacion
        '
        Me.Lbl_zona_climatica_radiacion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_zona_climatica_radiacion.Location = New System.Drawing.Point(12, 52)
        Me.Lbl_zona_climatica_radiacion.Name = "Lbl_zona_climatica_radiacion"
        Me.Lbl_zona_climatica_radiacion.Size = New System.Drawing.Size(120, 22)
        Me.Lbl_zona_climatica_radiacion.TabIndex = 14
        Me.Lbl_zona_climatica_radiacion.Text = "Z. Climática (HE 4)"
        Me.Lbl_zona_climatica_radiacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_valor_zona_climatica_radiacion
        '
        Me.Txt_valor_zona_climatica_radiacion.AutoSize = False
        Me.Txt_valor_zona_climatica_radiacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_valor_zona_climatica_radiacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_valor_zona_climatica_radiacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_valor_zona_climatica_radiacion.Location = New System.Drawing.Point(132, 52)
        Me.Txt_valor_zona_climatica_radiacion.Name = "Txt_valor_zona_climatica_radiacion"
        Me.Txt_valor_zona_climatica_radiacion.ReadOnly = True
        Me.Txt_valor_zona_climatica_radiacion.Size = New System.Drawing.Size(50, 22)
        Me.Txt_valor_zona_climatica_radiacion.TabIndex = 15
        Me.Txt_valor_zona_climatica_radiacion.Text = ""
        Me.Txt_valor_zona_climatica_radiacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 22)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Z. Pluviométrica"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_valor_zona_pluviometrica_CTE
        '
        Me.Txt_valor_zona_pluviometrica_CTE.AutoSize = False
        Me.Txt_valor_zona_pluviometrica_CTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_valor_zona_pluviometrica_CTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_valor_zona_pluviometrica_CTE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_valor_zona_pluviometrica_CTE.Location = New System.Drawing.Point(132, 134)
        Me.Txt_valor_zona_pluviometrica_CTE.Name = "Txt_valor_zona_pluviometrica_CTE"
        Me.Txt_valor_zona_pluviometrica_CTE.ReadOnly = True
        Me.Txt_valor_zona_pluviometrica_CTE.Size = New System.Drawing.Size(50, 22)
        Me.Txt_valor_zona_pluviometrica_CTE.TabIndex = 13
        Me.Txt_valor_zona_pluviometrica_CTE.Text = ""
        Me.Txt_valor_zona_pluviometrica_CTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_zona_climatica
        '
        Me.Lbl_zona_climatica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_zona_climatica.Location = New System.Drawing.Point(12, 26)
        Me.Lbl_zona_climatica.Name = "Lbl_zona_climatica"
        Me.Lbl_zona_climatica.Size = New System.Drawing.Size(120, 22)
        Me.Lbl_zona_climatica.TabIndex = 10
        Me.Lbl_zona_climatica.Text = "Z. Climática (HE 1)"
        Me.Lbl_zona_climatica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_valor_zona_climatica
        '
        Me.Txt_valor_zona_climatica.AutoSize = False
        Me.Txt_valor_zona_climatica.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_valor_zona_climatica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_valor_zona_climatica.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_valor_zona_climatica.Location = New System.Drawing.Point(132, 26)
        Me.Txt_valor_zona_climatica.Name = "Txt_valor_zona_climatica"
        Me.Txt_valor_zona_climatica.ReadOnly = True
        Me.Txt_valor_zona_climatica.Size = New System.Drawing.Size(50, 22)
        Me.Txt_valor_zona_climatica.TabIndex = 11
        Me.Txt_valor_zona_climatica.Text = ""
        Me.Txt_valor_zona_climatica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(702, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 22)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Datos : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'form_mapa
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(900, 658)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.gbx_Datos_CTE)
        Me.Controls.Add(Me.gbx_zonas)
        Me.Controls.Add(Me.gbx_Temperaturas)
        Me.Controls.Add(Me.lbl_info)
        Me.Controls.Add(Me.Groupb1)
        Me.Controls.Add(Me.gbx_localizacion)
        Me.Controls.Add(Me.pnl_mapa)
        Me.Controls.Add(Me.gbx_coordenadasUTM)
        Me.Controls.Add(Me.btn_Cancelar)
        Me.Controls.Add(Me.btn_Aceptar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(908, 692)
        Me.Name = "form_mapa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mapa"
        Me.gbx_zonas.ResumeLayout(False)
        Me.gbx_Temperaturas.ResumeLayout(False)
        Me.gbx_coordenadasUTM.ResumeLayout(False)
        Me.gbx_localizacion.ResumeLayout(False)
        Me.pnl_mapa.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.gbx_Datos_CTE.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
