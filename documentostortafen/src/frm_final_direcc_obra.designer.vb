Partial Class frm_final_direcc_obra
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents WinLabel7 As System.Windows.Forms.Label
    Friend WithEvents WinLabel6 As System.Windows.Forms.Label
    Friend WithEvents WinLabel1 As System.Windows.Forms.Label
    Friend WithEvents WinLabel2 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_fecha_expedicion As System.Windows.Forms.Label
    Friend WithEvents lb_fecha_finalizacion As System.Windows.Forms.Label
    Friend WithEvents lb_delegacion As System.Windows.Forms.Label
    Friend WithEvents cb_delegacion As System.Windows.Forms.ComboBox
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_constructor As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto_autor As Agentes.Control_lista_axentes
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_final_direcc_obra))
        Me.WinLabel7 = New System.Windows.Forms.Label
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.WinLabel1 = New System.Windows.Forms.Label
        Me.WinLabel2 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.lb_fecha_expedicion = New System.Windows.Forms.Label
        Me.lb_fecha_finalizacion = New System.Windows.Forms.Label
        Me.lb_delegacion = New System.Windows.Forms.Label
        Me.cb_delegacion = New System.Windows.Forms.ComboBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Control_lista_axentes_constructor = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto_autor = New Agentes.Control_lista_axentes
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinLabel7
        '
        Me.WinLabel7.AccessibleDescription = resources.GetString("WinLabel7.AccessibleDescription")
        Me.WinLabel7.AccessibleName = resources.GetString("WinLabel7.AccessibleName")
        Me.WinLabel7.Anchor = CType(resources.GetObject("WinLabel7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.WinLabel7.AutoSize = CType(resources.GetObject("WinLabel7.AutoSize"), Boolean)
        Me.WinLabel7.BackColor = System.Drawing.Color.White
        Me.WinLabel7.Dock = CType(resources.GetObject("WinLabel7.Dock"), System.Windows.Forms.DockStyle)
        Me.WinLabel7.Enabled = CType(resources.GetObject("WinLabel7.Enabled"), Boolean)
        Me.WinLabel7.Font = CType(resources.GetObject("WinLabel7.Font"), System.Drawing.Font)
        Me.WinLabel7.ForeColor = System.Drawing.Color.Black
        Me.WinLabel7.Image = CType(resources.GetObject("WinLabel7.Image"), System.Drawing.Image)
        Me.WinLabel7.ImageAlign = CType(resources.GetObject("WinLabel7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.WinLabel7.ImageIndex = CType(resources.GetObject("WinLabel7.ImageIndex"), Integer)
        Me.WinLabel7.ImeMode = CType(resources.GetObject("WinLabel7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.WinLabel7.Location = CType(resources.GetObject("WinLabel7.Location"), System.Drawing.Point)
        Me.WinLabel7.Name = "WinLabel7"
        Me.WinLabel7.RightToLeft = CType(resources.GetObject("WinLabel7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.WinLabel7.Size = CType(resources.GetObject("WinLabel7.Size"), System.Drawing.Size)
        Me.WinLabel7.TabIndex = CType(resources.GetObject("WinLabel7.TabIndex"), Integer)
        Me.WinLabel7.Text = resources.GetString("WinLabel7.Text")
        Me.WinLabel7.TextAlign = CType(resources.GetObject("WinLabel7.TextAlign"), System.Drawing.ContentAlignment)
        Me.WinLabel7.Visible = CType(resources.GetObject("WinLabel7.Visible"), Boolean)
        '
        'WinLabel6
        '
        Me.WinLabel6.AccessibleDescription = resources.GetString("WinLabel6.AccessibleDescription")
        Me.WinLabel6.AccessibleName = resources.GetString("WinLabel6.AccessibleName")
        Me.WinLabel6.Anchor = CType(resources.GetObject("WinLabel6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.WinLabel6.AutoSize = CType(resources.GetObject("WinLabel6.AutoSize"), Boolean)
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Dock = CType(resources.GetObject("WinLabel6.Dock"), System.Windows.Forms.DockStyle)
        Me.WinLabel6.Enabled = CType(resources.GetObject("WinLabel6.Enabled"), Boolean)
        Me.WinLabel6.Font = CType(resources.GetObject("WinLabel6.Font"), System.Drawing.Font)
        Me.WinLabel6.ForeColor = System.Drawing.Color.Black
        Me.WinLabel6.Image = CType(resources.GetObject("WinLabel6.Image"), System.Drawing.Image)
        Me.WinLabel6.ImageAlign = CType(resources.GetObject("WinLabel6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.WinLabel6.ImageIndex = CType(resources.GetObject("WinLabel6.ImageIndex"), Integer)
        Me.WinLabel6.ImeMode = CType(resources.GetObject("WinLabel6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.WinLabel6.Location = CType(resources.GetObject("WinLabel6.Location"), System.Drawing.Point)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.RightToLeft = CType(resources.GetObject("WinLabel6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.WinLabel6.Size = CType(resources.GetObject("WinLabel6.Size"), System.Drawing.Size)
        Me.WinLabel6.TabIndex = CType(resources.GetObject("WinLabel6.TabIndex"), Integer)
        Me.WinLabel6.Text = resources.GetString("WinLabel6.Text")
        Me.WinLabel6.TextAlign = CType(resources.GetObject("WinLabel6.TextAlign"), System.Drawing.ContentAlignment)
        Me.WinLabel6.Visible = CType(resources.GetObject("WinLabel6.Visible"), Boolean)
        '
        'WinLabel1
        '
        Me.WinLabel1.AccessibleDescription = resources.GetString("WinLabel1.AccessibleDescription")
        Me.WinLabel1.AccessibleName = resources.GetString("WinLabel1.AccessibleName")
        Me.WinLabel1.Anchor = CType(resources.GetObject("WinLabel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.WinLabel1.AutoSize = CType(resources.GetObject("WinLabel1.AutoSize"), Boolean)
        Me.WinLabel1.BackColor = System.Drawing.Color.White
        Me.WinLabel1.Dock = CType(resources.GetObject("WinLabel1.Dock"), System.Windows.Forms.DockStyle)
        Me.WinLabel1.Enabled = CType(resources.GetObject("WinLabel1.Enabled"), Boolean)
        Me.WinLabel1.Font = CType(resources.GetObject("WinLabel1.Font"), System.Drawing.Font)
        Me.WinLabel1.ForeColor = System.Drawing.Color.Black
        Me.WinLabel1.Image = CType(resources.GetObject("WinLabel1.Image"), System.Drawing.Image)
        Me.WinLabel1.ImageAlign = CType(resources.GetObject("WinLabel1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.WinLabel1.ImageIndex = CType(resources.GetObject("WinLabel1.ImageIndex"), Integer)
        Me.WinLabel1.ImeMode = CType(resources.GetObject("WinLabel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.WinLabel1.Location = CType(resources.GetObject("WinLabel1.Location"), System.Drawing.Point)
        Me.WinLabel1.Name = "WinLabel1"
        Me.WinLabel1.RightToLeft = CType(resources.GetObject("WinLabel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.WinLabel1.Size = CType(resources.GetObject("WinLabel1.Size"), System.Drawing.Size)
        Me.WinLabel1.TabIndex = CType(resources.GetObject("WinLabel1.TabIndex"), Integer)
        Me.WinLabel1.Text = resources.GetString("WinLabel1.Text")
        Me.WinLabel1.TextAlign = CType(resources.GetObject("WinLabel1.TextAlign"), System.Drawing.ContentAlignment)
        Me.WinLabel1.Visible = CType(resources.GetObject("WinLabel1.Visible"), Boolean)
        '
        'WinLabel2
        '
        Me.WinLabel2.AccessibleDescription = resources.GetString("WinLabel2.AccessibleDescription")
        Me.WinLabel2.AccessibleName = resources.GetString("WinLabel2.AccessibleName")
        Me.WinLabel2.Anchor = CType(resources.GetObject("WinLabel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.WinLabel2.AutoSize = CType(resources.GetObject("WinLabel2.AutoSize"), Boolean)
        Me.WinLabel2.BackColor = System.Drawing.Color.White
        Me.WinLabel2.Dock = CType(resources.GetObject("WinLabel2.Dock"), System.Windows.Forms.DockStyle)
        Me.WinLabel2.Enabled = CType(resources.GetObject("WinLabel2.Enabled"), Boolean)
        Me.WinLabel2.Font = CType(resources.GetObject("WinLabel2.Font"), System.Drawing.Font)
        Me.WinLabel2.ForeColor = System.Drawing.Color.Black
        Me.WinLabel2.Image = CType(resources.GetObject("WinLabel2.Image"), System.Drawing.Image)
        Me.WinLabel2.ImageAlign = CType(resources.GetObject("WinLabel2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.WinLabel2.ImageIndex = CType(resources.GetObject("WinLabel2.ImageIndex"), Integer)
        Me.WinLabel2.ImeMode = CType(resources.GetObject("WinLabel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.WinLabel2.Location = CType(resources.GetObject("WinLabel2.Location"), System.Drawing.Point)
        Me.WinLabel2.Name = "WinLabel2"
        Me.WinLabel2.RightToLeft = CType(resources.GetObject("WinLabel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.WinLabel2.Size = CType(resources.GetObject("WinLabel2.Size"), System.Drawing.Size)
        Me.WinLabel2.TabIndex = CType(resources.GetObject("WinLabel2.TabIndex"), Integer)
        Me.WinLabel2.Text = resources.GetString("WinLabel2.Text")
        Me.WinLabel2.TextAlign = CType(resources.GetObject("WinLabel2.TextAlign"), System.Drawing.ContentAlignment)
        Me.WinLabel2.Visible = CType(resources.GetObject("WinLabel2.Visible"), Boolean)
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AccessibleDescription = resources.GetString("WinRoundPanel1.AccessibleDescription")
        Me.WinRoundPanel1.AccessibleName = resources.GetString("WinRoundPanel1.AccessibleName")
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.Anchor = CType(resources.GetObject("WinRoundPanel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.WinRoundPanel1.AutoScroll = CType(resources.GetObject("WinRoundPanel1.AutoScroll"), Boolean)
        Me.WinRoundPanel1.AutoScrollMargin = CType(resources.GetObject("WinRoundPanel1.AutoScrollMargin"), System.Drawing.Size)
        Me.WinRoundPanel1.AutoScrollMinSize = CType(resources.GetObject("WinRoundPanel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.BackgroundImage = CType(resources.GetObject("WinRoundPanel1.BackgroundImage"), System.Drawing.Image)
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Dock = CType(resources.GetObject("WinRoundPanel1.Dock"), System.Windows.Forms.DockStyle)
        Me.WinRoundPanel1.Enabled = CType(resources.GetObject("WinRoundPanel1.Enabled"), Boolean)
        Me.WinRoundPanel1.Font = CType(resources.GetObject("WinRoundPanel1.Font"), System.Drawing.Font)
        Me.WinRoundPanel1.ImeMode = CType(resources.GetObject("WinRoundPanel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.WinRoundPanel1.Location = CType(resources.GetObject("WinRoundPanel1.Location"), System.Drawing.Point)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.RightToLeft = CType(resources.GetObject("WinRoundPanel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.WinRoundPanel1.Size = CType(resources.GetObject("WinRoundPanel1.Size"), System.Drawing.Size)
        Me.WinRoundPanel1.TabIndex = CType(resources.GetObject("WinRoundPanel1.TabIndex"), Integer)
        Me.WinRoundPanel1.Text = resources.GetString("WinRoundPanel1.Text")
        Me.WinRoundPanel1.Visible = CType(resources.GetObject("WinRoundPanel1.Visible"), Boolean)
        '
        'btn_finalizar
        '
        Me.btn_finalizar.AccessibleDescription = resources.GetString("btn_finalizar.AccessibleDescription")
        Me.btn_finalizar.AccessibleName = resources.GetString("btn_finalizar.AccessibleName")
        Me.btn_finalizar.Anchor = CType(resources.GetObject("btn_finalizar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.BackgroundImage = CType(resources.GetObject("btn_finalizar.BackgroundImage"), System.Drawing.Image)
        Me.btn_finalizar.Dock = CType(resources.GetObject("btn_finalizar.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_finalizar.Enabled = CType(resources.GetObject("btn_finalizar.Enabled"), Boolean)
        Me.btn_finalizar.FlatStyle = CType(resources.GetObject("btn_finalizar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_finalizar.Font = CType(resources.GetObject("btn_finalizar.Font"), System.Drawing.Font)
        Me.btn_finalizar.Image = CType(resources.GetObject("btn_finalizar.Image"), System.Drawing.Image)
        Me.btn_finalizar.ImageAlign = CType(resources.GetObject("btn_finalizar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_finalizar.ImageIndex = CType(resources.GetObject("btn_finalizar.ImageIndex"), Integer)
        Me.btn_finalizar.ImeMode = CType(resources.GetObject("btn_finalizar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_finalizar.Location = CType(resources.GetObject("btn_finalizar.Location"), System.Drawing.Point)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.RightToLeft = CType(resources.GetObject("btn_finalizar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_finalizar.Size = CType(resources.GetObject("btn_finalizar.Size"), System.Drawing.Size)
        Me.btn_finalizar.TabIndex = CType(resources.GetObject("btn_finalizar.TabIndex"), Integer)
        Me.btn_finalizar.Text = resources.GetString("btn_finalizar.Text")
        Me.btn_finalizar.TextAlign = CType(resources.GetObject("btn_finalizar.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn_finalizar.Visible = CType(resources.GetObject("btn_finalizar.Visible"), Boolean)
        '
        'btn_grabar
        '
        Me.btn_grabar.AccessibleDescription = resources.GetString("btn_grabar.AccessibleDescription")
        Me.btn_grabar.AccessibleName = resources.GetString("btn_grabar.AccessibleName")
        Me.btn_grabar.Anchor = CType(resources.GetObject("btn_grabar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_grabar.BackColor = System.Drawing.Color.White
        Me.btn_grabar.BackgroundImage = CType(resources.GetObject("btn_grabar.BackgroundImage"), System.Drawing.Image)
        Me.btn_grabar.Dock = CType(resources.GetObject("btn_grabar.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_grabar.Enabled = CType(resources.GetObject("btn_grabar.Enabled"), Boolean)
        Me.btn_grabar.FlatStyle = CType(resources.GetObject("btn_grabar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_grabar.Font = CType(resources.GetObject("btn_grabar.Font"), System.Drawing.Font)
        Me.btn_grabar.Image = CType(resources.GetObject("btn_grabar.Image"), System.Drawing.Image)
        Me.btn_grabar.ImageAlign = CType(resources.GetObject("btn_grabar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_grabar.ImageIndex = CType(resources.GetObject("btn_grabar.ImageIndex"), Integer)
        Me.btn_grabar.ImeMode = CType(resources.GetObject("btn_grabar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_grabar.Location = CType(resources.GetObject("btn_grabar.Location"), System.Drawing.Point)
        Me.btn_grabar.Name = "btn_grabar"
        Me.btn_grabar.RightToLeft = CType(resources.GetObject("btn_grabar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_grabar.Size = CType(resources.GetObject("btn_grabar.Size"), System.Drawing.Size)
        Me.btn_grabar.TabIndex = CType(resources.GetObject("btn_grabar.TabIndex"), Integer)
        Me.btn_grabar.Text = resources.GetString("btn_grabar.Text")
        Me.btn_grabar.TextAlign = CType(resources.GetObject("btn_grabar.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn_grabar.Visible = CType(resources.GetObject("btn_grabar.Visible"), Boolean)
        '
        'btn_visualizar
        '
        Me.btn_visualizar.AccessibleDescription = resources.GetString("btn_visualizar.AccessibleDescription")
        Me.btn_visualizar.AccessibleName = resources.GetString("btn_visualizar.AccessibleName")
        Me.btn_visualizar.Anchor = CType(resources.GetObject("btn_visualizar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.BackgroundImage = CType(resources.GetObject("btn_visualizar.BackgroundImage"), System.Drawing.Image)
        Me.btn_visualizar.Dock = CType(resources.GetObject("btn_visualizar.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_visualizar.Enabled = CType(resources.GetObject("btn_visualizar.Enabled"), Boolean)
        Me.btn_visualizar.FlatStyle = CType(resources.GetObject("btn_visualizar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_visualizar.Font = CType(resources.GetObject("btn_visualizar.Font"), System.Drawing.Font)
        Me.btn_visualizar.Image = CType(resources.GetObject("btn_visualizar.Image"), System.Drawing.Image)
        Me.btn_visualizar.ImageAlign = CType(resources.GetObject("btn_visualizar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_visualizar.ImageIndex = CType(resources.GetObject("btn_visualizar.ImageIndex"), Integer)
        Me.btn_visualizar.ImeMode = CType(resources.GetObject("btn_visualizar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_visualizar.Location = CType(resources.GetObject("btn_visualizar.Location"), System.Drawing.Point)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.RightToLeft = CType(resources.GetObject("btn_visualizar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_visualizar.Size = CType(resources.GetObject("btn_visualizar.Size"), System.Drawing.Size)
        Me.btn_visualizar.TabIndex = CType(resources.GetObject("btn_visualizar.TabIndex"), Integer)
        Me.btn_visualizar.Text = resources.GetString("btn_visualizar.Text")
        Me.btn_visualizar.TextAlign = CType(resources.GetObject("btn_visualizar.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn_visualizar.Visible = CType(resources.GetObject("btn_visualizar.Visible"), Boolean)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.AccessibleDescription = resources.GetString("DateTimePicker1.AccessibleDescription")
        Me.DateTimePicker1.AccessibleName = resources.GetString("DateTimePicker1.AccessibleName")
        Me.DateTimePicker1.Anchor = CType(resources.GetObject("DateTimePicker1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.BackgroundImage = CType(resources.GetObject("DateTimePicker1.BackgroundImage"), System.Drawing.Image)
        Me.DateTimePicker1.CalendarFont = CType(resources.GetObject("DateTimePicker1.CalendarFont"), System.Drawing.Font)
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker1.Dock = CType(resources.GetObject("DateTimePicker1.Dock"), System.Windows.Forms.DockStyle)
        Me.DateTimePicker1.DropDownAlign = CType(resources.GetObject("DateTimePicker1.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.DateTimePicker1.Enabled = CType(resources.GetObject("DateTimePicker1.Enabled"), Boolean)
        Me.DateTimePicker1.Font = CType(resources.GetObject("DateTimePicker1.Font"), System.Drawing.Font)
        Me.DateTimePicker1.ImeMode = CType(resources.GetObject("DateTimePicker1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DateTimePicker1.Location = CType(resources.GetObject("DateTimePicker1.Location"), System.Drawing.Point)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.RightToLeft = CType(resources.GetObject("DateTimePicker1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DateTimePicker1.Size = CType(resources.GetObject("DateTimePicker1.Size"), System.Drawing.Size)
        Me.DateTimePicker1.TabIndex = CType(resources.GetObject("DateTimePicker1.TabIndex"), Integer)
        Me.DateTimePicker1.Visible = CType(resources.GetObject("DateTimePicker1.Visible"), Boolean)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.AccessibleDescription = resources.GetString("DateTimePicker2.AccessibleDescription")
        Me.DateTimePicker2.AccessibleName = resources.GetString("DateTimePicker2.AccessibleName")
        Me.DateTimePicker2.Anchor = CType(resources.GetObject("DateTimePicker2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker2.BackgroundImage = CType(resources.GetObject("DateTimePicker2.BackgroundImage"), System.Drawing.Image)
        Me.DateTimePicker2.CalendarFont = CType(resources.GetObject("DateTimePicker2.CalendarFont"), System.Drawing.Font)
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker2.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker2.Dock = CType(resources.GetObject("DateTimePicker2.Dock"), System.Windows.Forms.DockStyle)
        Me.DateTimePicker2.DropDownAlign = CType(resources.GetObject("DateTimePicker2.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.DateTimePicker2.Enabled = CType(resources.GetObject("DateTimePicker2.Enabled"), Boolean)
        Me.DateTimePicker2.Font = CType(resources.GetObject("DateTimePicker2.Font"), System.Drawing.Font)
        Me.DateTimePicker2.ImeMode = CType(resources.GetObject("DateTimePicker2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DateTimePicker2.Location = CType(resources.GetObject("DateTimePicker2.Location"), System.Drawing.Point)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.RightToLeft = CType(resources.GetObject("DateTimePicker2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DateTimePicker2.Size = CType(resources.GetObject("DateTimePicker2.Size"), System.Drawing.Size)
        Me.DateTimePicker2.TabIndex = CType(resources.GetObject("DateTimePicker2.TabIndex"), Integer)
        Me.DateTimePicker2.Visible = CType(resources.GetObject("DateTimePicker2.Visible"), Boolean)
        '
        'lb_fecha_expedicion
        '
        Me.lb_fecha_expedicion.AccessibleDescription = resources.GetString("lb_fecha_expedicion.AccessibleDescription")
        Me.lb_fecha_expedicion.AccessibleName = resources.GetString("lb_fecha_expedicion.AccessibleName")
        Me.lb_fecha_expedicion.Anchor = CType(resources.GetObject("lb_fecha_expedicion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_fecha_expedicion.AutoSize = CType(resources.GetObject("lb_fecha_expedicion.AutoSize"), Boolean)
        Me.lb_fecha_expedicion.Dock = CType(resources.GetObject("lb_fecha_expedicion.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_fecha_expedicion.Enabled = CType(resources.GetObject("lb_fecha_expedicion.Enabled"), Boolean)
        Me.lb_fecha_expedicion.Font = CType(resources.GetObject("lb_fecha_expedicion.Font"), System.Drawing.Font)
        Me.lb_fecha_expedicion.ForeColor = System.Drawing.Color.Black
        Me.lb_fecha_expedicion.Image = CType(resources.GetObject("lb_fecha_expedicion.Image"), System.Drawing.Image)
        Me.lb_fecha_expedicion.ImageAlign = CType(resources.GetObject("lb_fecha_expedicion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_fecha_expedicion.ImageIndex = CType(resources.GetObject("lb_fecha_expedicion.ImageIndex"), Integer)
        Me.lb_fecha_expedicion.ImeMode = CType(resources.GetObject("lb_fecha_expedicion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_fecha_expedicion.Location = CType(resources.GetObject("lb_fecha_expedicion.Location"), System.Drawing.Point)
        Me.lb_fecha_expedicion.Name = "lb_fecha_expedicion"
        Me.lb_fecha_expedicion.RightToLeft = CType(resources.GetObject("lb_fecha_expedicion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_fecha_expedicion.Size = CType(resources.GetObject("lb_fecha_expedicion.Size"), System.Drawing.Size)
        Me.lb_fecha_expedicion.TabIndex = CType(resources.GetObject("lb_fecha_expedicion.TabIndex"), Integer)
        Me.lb_fecha_expedicion.Text = resources.GetString("lb_fecha_expedicion.Text")
        Me.lb_fecha_expedicion.TextAlign = CType(resources.GetObject("lb_fecha_expedicion.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_fecha_expedicion.Visible = CType(resources.GetObject("lb_fecha_expedicion.Visible"), Boolean)
        '
        'lb_fecha_finalizacion
        '
        Me.lb_fecha_finalizacion.AccessibleDescription = resources.GetString("lb_fecha_finalizacion.AccessibleDescription")
        Me.lb_fecha_finalizacion.AccessibleName = resources.GetString("lb_fecha_finalizacion.AccessibleName")
        Me.lb_fecha_finalizacion.Anchor = CType(resources.GetObject("lb_fecha_finalizacion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_fecha_finalizacion.AutoSize = CType(resources.GetObject("lb_fecha_finalizacion.AutoSize"), Boolean)
        Me.lb_fecha_finalizacion.Dock = CType(resources.GetObject("lb_fecha_finalizacion.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_fecha_finalizacion.Enabled = CType(resources.GetObject("lb_fecha_finalizacion.Enabled"), Boolean)
        Me.lb_fecha_finalizacion.Font = CType(resources.GetObject("lb_fecha_finalizacion.Font"), System.Drawing.Font)
        Me.lb_fecha_finalizacion.ForeColor = System.Drawing.Color.Black
        Me.lb_fecha_finalizacion.Image = CType(resources.GetObject("lb_fecha_finalizacion.Image"), System.Drawing.Image)
        Me.lb_fecha_finalizacion.ImageAlign = CType(resources.GetObject("lb_fecha_finalizacion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_fecha_finalizacion.ImageIndex = CType(resources.GetObject("lb_fecha_finalizacion.ImageIndex"), Integer)
        Me.lb_fecha_finalizacion.ImeMode = CType(resources.GetObject("lb_fecha_finalizacion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_fecha_finalizacion.Location = CType(resources.GetObject("lb_fecha_finalizacion.Location"), System.Drawing.Point)
        Me.lb_fecha_finalizacion.Name = "lb_fecha_finalizacion"
        Me.lb_fecha_finalizacion.RightToLeft = CType(resources.GetObject("lb_fecha_finalizacion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_fecha_finalizacion.Size = CType(resources.GetObject("lb_fecha_finalizacion.Size"), System.Drawing.Size)
        Me.lb_fecha_finalizacion.TabIndex = CType(resources.GetObject("lb_fecha_finalizacion.TabIndex"), Integer)
        Me.lb_fecha_finalizacion.Text = resources.GetString("lb_fecha_finalizacion.Text")
        Me.lb_fecha_finalizacion.TextAlign = CType(resources.GetObject("lb_fecha_finalizacion.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_fecha_finalizacion.Visible = CType(resources.GetObject("lb_fecha_finalizacion.Visible"), Boolean)
        '
        'lb_delegacion
        '
        Me.lb_delegacion.AccessibleDescription = resources.GetString("lb_delegacion.AccessibleDescription")
        Me.lb_delegacion.AccessibleName = resources.GetString("lb_delegacion.AccessibleName")
        Me.lb_delegacion.Anchor = CType(resources.GetObject("lb_delegacion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_delegacion.AutoSize = CType(resources.GetObject("lb_delegacion.AutoSize"), Boolean)
        Me.lb_delegacion.Dock = CType(resources.GetObject("lb_delegacion.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_delegacion.Enabled = CType(resources.GetObject("lb_delegacion.Enabled"), Boolean)
        Me.lb_delegacion.Font = CType(resources.GetObject("lb_delegacion.Font"), System.Drawing.Font)
        Me.lb_delegacion.ForeColor = System.Drawing.Color.Black
        Me.lb_delegacion.Image = CType(resources.GetObject("lb_delegacion.Image"), System.Drawing.Image)
        Me.lb_delegacion.ImageAlign = CType(resources.GetObject("lb_delegacion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_delegacion.ImageIndex = CType(resources.GetObject("lb_delegacion.ImageIndex"), Integer)
        Me.lb_delegacion.ImeMode = CType(resources.GetObject("lb_delegacion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_delegacion.Location = CType(resources.GetObject("lb_delegacion.Location"), System.Drawing.Point)
        Me.lb_delegacion.Name = "lb_delegacion"
        Me.lb_delegacion.RightToLeft = CType(resources.GetObject("lb_delegacion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_delegacion.Size = CType(resources.GetObject("lb_delegacion.Size"), System.Drawing.Size)
        Me.lb_delegacion.TabIndex = CType(resources.GetObject("lb_delegacion.TabIndex"), Integer)
        Me.lb_delegacion.Text = resources.GetString("lb_delegacion.Text")
        Me.lb_delegacion.TextAlign = CType(resources.GetObject("lb_delegacion.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_delegacion.Visible = CType(resources.GetObject("lb_delegacion.Visible"), Boolean)
        '
        'cb_delegacion
        '
        Me.cb_delegacion.AccessibleDescription = resources.GetString("cb_delegacion.AccessibleDescription")
        Me.cb_delegacion.AccessibleName = resources.GetString("cb_delegacion.AccessibleName")
        Me.cb_delegacion.Anchor = CType(resources.GetObject("cb_delegacion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cb_delegacion.BackgroundImage = CType(resources.GetObject("cb_delegacion.BackgroundImage"), System.Drawing.Image)
        Me.cb_delegacion.Dock = CType(resources.GetObject("cb_delegacion.Dock"), System.Windows.Forms.DockStyle)
        Me.cb_delegacion.Enabled = CType(resources.GetObject("cb_delegacion.Enabled"), Boolean)
        Me.cb_delegacion.Font = CType(resources.GetObject("cb_delegacion.Font"), System.Drawing.Font)
        Me.cb_delegacion.ImeMode = CType(resources.GetObject("cb_delegacion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cb_delegacion.IntegralHeight = CType(resources.GetObject("cb_delegacion.IntegralHeight"), Boolean)
        Me.cb_delegacion.ItemHeight = CType(resources.GetObject("cb_delegacion.ItemHeight"), Integer)
        Me.cb_delegacion.Items.AddRange(New Object() {resources.GetString("cb_delegacion.Items"), resources.GetString("cb_delegacion.Items1"), resources.GetString("cb_delegacion.Items2"), resources.GetString("cb_delegacion.Items3"), resources.GetString("cb_delegacion.Items4"), resources.GetString("cb_delegacion.Items5"), resources.GetString("cb_delegacion.Items6")})
        Me.cb_delegacion.Location = CType(resources.GetObject("cb_delegacion.Location"), System.Drawing.Point)
        Me.cb_delegacion.MaxDropDownItems = CType(resources.GetObject("cb_delegacion.MaxDropDownItems"), Integer)
        Me.cb_delegacion.MaxLength = CType(resources.GetObject("cb_delegacion.MaxLength"), Integer)
        Me.cb_delegacion.Name = "cb_delegacion"
        Me.cb_delegacion.RightToLeft = CType(resources.GetObject("cb_delegacion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cb_delegacion.Size = CType(resources.GetObject("cb_delegacion.Size"), System.Drawing.Size)
        Me.cb_delegacion.TabIndex = CType(resources.GetObject("cb_delegacion.TabIndex"), Integer)
        Me.cb_delegacion.Text = resources.GetString("cb_delegacion.Text")
        Me.cb_delegacion.Visible = CType(resources.GetObject("cb_delegacion.Visible"), Boolean)
        '
        'Label187
        '
        Me.Label187.AccessibleDescription = resources.GetString("Label187.AccessibleDescription")
        Me.Label187.AccessibleName = resources.GetString("Label187.AccessibleName")
        Me.Label187.Anchor = CType(resources.GetObject("Label187.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label187.AutoSize = CType(resources.GetObject("Label187.AutoSize"), Boolean)
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label187.Dock = CType(resources.GetObject("Label187.Dock"), System.Windows.Forms.DockStyle)
        Me.Label187.Enabled = CType(resources.GetObject("Label187.Enabled"), Boolean)
        Me.Label187.Font = CType(resources.GetObject("Label187.Font"), System.Drawing.Font)
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Image = CType(resources.GetObject("Label187.Image"), System.Drawing.Image)
        Me.Label187.ImageAlign = CType(resources.GetObject("Label187.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label187.ImageIndex = CType(resources.GetObject("Label187.ImageIndex"), Integer)
        Me.Label187.ImeMode = CType(resources.GetObject("Label187.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label187.Location = CType(resources.GetObject("Label187.Location"), System.Drawing.Point)
        Me.Label187.Name = "Label187"
        Me.Label187.RightToLeft = CType(resources.GetObject("Label187.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label187.Size = CType(resources.GetObject("Label187.Size"), System.Drawing.Size)
        Me.Label187.TabIndex = CType(resources.GetObject("Label187.TabIndex"), Integer)
        Me.Label187.Text = resources.GetString("Label187.Text")
        Me.Label187.TextAlign = CType(resources.GetObject("Label187.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label187.Visible = CType(resources.GetObject("Label187.Visible"), Boolean)
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.AccessibleDescription = resources.GetString("lb_cierra_form.AccessibleDescription")
        Me.lb_cierra_form.AccessibleName = resources.GetString("lb_cierra_form.AccessibleName")
        Me.lb_cierra_form.Anchor = CType(resources.GetObject("lb_cierra_form.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_cierra_form.AutoSize = CType(resources.GetObject("lb_cierra_form.AutoSize"), Boolean)
        Me.lb_cierra_form.Dock = CType(resources.GetObject("lb_cierra_form.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_cierra_form.Enabled = CType(resources.GetObject("lb_cierra_form.Enabled"), Boolean)
        Me.lb_cierra_form.Font = CType(resources.GetObject("lb_cierra_form.Font"), System.Drawing.Font)
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.ImageAlign = CType(resources.GetObject("lb_cierra_form.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_cierra_form.ImageIndex = CType(resources.GetObject("lb_cierra_form.ImageIndex"), Integer)
        Me.lb_cierra_form.ImeMode = CType(resources.GetObject("lb_cierra_form.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_cierra_form.Location = CType(resources.GetObject("lb_cierra_form.Location"), System.Drawing.Point)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.RightToLeft = CType(resources.GetObject("lb_cierra_form.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_cierra_form.Size = CType(resources.GetObject("lb_cierra_form.Size"), System.Drawing.Size)
        Me.lb_cierra_form.TabIndex = CType(resources.GetObject("lb_cierra_form.TabIndex"), Integer)
        Me.lb_cierra_form.Text = resources.GetString("lb_cierra_form.Text")
        Me.lb_cierra_form.TextAlign = CType(resources.GetObject("lb_cierra_form.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_cierra_form.Visible = CType(resources.GetObject("lb_cierra_form.Visible"), Boolean)
        '
        'Control_lista_axentes_constructor
        '
        Me.Control_lista_axentes_constructor.AccessibleDescription = resources.GetString("Control_lista_axentes_constructor.AccessibleDescription")
        Me.Control_lista_axentes_constructor.AccessibleName = resources.GetString("Control_lista_axentes_constructor.AccessibleName")
        Me.Control_lista_axentes_constructor.Anchor = CType(resources.GetObject("Control_lista_axentes_constructor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Control_lista_axentes_constructor.AutoScroll = CType(resources.GetObject("Control_lista_axentes_constructor.AutoScroll"), Boolean)
        Me.Control_lista_axentes_constructor.AutoScrollMargin = CType(resources.GetObject("Control_lista_axentes_constructor.AutoScrollMargin"), System.Drawing.Size)
        Me.Control_lista_axentes_constructor.AutoScrollMinSize = CType(resources.GetObject("Control_lista_axentes_constructor.AutoScrollMinSize"), System.Drawing.Size)
        Me.Control_lista_axentes_constructor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_constructor.BackgroundImage = CType(resources.GetObject("Control_lista_axentes_constructor.BackgroundImage"), System.Drawing.Image)
        Me.Control_lista_axentes_constructor.Dock = CType(resources.GetObject("Control_lista_axentes_constructor.Dock"), System.Windows.Forms.DockStyle)
        Me.Control_lista_axentes_constructor.Enabled = CType(resources.GetObject("Control_lista_axentes_constructor.Enabled"), Boolean)
        Me.Control_lista_axentes_constructor.Font = CType(resources.GetObject("Control_lista_axentes_constructor.Font"), System.Drawing.Font)
        Me.Control_lista_axentes_constructor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_constructor.ImeMode = CType(resources.GetObject("Control_lista_axentes_constructor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_constructor.Location = CType(resources.GetObject("Control_lista_axentes_constructor.Location"), System.Drawing.Point)
        Me.Control_lista_axentes_constructor.Modificado = False
        Me.Control_lista_axentes_constructor.Name = "Control_lista_axentes_constructor"
        Me.Control_lista_axentes_constructor.RightToLeft = CType(resources.GetObject("Control_lista_axentes_constructor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Control_lista_axentes_constructor.Size = CType(resources.GetObject("Control_lista_axentes_constructor.Size"), System.Drawing.Size)
        Me.Control_lista_axentes_constructor.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_constructor.TabIndex = CType(resources.GetObject("Control_lista_axentes_constructor.TabIndex"), Integer)
        Me.Control_lista_axentes_constructor.Visible = CType(resources.GetObject("Control_lista_axentes_constructor.Visible"), Boolean)
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.AccessibleDescription = resources.GetString("Control_lista_axentes_cliente.AccessibleDescription")
        Me.Control_lista_axentes_cliente.AccessibleName = resources.GetString("Control_lista_axentes_cliente.AccessibleName")
        Me.Control_lista_axentes_cliente.Anchor = CType(resources.GetObject("Control_lista_axentes_cliente.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Control_lista_axentes_cliente.AutoScroll = CType(resources.GetObject("Control_lista_axentes_cliente.AutoScroll"), Boolean)
        Me.Control_lista_axentes_cliente.AutoScrollMargin = CType(resources.GetObject("Control_lista_axentes_cliente.AutoScrollMargin"), System.Drawing.Size)
        Me.Control_lista_axentes_cliente.AutoScrollMinSize = CType(resources.GetObject("Control_lista_axentes_cliente.AutoScrollMinSize"), System.Drawing.Size)
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.BackgroundImage = CType(resources.GetObject("Control_lista_axentes_cliente.BackgroundImage"), System.Drawing.Image)
        Me.Control_lista_axentes_cliente.Dock = CType(resources.GetObject("Control_lista_axentes_cliente.Dock"), System.Windows.Forms.DockStyle)
        Me.Control_lista_axentes_cliente.Enabled = CType(resources.GetObject("Control_lista_axentes_cliente.Enabled"), Boolean)
        Me.Control_lista_axentes_cliente.Font = CType(resources.GetObject("Control_lista_axentes_cliente.Font"), System.Drawing.Font)
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_cliente.ImeMode = CType(resources.GetObject("Control_lista_axentes_cliente.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = CType(resources.GetObject("Control_lista_axentes_cliente.Location"), System.Drawing.Point)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.RightToLeft = CType(resources.GetObject("Control_lista_axentes_cliente.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Control_lista_axentes_cliente.Size = CType(resources.GetObject("Control_lista_axentes_cliente.Size"), System.Drawing.Size)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_cliente.TabIndex = CType(resources.GetObject("Control_lista_axentes_cliente.TabIndex"), Integer)
        Me.Control_lista_axentes_cliente.Visible = CType(resources.GetObject("Control_lista_axentes_cliente.Visible"), Boolean)
        '
        'Control_lista_axentes_arquitecto
        '
        Me.Control_lista_axentes_arquitecto.AccessibleDescription = resources.GetString("Control_lista_axentes_arquitecto.AccessibleDescription")
        Me.Control_lista_axentes_arquitecto.AccessibleName = resources.GetString("Control_lista_axentes_arquitecto.AccessibleName")
        Me.Control_lista_axentes_arquitecto.Anchor = CType(resources.GetObject("Control_lista_axentes_arquitecto.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Control_lista_axentes_arquitecto.AutoScroll = CType(resources.GetObject("Control_lista_axentes_arquitecto.AutoScroll"), Boolean)
        Me.Control_lista_axentes_arquitecto.AutoScrollMargin = CType(resources.GetObject("Control_lista_axentes_arquitecto.AutoScrollMargin"), System.Drawing.Size)
        Me.Control_lista_axentes_arquitecto.AutoScrollMinSize = CType(resources.GetObject("Control_lista_axentes_arquitecto.AutoScrollMinSize"), System.Drawing.Size)
        Me.Control_lista_axentes_arquitecto.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto.BackgroundImage = CType(resources.GetObject("Control_lista_axentes_arquitecto.BackgroundImage"), System.Drawing.Image)
        Me.Control_lista_axentes_arquitecto.Dock = CType(resources.GetObject("Control_lista_axentes_arquitecto.Dock"), System.Windows.Forms.DockStyle)
        Me.Control_lista_axentes_arquitecto.Enabled = CType(resources.GetObject("Control_lista_axentes_arquitecto.Enabled"), Boolean)
        Me.Control_lista_axentes_arquitecto.Font = CType(resources.GetObject("Control_lista_axentes_arquitecto.Font"), System.Drawing.Font)
        Me.Control_lista_axentes_arquitecto.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_arquitecto.ImeMode = CType(resources.GetObject("Control_lista_axentes_arquitecto.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_arquitecto.Location = CType(resources.GetObject("Control_lista_axentes_arquitecto.Location"), System.Drawing.Point)
        Me.Control_lista_axentes_arquitecto.Modificado = False
        Me.Control_lista_axentes_arquitecto.Name = "Control_lista_axentes_arquitecto"
        Me.Control_lista_axentes_arquitecto.RightToLeft = CType(resources.GetObject("Control_lista_axentes_arquitecto.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Control_lista_axentes_arquitecto.Size = CType(resources.GetObject("Control_lista_axentes_arquitecto.Size"), System.Drawing.Size)
        Me.Control_lista_axentes_arquitecto.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_arquitecto.TabIndex = CType(resources.GetObject("Control_lista_axentes_arquitecto.TabIndex"), Integer)
        Me.Control_lista_axentes_arquitecto.Visible = CType(resources.GetObject("Control_lista_axentes_arquitecto.Visible"), Boolean)
        '
        'Control_lista_axentes_arquitecto_autor
        '
        Me.Control_lista_axentes_arquitecto_autor.AccessibleDescription = resources.GetString("Control_lista_axentes_arquitecto_autor.AccessibleDescription")
        Me.Control_lista_axentes_arquitecto_autor.AccessibleName = resources.GetString("Control_lista_axentes_arquitecto_autor.AccessibleName")
        Me.Control_lista_axentes_arquitecto_autor.Anchor = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Control_lista_axentes_arquitecto_autor.AutoScroll = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.AutoScroll"), Boolean)
        Me.Control_lista_axentes_arquitecto_autor.AutoScrollMargin = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.AutoScrollMargin"), System.Drawing.Size)
        Me.Control_lista_axentes_arquitecto_autor.AutoScrollMinSize = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.AutoScrollMinSize"), System.Drawing.Size)
        Me.Control_lista_axentes_arquitecto_autor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto_autor.BackgroundImage = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.BackgroundImage"), System.Drawing.Image)
        Me.Control_lista_axentes_arquitecto_autor.Dock = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.Dock"), System.Windows.Forms.DockStyle)
        Me.Control_lista_axentes_arquitecto_autor.Enabled = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.Enabled"), Boolean)
        Me.Control_lista_axentes_arquitecto_autor.Font = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.Font"), System.Drawing.Font)
        Me.Control_lista_axentes_arquitecto_autor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_arquitecto_autor.ImeMode = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Control_lista_axentes_arquitecto_autor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_arquitecto_autor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_arquitecto_autor.Location = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.Location"), System.Drawing.Point)
        Me.Control_lista_axentes_arquitecto_autor.Modificado = False
        Me.Control_lista_axentes_arquitecto_autor.Name = "Control_lista_axentes_arquitecto_autor"
        Me.Control_lista_axentes_arquitecto_autor.RightToLeft = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Control_lista_axentes_arquitecto_autor.Size = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.Size"), System.Drawing.Size)
        Me.Control_lista_axentes_arquitecto_autor.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_arquitecto_autor.TabIndex = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.TabIndex"), Integer)
        Me.Control_lista_axentes_arquitecto_autor.Visible = CType(resources.GetObject("Control_lista_axentes_arquitecto_autor.Visible"), Boolean)
        '
        'frm_final_direcc_obra
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Controls.Add(Me.Control_lista_axentes_arquitecto_autor)
        Me.Controls.Add(Me.Control_lista_axentes_constructor)
        Me.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.cb_delegacion)
        Me.Controls.Add(Me.lb_delegacion)
        Me.Controls.Add(Me.lb_fecha_finalizacion)
        Me.Controls.Add(Me.lb_fecha_expedicion)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.WinLabel1)
        Me.Controls.Add(Me.WinLabel2)
        Me.Controls.Add(Me.WinLabel7)
        Me.Controls.Add(Me.WinLabel6)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 6
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frm_final_direcc_obra"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
