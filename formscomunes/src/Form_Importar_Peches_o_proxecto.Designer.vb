Partial Class Form_Importar_Peches_o_proxecto
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    Friend WithEvents WinRoundPanel2 As controles.PanelRedondeado
    Friend WithEvents btn_actualizar As System.Windows.Forms.Button
    Friend WithEvents btn_engadir As System.Windows.Forms.Button
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents clm_Nome As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader29 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As System.Windows.Forms.ColumnHeader
    Friend WithEvents clm_grosor As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader31 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader34 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader35 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader36 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnl_datos_materiais_proxecto_out As System.Windows.Forms.Panel
    Friend WithEvents pct_imaxe_proxecto_out As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_datos_materiais_proxecto_in As System.Windows.Forms.Panel
    Friend WithEvents pct_imaxe_proxecto_in As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_tapar_datos_proxecto_out As System.Windows.Forms.Panel
    Friend WithEvents pnl_tapar_datos_proxecto_in As System.Windows.Forms.Panel
    Friend WithEvents btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents btn_Cancelar As System.Windows.Forms.Button
    Friend WithEvents lbl_peches_proxecto_out As System.Windows.Forms.Label
    Friend WithEvents lbl_peches_proxecto_in As System.Windows.Forms.Label
    Friend WithEvents lbl_datos_materiais_proxecto_out As System.Windows.Forms.Label
    Friend WithEvents lbl_datos_materiais_proxecto_in As System.Windows.Forms.Label
    Friend WithEvents lst_materiais_peche_proxecto_out As System.Windows.Forms.ListView
    Friend WithEvents lst_materiais_peche_proxecto_in As System.Windows.Forms.ListView
    Friend WithEvents lst_peches_proxecto_out As System.Windows.Forms.ListView
    Friend WithEvents lst_peches_proxecto_in As System.Windows.Forms.ListView
    Friend WithEvents lklbl_ver_imaxe_peche_proxecto_out As System.Windows.Forms.LinkLabel
    Friend WithEvents lklbl_ver_materiais_peche_proxecto_out As System.Windows.Forms.LinkLabel
    Friend WithEvents lklbl_ver_imaxe_peche_proxecto_in As System.Windows.Forms.LinkLabel
    Friend WithEvents lklbl_ver_materiais_peche_proxecto_in As System.Windows.Forms.LinkLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Importar_Peches_o_proxecto))
        Me.WinRoundPanel2 = New controles.PanelRedondeado
        Me.btn_Aceptar = New System.Windows.Forms.Button
        Me.btn_Cancelar = New System.Windows.Forms.Button
        Me.btn_engadir = New System.Windows.Forms.Button
        Me.btn_actualizar = New System.Windows.Forms.Button
        Me.lbl_peches_proxecto_out = New System.Windows.Forms.Label
        Me.lbl_peches_proxecto_in = New System.Windows.Forms.Label
        Me.lbl_datos_materiais_proxecto_out = New System.Windows.Forms.Label
        Me.lbl_datos_materiais_proxecto_in = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.lst_materiais_peche_proxecto_out = New System.Windows.Forms.ListView
        Me.clm_Nome = New System.Windows.Forms.ColumnHeader
        Me.clm_grosor = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader26 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader
        Me.lst_materiais_peche_proxecto_in = New System.Windows.Forms.ListView
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader34 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader35 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader36 = New System.Windows.Forms.ColumnHeader
        Me.lst_peches_proxecto_out = New System.Windows.Forms.ListView
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader27 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader28 = New System.Windows.Forms.ColumnHeader
        Me.lst_peches_proxecto_in = New System.Windows.Forms.ListView
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader
        Me.lklbl_ver_materiais_peche_proxecto_out = New System.Windows.Forms.LinkLabel
        Me.lklbl_ver_imaxe_peche_proxecto_out = New System.Windows.Forms.LinkLabel
        Me.pnl_datos_materiais_proxecto_out = New System.Windows.Forms.Panel
        Me.pct_imaxe_proxecto_out = New System.Windows.Forms.PictureBox
        Me.pnl_datos_materiais_proxecto_in = New System.Windows.Forms.Panel
        Me.lklbl_ver_imaxe_peche_proxecto_in = New System.Windows.Forms.LinkLabel
        Me.lklbl_ver_materiais_peche_proxecto_in = New System.Windows.Forms.LinkLabel
        Me.pct_imaxe_proxecto_in = New System.Windows.Forms.PictureBox
        Me.pnl_tapar_datos_proxecto_out = New System.Windows.Forms.Panel
        Me.pnl_tapar_datos_proxecto_in = New System.Windows.Forms.Panel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WinRoundPanel2.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.pnl_datos_materiais_proxecto_out.SuspendLayout()
        Me.pnl_datos_materiais_proxecto_in.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinRoundPanel2
        '
        Me.WinRoundPanel2.AllowDrop = True
        Me.WinRoundPanel2.AnchoBorde = 1
        Me.WinRoundPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinRoundPanel2.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel2.Controls.Add(Me.btn_Aceptar)
        Me.WinRoundPanel2.Controls.Add(Me.btn_Cancelar)
        Me.WinRoundPanel2.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel2.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel2.Location = New System.Drawing.Point(520, 480)
        Me.WinRoundPanel2.Name = "WinRoundPanel2"
        Me.WinRoundPanel2.RadioOO = 4
        Me.WinRoundPanel2.RadioOY = 4
        Me.WinRoundPanel2.RadioXO = 4
        Me.WinRoundPanel2.RadioXY = 4
        Me.WinRoundPanel2.Size = New System.Drawing.Size(264, 40)
        Me.WinRoundPanel2.TabIndex = 136
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.BackColor = System.Drawing.Color.White
        Me.btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Aceptar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btn_Aceptar.Location = New System.Drawing.Point(16, 8)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(112, 24)
        Me.btn_Aceptar.TabIndex = 24
        Me.btn_Aceptar.Text = "Aceptar"
        '
        'btn_Cancelar
        '
        Me.btn_Cancelar.BackColor = System.Drawing.Color.White
        Me.btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancelar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btn_Cancelar.Location = New System.Drawing.Point(136, 8)
        Me.btn_Cancelar.Name = "btn_Cancelar"
        Me.btn_Cancelar.Size = New System.Drawing.Size(112, 24)
        Me.btn_Cancelar.TabIndex = 25
        Me.btn_Cancelar.Text = "Cancelar"
        '
        'btn_engadir
        '
        Me.btn_engadir.BackColor = System.Drawing.Color.White
        Me.btn_engadir.Enabled = False
        Me.btn_engadir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_engadir.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_engadir.Location = New System.Drawing.Point(8, 16)
        Me.btn_engadir.Name = "btn_engadir"
        Me.btn_engadir.Size = New System.Drawing.Size(116, 24)
        Me.btn_engadir.TabIndex = 139
        Me.btn_engadir.Text = "Añadir >>>"
        '
        'btn_actualizar
        '
        Me.btn_actualizar.BackColor = System.Drawing.Color.White
        Me.btn_actualizar.Enabled = False
        Me.btn_actualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_actualizar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_actualizar.Location = New System.Drawing.Point(8, 60)
        Me.btn_actualizar.Name = "btn_actualizar"
        Me.btn_actualizar.Size = New System.Drawing.Size(116, 24)
        Me.btn_actualizar.TabIndex = 140
        Me.btn_actualizar.Text = "Substituir >>>"
        '
        'lbl_peches_proxecto_out
        '
        Me.lbl_peches_proxecto_out.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_peches_proxecto_out.Location = New System.Drawing.Point(16, 8)
        Me.lbl_peches_proxecto_out.Name = "lbl_peches_proxecto_out"
        Me.lbl_peches_proxecto_out.Size = New System.Drawing.Size(300, 48)
        Me.lbl_peches_proxecto_out.TabIndex = 142
        Me.lbl_peches_proxecto_out.Text = "Cerramientos de la obra"
        Me.lbl_peches_proxecto_out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_peches_proxecto_in
        '
        Me.lbl_peches_proxecto_in.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_peches_proxecto_in.Location = New System.Drawing.Point(480, 8)
        Me.lbl_peches_proxecto_in.Name = "lbl_peches_proxecto_in"
        Me.lbl_peches_proxecto_in.Size = New System.Drawing.Size(300, 48)
        Me.lbl_peches_proxecto_in.TabIndex = 143
        Me.lbl_peches_proxecto_in.Text = "Cerramientos de la obra"
        Me.lbl_peches_proxecto_in.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_datos_materiais_proxecto_out
        '
        Me.lbl_datos_materiais_proxecto_out.Enabled = False
        Me.lbl_datos_materiais_proxecto_out.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_datos_materiais_proxecto_out.Location = New System.Drawing.Point(8, 8)
        Me.lbl_datos_materiais_proxecto_out.Name = "lbl_datos_materiais_proxecto_out"
        Me.lbl_datos_materiais_proxecto_out.Size = New System.Drawing.Size(360, 24)
        Me.lbl_datos_materiais_proxecto_out.TabIndex = 145
        Me.lbl_datos_materiais_proxecto_out.Text = "Materiales del cerramiento seleccionado"
        Me.lbl_datos_materiais_proxecto_out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_datos_materiais_proxecto_in
        '
        Me.lbl_datos_materiais_proxecto_in.Enabled = False
        Me.lbl_datos_materiais_proxecto_in.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_datos_materiais_proxecto_in.Location = New System.Drawing.Point(8, 8)
        Me.lbl_datos_materiais_proxecto_in.Name = "lbl_datos_materiais_proxecto_in"
        Me.lbl_datos_materiais_proxecto_in.Size = New System.Drawing.Size(360, 24)
        Me.lbl_datos_materiais_proxecto_in.TabIndex = 146
        Me.lbl_datos_materiais_proxecto_in.Text = "Materiales del cerramiento seleccionado"
        Me.lbl_datos_materiais_proxecto_in.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_actualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_engadir)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(332, 88)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(132, 100)
        Me.WinRoundPanel1.TabIndex = 149
        '
        'lst_materiais_peche_proxecto_out
        '
        Me.lst_materiais_peche_proxecto_out.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst_materiais_peche_proxecto_out.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clm_Nome, Me.clm_grosor, Me.ColumnHeader26, Me.ColumnHeader31, Me.ColumnHeader32})
        Me.lst_materiais_peche_proxecto_out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_materiais_peche_proxecto_out.Location = New System.Drawing.Point(8, 40)
        Me.lst_materiais_peche_proxecto_out.MultiSelect = False
        Me.lst_materiais_peche_proxecto_out.Name = "lst_materiais_peche_proxecto_out"
        Me.lst_materiais_peche_proxecto_out.Size = New System.Drawing.Size(360, 150)
        Me.lst_materiais_peche_proxecto_out.TabIndex = 150
        Me.lst_materiais_peche_proxecto_out.View = System.Windows.Forms.View.Details
        '
        'clm_Nome
        '
        Me.clm_Nome.Text = "Nombre"
        Me.clm_Nome.Width = 70
        '
        'clm_grosor
        '
        Me.clm_grosor.Text = "Grosor"
        Me.clm_grosor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.clm_grosor.Width = 75
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "Tipo Material"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader26.Width = 92
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "Conductividad"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader31.Width = 103
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "Resistividad"
        Me.ColumnHeader32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lst_materiais_peche_proxecto_in
        '
        Me.lst_materiais_peche_proxecto_in.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst_materiais_peche_proxecto_in.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader23, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36})
        Me.lst_materiais_peche_proxecto_in.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_materiais_peche_proxecto_in.Location = New System.Drawing.Point(8, 40)
        Me.lst_materiais_peche_proxecto_in.MultiSelect = False
        Me.lst_materiais_peche_proxecto_in.Name = "lst_materiais_peche_proxecto_in"
        Me.lst_materiais_peche_proxecto_in.Size = New System.Drawing.Size(360, 150)
        Me.lst_materiais_peche_proxecto_in.TabIndex = 151
        Me.lst_materiais_peche_proxecto_in.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "Nombre"
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "Grosor"
        Me.ColumnHeader33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "Tipo Material"
        Me.ColumnHeader34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "Conductividad"
        Me.ColumnHeader35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "Resistividad"
        Me.ColumnHeader36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lst_peches_proxecto_out
        '
        Me.lst_peches_proxecto_out.AutoArrange = False
        Me.lst_peches_proxecto_out.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst_peches_proxecto_out.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader27, Me.ColumnHeader28})
        Me.lst_peches_proxecto_out.FullRowSelect = True
        Me.lst_peches_proxecto_out.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lst_peches_proxecto_out.HideSelection = False
        Me.lst_peches_proxecto_out.Location = New System.Drawing.Point(16, 64)
        Me.lst_peches_proxecto_out.MultiSelect = False
        Me.lst_peches_proxecto_out.Name = "lst_peches_proxecto_out"
        Me.lst_peches_proxecto_out.Size = New System.Drawing.Size(300, 160)
        Me.lst_peches_proxecto_out.TabIndex = 152
        Me.lst_peches_proxecto_out.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "Nombre"
        Me.ColumnHeader21.Width = 146
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "Kc"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader22.Width = 96
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "He"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "Hi"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lst_peches_proxecto_in
        '
        Me.lst_peches_proxecto_in.AutoArrange = False
        Me.lst_peches_proxecto_in.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst_peches_proxecto_in.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader29, Me.ColumnHeader30})
        Me.lst_peches_proxecto_in.FullRowSelect = True
        Me.lst_peches_proxecto_in.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lst_peches_proxecto_in.HideSelection = False
        Me.lst_peches_proxecto_in.Location = New System.Drawing.Point(480, 64)
        Me.lst_peches_proxecto_in.Name = "lst_peches_proxecto_in"
        Me.lst_peches_proxecto_in.Size = New System.Drawing.Size(300, 160)
        Me.lst_peches_proxecto_in.TabIndex = 153
        Me.lst_peches_proxecto_in.TabStop = False
        Me.lst_peches_proxecto_in.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "Nombre"
        Me.ColumnHeader24.Width = 122
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "Kc"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 101
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "He"
        Me.ColumnHeader29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "Hi"
        Me.ColumnHeader30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lklbl_ver_materiais_peche_proxecto_out
        '
        Me.lklbl_ver_materiais_peche_proxecto_out.Location = New System.Drawing.Point(16, 448)
        Me.lklbl_ver_materiais_peche_proxecto_out.Name = "lklbl_ver_materiais_peche_proxecto_out"
        Me.lklbl_ver_materiais_peche_proxecto_out.Size = New System.Drawing.Size(144, 16)
        Me.lklbl_ver_materiais_peche_proxecto_out.TabIndex = 154
        Me.lklbl_ver_materiais_peche_proxecto_out.TabStop = True
        Me.lklbl_ver_materiais_peche_proxecto_out.Text = "Ver materiales"
        '
        'lklbl_ver_imaxe_peche_proxecto_out
        '
        Me.lklbl_ver_imaxe_peche_proxecto_out.Location = New System.Drawing.Point(160, 448)
        Me.lklbl_ver_imaxe_peche_proxecto_out.Name = "lklbl_ver_imaxe_peche_proxecto_out"
        Me.lklbl_ver_imaxe_peche_proxecto_out.Size = New System.Drawing.Size(208, 16)
        Me.lklbl_ver_imaxe_peche_proxecto_out.TabIndex = 155
        Me.lklbl_ver_imaxe_peche_proxecto_out.TabStop = True
        Me.lklbl_ver_imaxe_peche_proxecto_out.Text = "Ver imagen del cerramiento"
        '
        'pnl_datos_materiais_proxecto_out
        '
        Me.pnl_datos_materiais_proxecto_out.Controls.Add(Me.lst_materiais_peche_proxecto_out)
        Me.pnl_datos_materiais_proxecto_out.Controls.Add(Me.lbl_datos_materiais_proxecto_out)
        Me.pnl_datos_materiais_proxecto_out.Location = New System.Drawing.Point(0, 240)
        Me.pnl_datos_materiais_proxecto_out.Name = "pnl_datos_materiais_proxecto_out"
        Me.pnl_datos_materiais_proxecto_out.Size = New System.Drawing.Size(380, 200)
        Me.pnl_datos_materiais_proxecto_out.TabIndex = 156
        '
        'pct_imaxe_proxecto_out
        '
        Me.pct_imaxe_proxecto_out.Location = New System.Drawing.Point(4, 240)
        Me.pct_imaxe_proxecto_out.Name = "pct_imaxe_proxecto_out"
        Me.pct_imaxe_proxecto_out.Size = New System.Drawing.Size(370, 200)
        Me.pct_imaxe_proxecto_out.TabIndex = 157
        Me.pct_imaxe_proxecto_out.TabStop = False
        '
        'pnl_datos_materiais_proxecto_in
        '
        Me.pnl_datos_materiais_proxecto_in.Controls.Add(Me.lst_materiais_peche_proxecto_in)
        Me.pnl_datos_materiais_proxecto_in.Controls.Add(Me.lbl_datos_materiais_proxecto_in)
        Me.pnl_datos_materiais_proxecto_in.Location = New System.Drawing.Point(420, 240)
        Me.pnl_datos_materiais_proxecto_in.Name = "pnl_datos_materiais_proxecto_in"
        Me.pnl_datos_materiais_proxecto_in.Size = New System.Drawing.Size(380, 200)
        Me.pnl_datos_materiais_proxecto_in.TabIndex = 158
        '
        'lklbl_ver_imaxe_peche_proxecto_in
        '
        Me.lklbl_ver_imaxe_peche_proxecto_in.Location = New System.Drawing.Point(584, 448)
        Me.lklbl_ver_imaxe_peche_proxecto_in.Name = "lklbl_ver_imaxe_peche_proxecto_in"
        Me.lklbl_ver_imaxe_peche_proxecto_in.Size = New System.Drawing.Size(208, 16)
        Me.lklbl_ver_imaxe_peche_proxecto_in.TabIndex = 160
        Me.lklbl_ver_imaxe_peche_proxecto_in.TabStop = True
        Me.lklbl_ver_imaxe_peche_proxecto_in.Text = "Ver imagen del cerramiento"
        '
        'lklbl_ver_materiais_peche_proxecto_in
        '
        Me.lklbl_ver_materiais_peche_proxecto_in.Location = New System.Drawing.Point(440, 448)
        Me.lklbl_ver_materiais_peche_proxecto_in.Name = "lklbl_ver_materiais_peche_proxecto_in"
        Me.lklbl_ver_materiais_peche_proxecto_in.Size = New System.Drawing.Size(136, 16)
        Me.lklbl_ver_materiais_peche_proxecto_in.TabIndex = 159
        Me.lklbl_ver_materiais_peche_proxecto_in.TabStop = True
        Me.lklbl_ver_materiais_peche_proxecto_in.Text = "Ver materiales"
        '
        'pct_imaxe_proxecto_in
        '
        Me.pct_imaxe_proxecto_in.Location = New System.Drawing.Point(420, 240)
        Me.pct_imaxe_proxecto_in.Name = "pct_imaxe_proxecto_in"
        Me.pct_imaxe_proxecto_in.Size = New System.Drawing.Size(370, 200)
        Me.pct_imaxe_proxecto_in.TabIndex = 161
        Me.pct_imaxe_proxecto_in.TabStop = False
        '
        'pnl_tapar_datos_proxecto_out
        '
        Me.pnl_tapar_datos_proxecto_out.Location = New System.Drawing.Point(0, 232)
        Me.pnl_tapar_datos_proxecto_out.Name = "pnl_tapar_datos_proxecto_out"
        Me.pnl_tapar_datos_proxecto_out.Size = New System.Drawing.Size(384, 240)
        Me.pnl_tapar_datos_proxecto_out.TabIndex = 162
        '
        'pnl_tapar_datos_proxecto_in
        '
        Me.pnl_tapar_datos_proxecto_in.Location = New System.Drawing.Point(408, 232)
        Me.pnl_tapar_datos_proxecto_in.Name = "pnl_tapar_datos_proxecto_in"
        Me.pnl_tapar_datos_proxecto_in.Size = New System.Drawing.Size(384, 240)
        Me.pnl_tapar_datos_proxecto_in.TabIndex = 163
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 25
        '
        'Form_Importar_Peches_o_proxecto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(794, 522)
        Me.Controls.Add(Me.lklbl_ver_imaxe_peche_proxecto_in)
        Me.Controls.Add(Me.lklbl_ver_materiais_peche_proxecto_in)
        Me.Controls.Add(Me.lklbl_ver_imaxe_peche_proxecto_out)
        Me.Controls.Add(Me.lklbl_ver_materiais_peche_proxecto_out)
        Me.Controls.Add(Me.lst_peches_proxecto_in)
        Me.Controls.Add(Me.lst_peches_proxecto_out)
        Me.Controls.Add(Me.lbl_peches_proxecto_in)
        Me.Controls.Add(Me.lbl_peches_proxecto_out)
        Me.Controls.Add(Me.WinRoundPanel2)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.pnl_datos_materiais_proxecto_in)
        Me.Controls.Add(Me.pnl_tapar_datos_proxecto_in)
        Me.Controls.Add(Me.pnl_datos_materiais_proxecto_out)
        Me.Controls.Add(Me.pct_imaxe_proxecto_out)
        Me.Controls.Add(Me.pct_imaxe_proxecto_in)
        Me.Controls.Add(Me.pnl_tapar_datos_proxecto_out)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 86)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 554)
        Me.Name = "Form_Importar_Peches_o_proxecto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importar cerramientos del proyecto"
        Me.WinRoundPanel2.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.pnl_datos_materiais_proxecto_out.ResumeLayout(False)
        Me.pnl_datos_materiais_proxecto_in.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
