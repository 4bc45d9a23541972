<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_memoria_visado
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_memoria_visado))
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.radio_proxecto_basico = New controles.control_radio_flat
        Me.radio_proxecto_ejecucion = New controles.control_radio_flat
        Me.radio_proxecto_basico_ejecucion = New controles.control_radio_flat
        Me.Groupb1 = New controles.Groupb
        Me.lbl_proxecto = New System.Windows.Forms.Label
        Me.lst_documentos = New System.Windows.Forms.ListView
        Me.Columna_documentos = New System.Windows.Forms.ColumnHeader
        Me.Columna_ruta = New System.Windows.Forms.ColumnHeader
        Me.Columna_estado = New System.Windows.Forms.ColumnHeader
        Me.Columna_proxecto = New System.Windows.Forms.ColumnHeader
        Me.lst_documentos_memorias = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.lbl_nombre_documento = New System.Windows.Forms.Label
        Me.lb_titulo_documentos = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_Crear_proxecto = New System.Windows.Forms.Button
        Me.Groupb1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(696, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(816, 24)
        Me.lb_titulo.TabIndex = 351
        Me.lb_titulo.Text = "Memoria para Visado digital"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'radio_proxecto_basico
        '
        Me.radio_proxecto_basico.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proxecto_basico.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proxecto_basico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proxecto_basico.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_proxecto_basico.Location = New System.Drawing.Point(16, 20)
        Me.radio_proxecto_basico.Name = "radio_proxecto_basico"
        Me.radio_proxecto_basico.Size = New System.Drawing.Size(248, 19)
        Me.radio_proxecto_basico.TabIndex = 353
        Me.radio_proxecto_basico.Text = "Proxecto básico"
        '
        'radio_proxecto_ejecucion
        '
        Me.radio_proxecto_ejecucion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proxecto_ejecucion.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proxecto_ejecucion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proxecto_ejecucion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_proxecto_ejecucion.Location = New System.Drawing.Point(16, 56)
        Me.radio_proxecto_ejecucion.Name = "radio_proxecto_ejecucion"
        Me.radio_proxecto_ejecucion.Size = New System.Drawing.Size(248, 19)
        Me.radio_proxecto_ejecucion.TabIndex = 354
        Me.radio_proxecto_ejecucion.Text = "Proxecto de execución"
        '
        'radio_proxecto_basico_ejecucion
        '
        Me.radio_proxecto_basico_ejecucion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proxecto_basico_ejecucion.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proxecto_basico_ejecucion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proxecto_basico_ejecucion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_proxecto_basico_ejecucion.Location = New System.Drawing.Point(16, 92)
        Me.radio_proxecto_basico_ejecucion.Name = "radio_proxecto_basico_ejecucion"
        Me.radio_proxecto_basico_ejecucion.Size = New System.Drawing.Size(248, 19)
        Me.radio_proxecto_basico_ejecucion.TabIndex = 355
        Me.radio_proxecto_basico_ejecucion.Text = "Proxecto básico e de execución"
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.Black
        Me.Groupb1.Controls.Add(Me.radio_proxecto_ejecucion)
        Me.Groupb1.Controls.Add(Me.radio_proxecto_basico)
        Me.Groupb1.Controls.Add(Me.radio_proxecto_basico_ejecucion)
        Me.Groupb1.Location = New System.Drawing.Point(12, 84)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(392, 180)
        Me.Groupb1.TabIndex = 356
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = ""
        '
        'lbl_proxecto
        '
        Me.lbl_proxecto.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_proxecto.Location = New System.Drawing.Point(20, 56)
        Me.lbl_proxecto.Name = "lbl_proxecto"
        Me.lbl_proxecto.Size = New System.Drawing.Size(364, 28)
        Me.lbl_proxecto.TabIndex = 357
        Me.lbl_proxecto.Text = "Seleccione o proxecto que  quere crear"
        Me.lbl_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_documentos
        '
        Me.lst_documentos.AutoArrange = False
        Me.lst_documentos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst_documentos.CheckBoxes = True
        Me.lst_documentos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Columna_documentos, Me.Columna_ruta, Me.Columna_estado, Me.Columna_proxecto})
        Me.lst_documentos.FullRowSelect = True
        Me.lst_documentos.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lst_documentos.Location = New System.Drawing.Point(12, 304)
        Me.lst_documentos.MultiSelect = False
        Me.lst_documentos.Name = "lst_documentos"
        Me.lst_documentos.Size = New System.Drawing.Size(392, 196)
        Me.lst_documentos.TabIndex = 358
        Me.lst_documentos.View = System.Windows.Forms.View.Details
        Me.lst_documentos.Visible = False
        '
        'Columna_documentos
        '
        Me.Columna_documentos.Text = "Documentos creados"
        Me.Columna_documentos.Width = 372
        '
        'Columna_ruta
        '
        Me.Columna_ruta.Text = "Ruta"
        Me.Columna_ruta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Columna_ruta.Width = 0
        '
        'Columna_estado
        '
        Me.Columna_estado.Text = "Estado"
        Me.Columna_estado.Width = 0
        '
        'Columna_proxecto
        '
        Me.Columna_proxecto.Text = "proxecto"
        Me.Columna_proxecto.Width = 0
        '
        'lst_documentos_memorias
        '
        Me.lst_documentos_memorias.AutoArrange = False
        Me.lst_documentos_memorias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst_documentos_memorias.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lst_documentos_memorias.FullRowSelect = True
        Me.lst_documentos_memorias.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lst_documentos_memorias.Location = New System.Drawing.Point(416, 304)
        Me.lst_documentos_memorias.MultiSelect = False
        Me.lst_documentos_memorias.Name = "lst_documentos_memorias"
        Me.lst_documentos_memorias.Size = New System.Drawing.Size(392, 196)
        Me.lst_documentos_memorias.TabIndex = 359
        Me.lst_documentos_memorias.View = System.Windows.Forms.View.Details
        Me.lst_documentos_memorias.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Documentos de memorias"
        Me.ColumnHeader1.Width = 390
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Estado"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 0
        '
        'lbl_nombre_documento
        '
        Me.lbl_nombre_documento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_nombre_documento.Location = New System.Drawing.Point(416, 288)
        Me.lbl_nombre_documento.Name = "lbl_nombre_documento"
        Me.lbl_nombre_documento.Size = New System.Drawing.Size(392, 20)
        Me.lbl_nombre_documento.TabIndex = 0
        Me.lbl_nombre_documento.Visible = False
        '
        'lb_titulo_documentos
        '
        Me.lb_titulo_documentos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_documentos.Location = New System.Drawing.Point(12, 288)
        Me.lb_titulo_documentos.Name = "lb_titulo_documentos"
        Me.lb_titulo_documentos.Size = New System.Drawing.Size(392, 20)
        Me.lb_titulo_documentos.TabIndex = 360
        Me.lb_titulo_documentos.Text = "Documentos de visado"
        Me.lb_titulo_documentos.Visible = False
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_Crear_proxecto)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(644, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(164, 36)
        Me.WinRoundPanel1.TabIndex = 361
        '
        'btn_Crear_proxecto
        '
        Me.btn_Crear_proxecto.BackColor = System.Drawing.Color.White
        Me.btn_Crear_proxecto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Crear_proxecto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Crear_proxecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Crear_proxecto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Crear_proxecto.Location = New System.Drawing.Point(6, 6)
        Me.btn_Crear_proxecto.Name = "btn_Crear_proxecto"
        Me.btn_Crear_proxecto.Size = New System.Drawing.Size(152, 24)
        Me.btn_Crear_proxecto.TabIndex = 42
        Me.btn_Crear_proxecto.Text = "Crear memoria"
        '
        'Form_memoria_visado
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lst_documentos_memorias)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lst_documentos)
        Me.Controls.Add(Me.lb_titulo_documentos)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lbl_proxecto)
        Me.Controls.Add(Me.Groupb1)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.lbl_nombre_documento)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 2
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_memoria_visado"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Groupb1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents radio_proxecto_basico As controles.control_radio_flat
    Friend WithEvents radio_proxecto_ejecucion As controles.control_radio_flat
    Friend WithEvents radio_proxecto_basico_ejecucion As controles.control_radio_flat
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents lbl_proxecto As System.Windows.Forms.Label
    Friend WithEvents Columna_documentos As System.Windows.Forms.ColumnHeader
    Friend WithEvents Columna_ruta As System.Windows.Forms.ColumnHeader
    Friend WithEvents lbl_nombre_documento As System.Windows.Forms.Label
    Friend WithEvents Columna_estado As System.Windows.Forms.ColumnHeader
    Friend WithEvents lst_documentos As System.Windows.Forms.ListView
    Friend WithEvents lst_documentos_memorias As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lb_titulo_documentos As System.Windows.Forms.Label
    Friend WithEvents Columna_proxecto As System.Windows.Forms.ColumnHeader
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_Crear_proxecto As System.Windows.Forms.Button

End Class
