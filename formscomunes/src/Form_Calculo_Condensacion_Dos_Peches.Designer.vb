Partial Public Class Form_Calculo_Condensacion_Dos_Peches
    Inherits formulario_resx.form_resx

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WinLabel6 As System.Windows.Forms.Label
    Friend WithEvents WinLabel7 As System.Windows.Forms.Label
    Friend WithEvents btn_Aceptar As controles.boton_color
    Private WithEvents pnl_Grafico_Dos_Peches As controles.PanelGraficoPeches
    Friend WithEvents gbx_Medidas As controles.Groupb
    Friend WithEvents rbtn_Temperatura As controles.control_radio_flat
    Friend WithEvents rbtn_presion As controles.control_radio_flat
    Friend WithEvents rbtn_Exterior_Local_no_Calefactado As controles.control_radio_flat
    Friend WithEvents rbtn_Exterior_Exterior As controles.control_radio_flat
    Friend WithEvents rbtn_Interior_Local_no_Calefactado As controles.control_radio_flat
    Friend WithEvents rbtn_Interior_local_Calefactado As controles.control_radio_flat
    Friend WithEvents gbx_Interior As controles.Groupb
    Friend WithEvents Label_color2 As controles.label_color
    Friend WithEvents Label_color1 As controles.label_color
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WinLabel17 As System.Windows.Forms.Label
    Friend WithEvents gbx_Exterior As controles.Groupb
    Friend WithEvents txt_Exterior_Local_no_Calefactado As System.Windows.Forms.TextBox
    Friend WithEvents rbtn_Exterior_Terreno As controles.control_radio_flat
    Friend WithEvents lbl_info As System.Windows.Forms.Label
    Friend WithEvents lb_imagen_info As System.Windows.Forms.Label
    Friend WithEvents txt_Interior_Local_no_Calefactado As System.Windows.Forms.TextBox
    Friend WithEvents txt_Interior_Local_Calefactado As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Peche As System.Windows.Forms.Label
    Friend WithEvents gbx_Peche As controles.Groupb
    Friend WithEvents WinLabel2 As System.Windows.Forms.Label
    Friend WithEvents gbx_Humedad_Interior As controles.Groupb
    Friend WithEvents lbl_Humedad_Interior As System.Windows.Forms.Label
    Friend WithEvents rbtn_Interior_Humedo As controles.control_radio_flat
    Friend WithEvents rbtn_Interior_no_Humedo As controles.control_radio_flat
    Friend WithEvents gbx_Humedad As controles.Groupb
    Friend WithEvents gbx_Humedad_Exterior As controles.Groupb
    Friend WithEvents lbl_Humedad_Exterior As System.Windows.Forms.Label
    Friend WithEvents pnl_leyenda As controles.control_panel_color
    Friend WithEvents txt_Valor_Exterior_Exterior As System.Windows.Forms.TextBox
    Friend WithEvents txt_Valor_Exterior_Terreno As System.Windows.Forms.TextBox
    Friend WithEvents cbx_Nome_Peche As controles.control_combo_flat

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Calculo_Condensacion_Dos_Peches))
        Me.pnl_Grafico_Dos_Peches = New controles.PanelGraficoPeches
        Me.cbx_Nome_Peche = New controles.control_combo_flat
        Me.lbl_Peche = New System.Windows.Forms.Label
        Me.btn_Aceptar = New controles.boton_color
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.WinLabel7 = New System.Windows.Forms.Label
        Me.gbx_Peche = New controles.Groupb
        Me.rbtn_Interior_local_Calefactado = New controles.control_radio_flat
        Me.rbtn_Interior_Local_no_Calefactado = New controles.control_radio_flat
        Me.gbx_Interior = New controles.Groupb
        Me.txt_Interior_Local_Calefactado = New System.Windows.Forms.TextBox
        Me.txt_Interior_Local_no_Calefactado = New System.Windows.Forms.TextBox
        Me.rbtn_Exterior_Exterior = New controles.control_radio_flat
        Me.gbx_Exterior = New controles.Groupb
        Me.txt_Valor_Exterior_Exterior = New System.Windows.Forms.TextBox
        Me.txt_Valor_Exterior_Terreno = New System.Windows.Forms.TextBox
        Me.txt_Exterior_Local_no_Calefactado = New System.Windows.Forms.TextBox
        Me.rbtn_Exterior_Local_no_Calefactado = New controles.control_radio_flat
        Me.rbtn_Exterior_Terreno = New controles.control_radio_flat
        Me.lbl_info = New System.Windows.Forms.Label
        Me.lb_imagen_info = New System.Windows.Forms.Label
        Me.gbx_Medidas = New controles.Groupb
        Me.rbtn_presion = New controles.control_radio_flat
        Me.rbtn_Temperatura = New controles.control_radio_flat
        Me.gbx_Humedad_Interior = New controles.Groupb
        Me.lbl_Humedad_Interior = New System.Windows.Forms.Label
        Me.WinLabel17 = New System.Windows.Forms.Label
        Me.rbtn_Interior_Humedo = New controles.control_radio_flat
        Me.rbtn_Interior_no_Humedo = New controles.control_radio_flat
        Me.gbx_Humedad = New controles.Groupb
        Me.gbx_Humedad_Exterior = New controles.Groupb
        Me.lbl_Humedad_Exterior = New System.Windows.Forms.Label
        Me.WinLabel2 = New System.Windows.Forms.Label
        Me.pnl_leyenda = New controles.control_panel_color
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label_color1 = New controles.label_color
        Me.Label_color2 = New controles.label_color
        Me.gbx_Peche.SuspendLayout()
        Me.gbx_Interior.SuspendLayout()
        Me.gbx_Exterior.SuspendLayout()
        Me.gbx_Medidas.SuspendLayout()
        Me.gbx_Humedad_Interior.SuspendLayout()
        Me.gbx_Humedad.SuspendLayout()
        Me.gbx_Humedad_Exterior.SuspendLayout()
        Me.pnl_leyenda.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_Grafico_Dos_Peches
        '
        Me.pnl_Grafico_Dos_Peches.BackColor = System.Drawing.Color.White
        Me.pnl_Grafico_Dos_Peches.Hr_int = 0
        Me.pnl_Grafico_Dos_Peches.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Grafico_Dos_Peches.Name = "pnl_Grafico_Dos_Peches"
        Me.pnl_Grafico_Dos_Peches.PanelVacio = True
        Me.pnl_Grafico_Dos_Peches.Size = New System.Drawing.Size(620, 420)
        Me.pnl_Grafico_Dos_Peches.TabIndex = 51
        Me.pnl_Grafico_Dos_Peches.UnidadeTermica = Tipos_de_datos.Enumerados.unidades_termicas.Kelvin
        '
        'cbx_Nome_Peche
        '
        Me.cbx_Nome_Peche.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.cbx_Nome_Peche.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cbx_Nome_Peche.ButtonColor = System.Drawing.SystemColors.Control
        Me.cbx_Nome_Peche.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cbx_Nome_Peche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cbx_Nome_Peche.Location = New System.Drawing.Point(140, 12)
        Me.cbx_Nome_Peche.Name = "cbx_Nome_Peche"
        Me.cbx_Nome_Peche.Size = New System.Drawing.Size(500, 24)
        Me.cbx_Nome_Peche.TabIndex = 32
        Me.cbx_Nome_Peche.TabStop = False
        '
        'lbl_Peche
        '
        Me.lbl_Peche.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.lbl_Peche.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_Peche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_Peche.Location = New System.Drawing.Point(8, 16)
        Me.lbl_Peche.Name = "lbl_Peche"
        Me.lbl_Peche.Size = New System.Drawing.Size(136, 20)
        Me.lbl_Peche.TabIndex = 31
        Me.lbl_Peche.Text = "Cerramiento actual:"
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_Aceptar.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Aceptar.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_Aceptar.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_Aceptar.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_Aceptar.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_Aceptar.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Aceptar.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Aceptar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.InactiveBackColor = System.Drawing.Color.White
        Me.btn_Aceptar.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.Location = New System.Drawing.Point(728, 624)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(112, 28)
        Me.btn_Aceptar.TabIndex = 7
        Me.btn_Aceptar.Text = "aceptar"
        Me.btn_Aceptar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel6.ForeColor = System.Drawing.Color.LightGray
        Me.WinLabel6.Location = New System.Drawing.Point(4, 400)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(48, 24)
        Me.WinLabel6.TabIndex = 27
        Me.WinLabel6.Text = "EXT."
        Me.WinLabel6.Visible = False
        '
        'WinLabel7
        '
        Me.WinLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WinLabel7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel7.ForeColor = System.Drawing.Color.LightGray
        Me.WinLabel7.Location = New System.Drawing.Point(584, 400)
        Me.WinLabel7.Name = "WinLabel7"
        Me.WinLabel7.Size = New System.Drawing.Size(40, 24)
        Me.WinLabel7.TabIndex = 28
        Me.WinLabel7.Text = "INT."
        Me.WinLabel7.Visible = False
        '
        'gbx_Peche
        '
        Me.gbx_Peche.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Peche.Controls.Add(Me.cbx_Nome_Peche)
        Me.gbx_Peche.Controls.Add(Me.lbl_Peche)
        Me.gbx_Peche.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_Peche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Peche.Location = New System.Drawing.Point(12, 0)
        Me.gbx_Peche.Name = "gbx_Peche"
        Me.gbx_Peche.Size = New System.Drawing.Size(660, 40)
        Me.gbx_Peche.TabIndex = 48
        Me.gbx_Peche.TabStop = False
        Me.gbx_Peche.Text = "peche"
        '
        'rbtn_Interior_local_Calefactado
        '
        Me.rbtn_Interior_local_Calefactado.BackColor = System.Drawing.Color.White
        Me.rbtn_Interior_local_Calefactado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rbtn_Interior_local_Calefactado.ButtonColor = System.Drawing.SystemColors.Control
        Me.rbtn_Interior_local_Calefactado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtn_Interior_local_Calefactado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_Interior_local_Calefactado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.rbtn_Interior_local_Calefactado.Location = New System.Drawing.Point(12, 48)
        Me.rbtn_Interior_local_Calefactado.Name = "rbtn_Interior_local_Calefactado"
        Me.rbtn_Interior_local_Calefactado.Size = New System.Drawing.Size(220, 20)
        Me.rbtn_Interior_local_Calefactado.TabIndex = 3
        Me.rbtn_Interior_local_Calefactado.Text = "Local calefactado"
        '
        'rbtn_Interior_Local_no_Calefactado
        '
        Me.rbtn_Interior_Local_no_Calefactado.BackColor = System.Drawing.Color.White
        Me.rbtn_Interior_Local_no_Calefactado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rbtn_Interior_Local_no_Calefactado.ButtonColor = System.Drawing.SystemColors.Control
        Me.rbtn_Interior_Local_no_Calefactado.Checked = True
        Me.rbtn_Interior_Local_no_Calefactado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtn_Interior_Local_no_Calefactado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_Interior_Local_no_Calefactado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.rbtn_Interior_Local_no_Calefactado.Location = New System.Drawing.Point(12, 24)
        Me.rbtn_Interior_Local_no_Calefactado.Name = "rbtn_Interior_Local_no_Calefactado"
        Me.rbtn_Interior_Local_no_Calefactado.Size = New System.Drawing.Size(220, 20)
        Me.rbtn_Interior_Local_no_Calefactado.TabIndex = 2
        Me.rbtn_Interior_Local_no_Calefactado.TabStop = True
        Me.rbtn_Interior_Local_no_Calefactado.Text = "Local no calefactado"
        '
        'gbx_Interior
        '
        Me.gbx_Interior.BackColor = System.Drawing.Color.White
        Me.gbx_Interior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Interior.Controls.Add(Me.txt_Interior_Local_Calefactado)
        Me.gbx_Interior.Controls.Add(Me.txt_Interior_Local_no_Calefactado)
        Me.gbx_Interior.Controls.Add(Me.rbtn_Interior_local_Calefactado)
        Me.gbx_Interior.Controls.Add(Me.rbtn_Interior_Local_no_Calefactado)
        Me.gbx_Interior.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbx_Interior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_Interior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Interior.Location = New System.Drawing.Point(24, 548)
        Me.gbx_Interior.Name = "gbx_Interior"
        Me.gbx_Interior.Size = New System.Drawing.Size(280, 80)
        Me.gbx_Interior.TabIndex = 44
        Me.gbx_Interior.TabStop = False
        Me.gbx_Interior.Text = "Temperatura interior"
        '
        'txt_Interior_Local_Calefactado
        '
        Me.txt_Interior_Local_Calefactado.BackColor = System.Drawing.Color.White
        Me.txt_Interior_Local_Calefactado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Interior_Local_Calefactado.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Interior_Local_Calefactado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_Interior_Local_Calefactado.Location = New System.Drawing.Point(220, 46)
        Me.txt_Interior_Local_Calefactado.Name = "txt_Interior_Local_Calefactado"
        Me.txt_Interior_Local_Calefactado.Size = New System.Drawing.Size(40, 22)
        Me.txt_Interior_Local_Calefactado.TabIndex = 10
        Me.txt_Interior_Local_Calefactado.Text = "0"
        Me.txt_Interior_Local_Calefactado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Interior_Local_no_Calefactado
        '
        Me.txt_Interior_Local_no_Calefactado.BackColor = System.Drawing.Color.White
        Me.txt_Interior_Local_no_Calefactado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Interior_Local_no_Calefactado.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Interior_Local_no_Calefactado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_Interior_Local_no_Calefactado.Location = New System.Drawing.Point(220, 22)
        Me.txt_Interior_Local_no_Calefactado.Name = "txt_Interior_Local_no_Calefactado"
        Me.txt_Interior_Local_no_Calefactado.Size = New System.Drawing.Size(40, 22)
        Me.txt_Interior_Local_no_Calefactado.TabIndex = 9
        Me.txt_Interior_Local_no_Calefactado.Text = "0"
        Me.txt_Interior_Local_no_Calefactado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rbtn_Exterior_Exterior
        '
        Me.rbtn_Exterior_Exterior.BackColor = System.Drawing.Color.White
        Me.rbtn_Exterior_Exterior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rbtn_Exterior_Exterior.ButtonColor = System.Drawing.SystemColors.Control
        Me.rbtn_Exterior_Exterior.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtn_Exterior_Exterior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_Exterior_Exterior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.rbtn_Exterior_Exterior.Location = New System.Drawing.Point(12, 48)
        Me.rbtn_Exterior_Exterior.Name = "rbtn_Exterior_Exterior"
        Me.rbtn_Exterior_Exterior.Size = New System.Drawing.Size(220, 20)
        Me.rbtn_Exterior_Exterior.TabIndex = 5
        Me.rbtn_Exterior_Exterior.Text = "Exterior"
        '
        'gbx_Exterior
        '
        Me.gbx_Exterior.BackColor = System.Drawing.Color.White
        Me.gbx_Exterior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Exterior.Controls.Add(Me.txt_Valor_Exterior_Exterior)
        Me.gbx_Exterior.Controls.Add(Me.txt_Valor_Exterior_Terreno)
        Me.gbx_Exterior.Controls.Add(Me.txt_Exterior_Local_no_Calefactado)
        Me.gbx_Exterior.Controls.Add(Me.rbtn_Exterior_Exterior)
        Me.gbx_Exterior.Controls.Add(Me.rbtn_Exterior_Local_no_Calefactado)
        Me.gbx_Exterior.Controls.Add(Me.rbtn_Exterior_Terreno)
        Me.gbx_Exterior.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbx_Exterior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_Exterior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Exterior.Location = New System.Drawing.Point(24, 432)
        Me.gbx_Exterior.Name = "gbx_Exterior"
        Me.gbx_Exterior.Size = New System.Drawing.Size(280, 104)
        Me.gbx_Exterior.TabIndex = 43
        Me.gbx_Exterior.TabStop = False
        Me.gbx_Exterior.Text = "Temperatura exterior"
        '
        'txt_Valor_Exterior_Exterior
        '
        Me.txt_Valor_Exterior_Exterior.BackColor = System.Drawing.Color.White
        Me.txt_Valor_Exterior_Exterior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Valor_Exterior_Exterior.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Valor_Exterior_Exterior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_Valor_Exterior_Exterior.Location = New System.Drawing.Point(220, 46)
        Me.txt_Valor_Exterior_Exterior.Name = "txt_Valor_Exterior_Exterior"
        Me.txt_Valor_Exterior_Exterior.Size = New System.Drawing.Size(40, 22)
        Me.txt_Valor_Exterior_Exterior.TabIndex = 10
        Me.txt_Valor_Exterior_Exterior.Text = "0"
        Me.txt_Valor_Exterior_Exterior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Valor_Exterior_Terreno
        '
        Me.txt_Valor_Exterior_Terreno.BackColor = System.Drawing.Color.White
        Me.txt_Valor_Exterior_Terreno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Valor_Exterior_Terreno.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Valor_Exterior_Terreno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_Valor_Exterior_Terreno.Location = New System.Drawing.Point(220, 22)
        Me.txt_Valor_Exterior_Terreno.Name = "txt_Valor_Exterior_Terreno"
        Me.txt_Valor_Exterior_Terreno.Size = New System.Drawing.Size(40, 22)
        Me.txt_Valor_Exterior_Terreno.TabIndex = 9
        Me.txt_Valor_Exterior_Terreno.Text = "0"
        Me.txt_Valor_Exterior_Terreno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Exterior_Local_no_Calefactado
        '
        Me.txt_Exterior_Local_no_Calefactado.BackColor = System.Drawing.Color.White
        Me.txt_Exterior_Local_no_Calefactado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Exterior_Local_no_Calefactado.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Exterior_Local_no_Calefactado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_Exterior_Local_no_Calefactado.Location = New System.Drawing.Point(220, 70)
        Me.txt_Exterior_Local_no_Calefactado.Name = "txt_Exterior_Local_no_Calefactado"
        Me.txt_Exterior_Local_no_Calefactado.Size = New System.Drawing.Size(40, 22)
        Me.txt_Exterior_Local_no_Calefactado.TabIndex = 8
        Me.txt_Exterior_Local_no_Calefactado.Text = "0"
        Me.txt_Exterior_Local_no_Calefactado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rbtn_Exterior_Local_no_Calefactado
        '
        Me.rbtn_Exterior_Local_no_Calefactado.BackColor = System.Drawing.Color.White
        Me.rbtn_Exterior_Local_no_Calefactado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rbtn_Exterior_Local_no_Calefactado.ButtonColor = System.Drawing.SystemColors.Control
        Me.rbtn_Exterior_Local_no_Calefactado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtn_Exterior_Local_no_Calefactado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_Exterior_Local_no_Calefactado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.rbtn_Exterior_Local_no_Calefactado.Location = New System.Drawing.Point(12, 72)
        Me.rbtn_Exterior_Local_no_Calefactado.Name = "rbtn_Exterior_Local_no_Calefactado"
        Me.rbtn_Exterior_Local_no_Calefactado.Size = New System.Drawing.Size(220, 20)
        Me.rbtn_Exterior_Local_no_Calefactado.TabIndex = 4
        Me.rbtn_Exterior_Local_no_Calefactado.Text = "Local no calefactado"
        '
        'rbtn_Exterior_Terreno
        '
        Me.rbtn_Exterior_Terreno.BackColor = System.Drawing.Color.White
        Me.rbtn_Exterior_Terreno.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rbtn_Exterior_Terreno.ButtonColor = System.Drawing.SystemColors.Control
        Me.rbtn_Exterior_Terreno.Checked = True
        Me.rbtn_Exterior_Terreno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtn_Exterior_Terreno.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_Exterior_Terreno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.rbtn_Exterior_Terreno.Location = New System.Drawing.Point(12, 24)
        Me.rbtn_Exterior_Terreno.Name = "rbtn_Exterior_Terreno"
        Me.rbtn_Exterior_Terreno.Size = New System.Drawing.Size(220, 20)
        Me.rbtn_Exterior_Terreno.TabIndex = 3
        Me.rbtn_Exterior_Terreno.TabStop = True
        Me.rbtn_Exterior_Terreno.Text = "Terreno"
        '
        'lbl_info
        '
        Me.lbl_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.Location = New System.Drawing.Point(608, 544)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(216, 48)
        Me.lbl_info.TabIndex = 339
        Me.lbl_info.Text = "Las temperaturas se definen en la instalación de la calefaccion, " & _
            "para modificarlos pulse en la imagen"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_imagen_info
        '
        Me.lb_imagen_info.Image = CType(resources.GetObject("lb_imagen_info.Image"), System.Drawing.Image)
        Me.lb_imagen_info.Location = New System.Drawing.Point(584, 552)
        Me.lb_imagen_info.Name = "lb_imagen_info"
        Me.lb_imagen_info.Size = New System.Drawing.Size(30, 32)
        Me.lb_imagen_info.TabIndex = 338
        '
        'gbx_Medidas
        '
        Me.gbx_Medidas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Medidas.Controls.Add(Me.rbtn_presion)
        Me.gbx_Medidas.Controls.Add(Me.rbtn_Temperatura)
        Me.gbx_Medidas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.gbx_Medidas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Medidas.Location = New System.Drawing.Point(584, 432)
        Me.gbx_Medidas.Name = "gbx_Medidas"
        Me.gbx_Medidas.Size = New System.Drawing.Size(144, 80)
        Me.gbx_Medidas.TabIndex = 52
        Me.gbx_Medidas.TabStop = False
        Me.gbx_Medidas.Text = "Medidas"
        '
        'rbtn_presion
        '
        Me.rbtn_presion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rbtn_presion.ButtonColor = System.Drawing.SystemColors.Control
        Me.rbtn_presion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtn_presion.Location = New System.Drawing.Point(16, 48)
        Me.rbtn_presion.Name = "rbtn_presion"
        Me.rbtn_presion.Size = New System.Drawing.Size(112, 17)
        Me.rbtn_presion.TabIndex = 1
        Me.rbtn_presion.Text = "Presión"
        '
        'rbtn_Temperatura
        '
        Me.rbtn_Temperatura.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rbtn_Temperatura.ButtonColor = System.Drawing.SystemColors.Control
        Me.rbtn_Temperatura.Checked = True
        Me.rbtn_Temperatura.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtn_Temperatura.Location = New System.Drawing.Point(16, 24)
        Me.rbtn_Temperatura.Name = "rbtn_Temperatura"
        Me.rbtn_Temperatura.Size = New System.Drawing.Size(120, 17)
        Me.rbtn_Temperatura.TabIndex = 0
        Me.rbtn_Temperatura.TabStop = True
        Me.rbtn_Temperatura.Text = "Temperatura"
        '
        'gbx_Humedad_Interior
        '
        Me.gbx_Humedad_Interior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Humedad_Interior.Controls.Add(Me.lbl_Humedad_Interior)
        Me.gbx_Humedad_Interior.Controls.Add(Me.WinLabel17)
        Me.gbx_Humedad_Interior.Controls.Add(Me.rbtn_Interior_Humedo)
        Me.gbx_Humedad_Interior.Controls.Add(Me.rbtn_Interior_no_Humedo)
        Me.gbx_Humedad_Interior.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbx_Humedad_Interior.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_Humedad_Interior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Humedad_Interior.Location = New System.Drawing.Point(8, 24)
        Me.gbx_Humedad_Interior.Name = "gbx_Humedad_Interior"
        Me.gbx_Humedad_Interior.Size = New System.Drawing.Size(200, 72)
        Me.gbx_Humedad_Interior.TabIndex = 54
        Me.gbx_Humedad_Interior.TabStop = False
        Me.gbx_Humedad_Interior.Text = "Interior"
        '
        'lbl_Humedad_Interior
        '
        Me.lbl_Humedad_Interior.BackColor = System.Drawing.Color.White
        Me.lbl_Humedad_Interior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_Humedad_Interior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Humedad_Interior.Location = New System.Drawing.Point(120, 30)
        Me.lbl_Humedad_Interior.Name = "lbl_Humedad_Interior"
        Me.lbl_Humedad_Interior.Size = New System.Drawing.Size(40, 16)
        Me.lbl_Humedad_Interior.TabIndex = 39
        Me.lbl_Humedad_Interior.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WinLabel17
        '
        Me.WinLabel17.BackColor = System.Drawing.Color.White
        Me.WinLabel17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel17.Location = New System.Drawing.Point(176, 30)
        Me.WinLabel17.Name = "WinLabel17"
        Me.WinLabel17.Size = New System.Drawing.Size(16, 16)
        Me.WinLabel17.TabIndex = 42
        Me.WinLabel17.Text = "%"
        '
        'rbtn_Interior_Humedo
        '
        Me.rbtn_Interior_Humedo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rbtn_Interior_Humedo.ButtonColor = System.Drawing.SystemColors.Control
        Me.rbtn_Interior_Humedo.Checked = True
        Me.rbtn_Interior_Humedo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtn_Interior_Humedo.Location = New System.Drawing.Point(24, 24)
        Me.rbtn_Interior_Humedo.Name = "rbtn_Interior_Humedo"
        Me.rbtn_Interior_Humedo.Size = New System.Drawing.Size(100, 17)
        Me.rbtn_Interior_Humedo.TabIndex = 47
        Me.rbtn_Interior_Humedo.TabStop = True
        Me.rbtn_Interior_Humedo.Text = "Húmedo"
        '
        'rbtn_Interior_no_Humedo
        '
        Me.rbtn_Interior_no_Humedo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rbtn_Interior_no_Humedo.ButtonColor = System.Drawing.SystemColors.Control
        Me.rbtn_Interior_no_Humedo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtn_Interior_no_Humedo.Location = New System.Drawing.Point(24, 48)
        Me.rbtn_Interior_no_Humedo.Name = "rbtn_Interior_no_Humedo"
        Me.rbtn_Interior_no_Humedo.Size = New System.Drawing.Size(100, 17)
        Me.rbtn_Interior_no_Humedo.TabIndex = 48
        Me.rbtn_Interior_no_Humedo.Text = "No húmedo"
        '
        'gbx_Humedad
        '
        Me.gbx_Humedad.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Humedad.Controls.Add(Me.gbx_Humedad_Exterior)
        Me.gbx_Humedad.Controls.Add(Me.gbx_Humedad_Interior)
        Me.gbx_Humedad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbx_Humedad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Humedad.Location = New System.Drawing.Point(336, 432)
        Me.gbx_Humedad.Name = "gbx_Humedad"
        Me.gbx_Humedad.Size = New System.Drawing.Size(216, 196)
        Me.gbx_Humedad.TabIndex = 55
        Me.gbx_Humedad.TabStop = False
        Me.gbx_Humedad.Text = "Humedad"
        '
        'gbx_Humedad_Exterior
        '
        Me.gbx_Humedad_Exterior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gbx_Humedad_Exterior.Controls.Add(Me.lbl_Humedad_Exterior)
        Me.gbx_Humedad_Exterior.Controls.Add(Me.WinLabel2)
        Me.gbx_Humedad_Exterior.Location = New System.Drawing.Point(8, 112)
        Me.gbx_Humedad_Exterior.Name = "gbx_Humedad_Exterior"
        Me.gbx_Humedad_Exterior.Size = New System.Drawing.Size(200, 72)
        Me.gbx_Humedad_Exterior.TabIndex = 55
        Me.gbx_Humedad_Exterior.TabStop = False
        Me.gbx_Humedad_Exterior.Text = "Exterior"
        '
        'lbl_Humedad_Exterior
        '
        Me.lbl_Humedad_Exterior.BackColor = System.Drawing.Color.White
        Me.lbl_Humedad_Exterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_Humedad_Exterior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Humedad_Exterior.Location = New System.Drawing.Point(64, 30)
        Me.lbl_Humedad_Exterior.Name = "lbl_Humedad_Exterior"
        Me.lbl_Humedad_Exterior.Size = New System.Drawing.Size(40, 16)
        Me.lbl_Humedad_Exterior.TabIndex = 43
        Me.lbl_Humedad_Exterior.Text = "95"
        Me.lbl_Humedad_Exterior.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WinLabel2
        '
        Me.WinLabel2.BackColor = System.Drawing.Color.White
        Me.WinLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel2.Location = New System.Drawing.Point(120, 30)
        Me.WinLabel2.Name = "WinLabel2"
        Me.WinLabel2.Size = New System.Drawing.Size(16, 16)
        Me.WinLabel2.TabIndex = 44
        Me.WinLabel2.Text = "%"
        '
        'pnl_leyenda
        '
        Me.pnl_leyenda.color_borde = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.pnl_leyenda.color_fondo = System.Drawing.Color.White
        Me.pnl_leyenda.Controls.Add(Me.Label3)
        Me.pnl_leyenda.Controls.Add(Me.Label4)
        Me.pnl_leyenda.Controls.Add(Me.Label_color1)
        Me.pnl_leyenda.Controls.Add(Me.Label_color2)
        Me.pnl_leyenda.grosor_borde = 1
        Me.pnl_leyenda.Location = New System.Drawing.Point(605, 200)
        Me.pnl_leyenda.Name = "pnl_leyenda"
        Me.pnl_leyenda.Size = New System.Drawing.Size(208, 50)
        Me.pnl_leyenda.TabIndex = 56
        Me.pnl_leyenda.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(205, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Temperatura de condensación del agua"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Temperatura del cerramiento"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_color1
        '
        Me.Label_color1.AutoSize = False
        Me.Label_color1.BackColor = System.Drawing.Color.Black
        Me.Label_color1.BorderColor = System.Drawing.Color.Black
        Me.Label_color1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label_color1.Location = New System.Drawing.Point(55, 17)
        Me.Label_color1.Name = "Label_color1"
        Me.Label_color1.Size = New System.Drawing.Size(100, 4)
        Me.Label_color1.TabIndex = 7
        Me.Label_color1.Text = ""
        '
        'Label_color2
        '
        Me.Label_color2.AutoSize = False
        Me.Label_color2.BackColor = System.Drawing.Color.Orange
        Me.Label_color2.BorderColor = System.Drawing.Color.Orange
        Me.Label_color2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label_color2.Location = New System.Drawing.Point(55, 40)
        Me.Label_color2.Name = "Label_color2"
        Me.Label_color2.Size = New System.Drawing.Size(100, 4)
        Me.Label_color2.TabIndex = 6
        Me.Label_color2.Text = ""
        '
        'Form_Calculo_Condensacion_Dos_Peches
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(856, 654)
        Me.Controls.Add(Me.pnl_leyenda)
        Me.Controls.Add(Me.gbx_Humedad)
        Me.Controls.Add(Me.gbx_Medidas)
        Me.Controls.Add(Me.gbx_Peche)
        Me.Controls.Add(Me.gbx_Interior)
        Me.Controls.Add(Me.gbx_Exterior)
        Me.Controls.Add(Me.WinLabel6)
        Me.Controls.Add(Me.WinLabel7)
        Me.Controls.Add(Me.btn_Aceptar)
        Me.Controls.Add(Me.pnl_Grafico_Dos_Peches)
        Me.Controls.Add(Me.lb_imagen_info)
        Me.Controls.Add(Me.lbl_info)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(864, 688)
        Me.Name = "Form_Calculo_Condensacion_Dos_Peches"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cálculo de Condensación dos Peches"
        Me.gbx_Peche.ResumeLayout(False)
        Me.gbx_Interior.ResumeLayout(False)
        Me.gbx_Exterior.ResumeLayout(False)
        Me.gbx_Medidas.ResumeLayout(False)
        Me.gbx_Humedad_Interior.ResumeLayout(False)
        Me.gbx_Humedad.ResumeLayout(False)
        Me.gbx_Humedad_Exterior.ResumeLayout(False)
        Me.pnl_leyenda.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
