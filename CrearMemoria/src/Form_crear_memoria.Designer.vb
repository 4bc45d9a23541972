Partial Class Form_crear_memoria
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Ctrl_informacion_01 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lst_documentos_seccion As System.Windows.Forms.ListView
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents TransPanel2 As controles.TransPanel
    Friend WithEvents lbl_titulo_seccion As System.Windows.Forms.Label
    Friend WithEvents btn_Crear_proxecto As System.Windows.Forms.Button
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Columna_documentos As System.Windows.Forms.ColumnHeader
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Columna_ruta As System.Windows.Forms.ColumnHeader
    Friend WithEvents Columna_estado As System.Windows.Forms.ColumnHeader
    Friend WithEvents Columna_proxecto As System.Windows.Forms.ColumnHeader
    Friend WithEvents TransPanel1 As controles.TransPanel
    Friend WithEvents lst_seccions As System.Windows.Forms.ListView
    Friend WithEvents lb_titulo_proxecto As System.Windows.Forms.Label
    Friend WithEvents Lbl_e_p_02 As System.Windows.Forms.Label
    Friend WithEvents Ctrl_interrogacion_01 As controles.Control_interrogacion
    Friend WithEvents Lbl_p_b_e_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_p_e_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_p_b_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_a_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_a_01 As System.Windows.Forms.Label
    Friend WithEvents radio_proxecto_basico As controles.control_radio_flat
    Friend WithEvents Radio_estudo_previo As controles.control_radio_flat
    Friend WithEvents Radio_anteproxecto As controles.control_radio_flat
    Friend WithEvents radio_proxecto_execucion As controles.control_radio_flat
    Friend WithEvents radio_proxecto_basico_execucion As controles.control_radio_flat
    Friend WithEvents Lbl_e_p_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_p_b_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_p_e_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_p_b_e_01 As System.Windows.Forms.Label
    Friend WithEvents lbl_proxecto As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_crear_memoria))
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        Me.lb_titulo = New System.Windows.Forms.Label()
        Me.Groupb1 = New controles.Groupb()
        Me.Lbl_a_01 = New System.Windows.Forms.Label()
        Me.Lbl_p_b_01 = New System.Windows.Forms.Label()
        Me.Lbl_p_e_01 = New System.Windows.Forms.Label()
        Me.Lbl_p_b_e_01 = New System.Windows.Forms.Label()
        Me.Lbl_e_p_01 = New System.Windows.Forms.Label()
        Me.Radio_estudo_previo = New controles.control_radio_flat()
        Me.Radio_anteproxecto = New controles.control_radio_flat()
        Me.radio_proxecto_execucion = New controles.control_radio_flat()
        Me.radio_proxecto_basico = New controles.control_radio_flat()
        Me.radio_proxecto_basico_execucion = New controles.control_radio_flat()
        Me.Lbl_a_02 = New System.Windows.Forms.Label()
        Me.Lbl_p_b_02 = New System.Windows.Forms.Label()
        Me.Lbl_p_e_02 = New System.Windows.Forms.Label()
        Me.Lbl_p_b_e_02 = New System.Windows.Forms.Label()
        Me.Lbl_e_p_02 = New System.Windows.Forms.Label()
        Me.lbl_proxecto = New System.Windows.Forms.Label()
        Me.lst_seccions = New System.Windows.Forms.ListView()
        Me.Columna_documentos = New System.Windows.Forms.ColumnHeader()
        Me.Columna_ruta = New System.Windows.Forms.ColumnHeader()
        Me.Columna_estado = New System.Windows.Forms.ColumnHeader()
        Me.Columna_proxecto = New System.Windows.Forms.ColumnHeader()
        Me.lst_documentos_seccion = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.lbl_titulo_seccion = New System.Windows.Forms.Label()
        Me.lb_titulo_proxecto = New System.Windows.Forms.Label()
        Me.WinRoundPanel1 = New controles.PanelRedondeado()
        Me.btn_Crear_proxecto = New System.Windows.Forms.Button()
        Me.TransPanel1 = New controles.TransPanel(Me.components)
        Me.Ctrl_interrogacion_01 = New controles.Control_interrogacion()
        Me.TransPanel2 = New controles.TransPanel(Me.components)
        Me.Ctrl_informacion_01 = New System.Windows.Forms.Label()
        Me.Groupb1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.TransPanel1.SuspendLayout()
        Me.TransPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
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
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 351
        Me.lb_titulo.Text = "Crear memoria"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.Black
        Me.Groupb1.Controls.Add(Me.Lbl_a_01)
        Me.Groupb1.Controls.Add(Me.Lbl_p_b_01)
        Me.Groupb1.Controls.Add(Me.Lbl_p_e_01)
        Me.Groupb1.Controls.Add(Me.Lbl_p_b_e_01)
        Me.Groupb1.Controls.Add(Me.Lbl_e_p_01)
        Me.Groupb1.Controls.Add(Me.Radio_estudo_previo)
        Me.Groupb1.Controls.Add(Me.Radio_anteproxecto)
        Me.Groupb1.Controls.Add(Me.radio_proxecto_execucion)
        Me.Groupb1.Controls.Add(Me.radio_proxecto_basico)
        Me.Groupb1.Controls.Add(Me.radio_proxecto_basico_execucion)
        Me.Groupb1.Controls.Add(Me.Lbl_a_02)
        Me.Groupb1.Controls.Add(Me.Lbl_p_b_02)
        Me.Groupb1.Controls.Add(Me.Lbl_p_e_02)
        Me.Groupb1.Controls.Add(Me.Lbl_p_b_e_02)
        Me.Groupb1.Controls.Add(Me.Lbl_e_p_02)
        Me.Groupb1.Location = New System.Drawing.Point(7, 76)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(818, 186)
        Me.Groupb1.TabIndex = 356
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = ""
        '
        'Lbl_a_01
        '
        Me.Lbl_a_01.Image = CType(resources.GetObject("Lbl_a_01.Image"), System.Drawing.Image)
        Me.Lbl_a_01.Location = New System.Drawing.Point(324, 44)
        Me.Lbl_a_01.Name = "Lbl_a_01"
        Me.Lbl_a_01.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_a_01.TabIndex = 362
        '
        'Lbl_p_b_01
        '
        Me.Lbl_p_b_01.Image = CType(resources.GetObject("Lbl_p_b_01.Image"), System.Drawing.Image)
        Me.Lbl_p_b_01.Location = New System.Drawing.Point(324, 78)
        Me.Lbl_p_b_01.Name = "Lbl_p_b_01"
        Me.Lbl_p_b_01.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_p_b_01.TabIndex = 361
        '
        'Lbl_p_e_01
        '
        Me.Lbl_p_e_01.Image = CType(resources.GetObject("Lbl_p_e_01.Image"), System.Drawing.Image)
        Me.Lbl_p_e_01.Location = New System.Drawing.Point(324, 112)
        Me.Lbl_p_e_01.Name = "Lbl_p_e_01"
        Me.Lbl_p_e_01.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_p_e_01.TabIndex = 360
        '
        'Lbl_p_b_e_01
        '
        Me.Lbl_p_b_e_01.Image = CType(resources.GetObject("Lbl_p_b_e_01.Image"), System.Drawing.Image)
        Me.Lbl_p_b_e_01.Location = New System.Drawing.Point(324, 146)
        Me.Lbl_p_b_e_01.Name = "Lbl_p_b_e_01"
        Me.Lbl_p_b_e_01.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_p_b_e_01.TabIndex = 359
        '
        'Lbl_e_p_01
        '
        Me.Lbl_e_p_01.Image = CType(resources.GetObject("Lbl_e_p_01.Image"), System.Drawing.Image)
        Me.Lbl_e_p_01.Location = New System.Drawing.Point(324, 10)
        Me.Lbl_e_p_01.Name = "Lbl_e_p_01"
        Me.Lbl_e_p_01.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_e_p_01.TabIndex = 358
        '
        'Radio_estudo_previo
        '
        Me.Radio_estudo_previo.BackColor = System.Drawing.Color.White
        Me.Radio_estudo_previo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_estudo_previo.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_estudo_previo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_estudo_previo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_estudo_previo.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Radio_estudo_previo.Location = New System.Drawing.Point(16, 10)
        Me.Radio_estudo_previo.Name = "Radio_estudo_previo"
        Me.Radio_estudo_previo.Size = New System.Drawing.Size(318, 22)
        Me.Radio_estudo_previo.TabIndex = 357
        Me.Radio_estudo_previo.Text = "Estudio previo"
        '
        'Radio_anteproxecto
        '
        Me.Radio_anteproxecto.BackColor = System.Drawing.Color.White
        Me.Radio_anteproxecto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_anteproxecto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_anteproxecto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_anteproxecto.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_anteproxecto.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Radio_anteproxecto.Location = New System.Drawing.Point(16, 44)
        Me.Radio_anteproxecto.Name = "Radio_anteproxecto"
        Me.Radio_anteproxecto.Size = New System.Drawing.Size(318, 22)
        Me.Radio_anteproxecto.TabIndex = 356
        Me.Radio_anteproxecto.Text = "Anteproyecto"
        '
        'radio_proxecto_execucion
        '
        Me.radio_proxecto_execucion.BackColor = System.Drawing.Color.White
        Me.radio_proxecto_execucion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proxecto_execucion.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proxecto_execucion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proxecto_execucion.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_proxecto_execucion.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.radio_proxecto_execucion.Location = New System.Drawing.Point(16, 112)
        Me.radio_proxecto_execucion.Name = "radio_proxecto_execucion"
        Me.radio_proxecto_execucion.Size = New System.Drawing.Size(318, 22)
        Me.radio_proxecto_execucion.TabIndex = 354
        Me.radio_proxecto_execucion.Text = "Projecto de ejecución"
        '
        'radio_proxecto_basico
        '
        Me.radio_proxecto_basico.BackColor = System.Drawing.Color.White
        Me.radio_proxecto_basico.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proxecto_basico.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proxecto_basico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proxecto_basico.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_proxecto_basico.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.radio_proxecto_basico.Location = New System.Drawing.Point(16, 78)
        Me.radio_proxecto_basico.Name = "radio_proxecto_basico"
        Me.radio_proxecto_basico.Size = New System.Drawing.Size(318, 22)
        Me.radio_proxecto_basico.TabIndex = 353
        Me.radio_proxecto_basico.Text = "Projecto básico"
        '
        'radio_proxecto_basico_execucion
        '
        Me.radio_proxecto_basico_execucion.BackColor = System.Drawing.Color.White
        Me.radio_proxecto_basico_execucion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proxecto_basico_execucion.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proxecto_basico_execucion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proxecto_basico_execucion.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_proxecto_basico_execucion.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.radio_proxecto_basico_execucion.Location = New System.Drawing.Point(16, 146)
        Me.radio_proxecto_basico_execucion.Name = "radio_proxecto_basico_execucion"
        Me.radio_proxecto_basico_execucion.Size = New System.Drawing.Size(318, 22)
        Me.radio_proxecto_basico_execucion.TabIndex = 355
        Me.radio_proxecto_basico_execucion.Text = "Proyecto básico y de ejecución"
        '
        'Lbl_a_02
        '
        Me.Lbl_a_02.Image = CType(resources.GetObject("Lbl_a_02.Image"), System.Drawing.Image)
        Me.Lbl_a_02.Location = New System.Drawing.Point(324, 44)
        Me.Lbl_a_02.Name = "Lbl_a_02"
        Me.Lbl_a_02.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_a_02.TabIndex = 367
        '
        'Lbl_p_b_02
        '
        Me.Lbl_p_b_02.Image = CType(resources.GetObject("Lbl_p_b_02.Image"), System.Drawing.Image)
        Me.Lbl_p_b_02.Location = New System.Drawing.Point(324, 78)
        Me.Lbl_p_b_02.Name = "Lbl_p_b_02"
        Me.Lbl_p_b_02.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_p_b_02.TabIndex = 366
        '
        'Lbl_p_e_02
        '
        Me.Lbl_p_e_02.Image = CType(resources.GetObject("Lbl_p_e_02.Image"), System.Drawing.Image)
        Me.Lbl_p_e_02.Location = New System.Drawing.Point(324, 112)
        Me.Lbl_p_e_02.Name = "Lbl_p_e_02"
        Me.Lbl_p_e_02.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_p_e_02.TabIndex = 365
        '
        'Lbl_p_b_e_02
        '
        Me.Lbl_p_b_e_02.Image = CType(resources.GetObject("Lbl_p_b_e_02.Image"), System.Drawing.Image)
        Me.Lbl_p_b_e_02.Location = New System.Drawing.Point(324, 146)
        Me.Lbl_p_b_e_02.Name = "Lbl_p_b_e_02"
        Me.Lbl_p_b_e_02.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_p_b_e_02.TabIndex = 364
        '
        'Lbl_e_p_02
        '
        Me.Lbl_e_p_02.Image = CType(resources.GetObject("Lbl_e_p_02.Image"), System.Drawing.Image)
        Me.Lbl_e_p_02.Location = New System.Drawing.Point(324, 10)
        Me.Lbl_e_p_02.Name = "Lbl_e_p_02"
        Me.Lbl_e_p_02.Size = New System.Drawing.Size(84, 34)
        Me.Lbl_e_p_02.TabIndex = 363
        '
        'lbl_proxecto
        '
        Me.lbl_proxecto.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_proxecto.Location = New System.Drawing.Point(8, 46)
        Me.lbl_proxecto.Name = "lbl_proxecto"
        Me.lbl_proxecto.Size = New System.Drawing.Size(818, 28)
        Me.lbl_proxecto.TabIndex = 357
        Me.lbl_proxecto.Text = "Seleccione la memoria que quiere componer:"
        Me.lbl_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_seccions
        '
        Me.lst_seccions.AutoArrange = False
        Me.lst_seccions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst_seccions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Columna_documentos, Me.Columna_ruta, Me.Columna_estado, Me.Columna_proxecto})
        Me.lst_seccions.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_seccions.FullRowSelect = True
        Me.lst_seccions.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lst_seccions.Location = New System.Drawing.Point(0, 26)
        Me.lst_seccions.MultiSelect = False
        Me.lst_seccions.Name = "lst_seccions"
        Me.lst_seccions.Size = New System.Drawing.Size(404, 286)
        Me.lst_seccions.TabIndex = 358
        Me.lst_seccions.View = System.Windows.Forms.View.Details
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
        'lst_documentos_seccion
        '
        Me.lst_documentos_seccion.AutoArrange = False
        Me.lst_documentos_seccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst_documentos_seccion.CheckBoxes = True
        Me.lst_documentos_seccion.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lst_documentos_seccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_documentos_seccion.FullRowSelect = True
        Me.lst_documentos_seccion.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lst_documentos_seccion.Location = New System.Drawing.Point(0, 26)
        Me.lst_documentos_seccion.MultiSelect = False
        Me.lst_documentos_seccion.Name = "lst_documentos_seccion"
        Me.lst_documentos_seccion.Size = New System.Drawing.Size(404, 286)
        Me.lst_documentos_seccion.TabIndex = 359
        Me.lst_documentos_seccion.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Documentos de memorias"
        Me.ColumnHeader1.Width = 380
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Estado"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 0
        '
        'lbl_titulo_seccion
        '
        Me.lbl_titulo_seccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_titulo_seccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo_seccion.Location = New System.Drawing.Point(0, 0)
        Me.lbl_titulo_seccion.Name = "lbl_titulo_seccion"
        Me.lbl_titulo_seccion.Size = New System.Drawing.Size(404, 28)
        Me.lbl_titulo_seccion.TabIndex = 0
        Me.lbl_titulo_seccion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_titulo_proxecto
        '
        Me.lb_titulo_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_proxecto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_proxecto.Location = New System.Drawing.Point(0, 0)
        Me.lb_titulo_proxecto.Name = "lb_titulo_proxecto"
        Me.lb_titulo_proxecto.Size = New System.Drawing.Size(404, 28)
        Me.lb_titulo_proxecto.TabIndex = 360
        Me.lb_titulo_proxecto.Text = "Documentos del Estudio previo"
        Me.lb_titulo_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_Crear_proxecto)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(656, 592)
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
        Me.btn_Crear_proxecto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Crear_proxecto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Crear_proxecto.Location = New System.Drawing.Point(6, 6)
        Me.btn_Crear_proxecto.Name = "btn_Crear_proxecto"
        Me.btn_Crear_proxecto.Size = New System.Drawing.Size(152, 24)
        Me.btn_Crear_proxecto.TabIndex = 42
        Me.btn_Crear_proxecto.Text = "Crear memoria"
        '
        'TransPanel1
        '
        Me.TransPanel1.Alto_fijo = 312
        Me.TransPanel1.Ancho_fijo = 404
        Me.TransPanel1.Controls.Add(Me.Ctrl_interrogacion_01)
        Me.TransPanel1.Controls.Add(Me.lb_titulo_proxecto)
        Me.TransPanel1.Controls.Add(Me.lst_seccions)
        Me.TransPanel1.DATO10 = Nothing
        Me.TransPanel1.DATO11 = Nothing
        Me.TransPanel1.DATO11a = Nothing
        Me.TransPanel1.DATO12 = Nothing
        Me.TransPanel1.DATO3 = Nothing
        Me.TransPanel1.DATO8 = Nothing
        Me.TransPanel1.DATO9 = Nothing
        Me.TransPanel1.Location = New System.Drawing.Point(8, 268)
        Me.TransPanel1.Name = "TransPanel1"
        Me.TransPanel1.Size = New System.Drawing.Size(404, 312)
        Me.TransPanel1.TabIndex = 362
        Me.TransPanel1.Visible = False
        '
        'Ctrl_interrogacion_01
        '
        Me.Ctrl_interrogacion_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_interrogacion_01.CorDeFondo = System.Drawing.Color.White
        Me.Ctrl_interrogacion_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_interrogacion_01.Location = New System.Drawing.Point(376, 1)
        Me.Ctrl_interrogacion_01.mensaxe = ""
        Me.Ctrl_interrogacion_01.Name = "Ctrl_interrogacion_01"
        Me.Ctrl_interrogacion_01.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_interrogacion_01.TabIndex = 365
        '
        'TransPanel2
        '
        Me.TransPanel2.Alto_fijo = 312
        Me.TransPanel2.Ancho_fijo = 404
        Me.TransPanel2.Controls.Add(Me.Ctrl_informacion_01)
        Me.TransPanel2.Controls.Add(Me.lbl_titulo_seccion)
        Me.TransPanel2.Controls.Add(Me.lst_documentos_seccion)
        Me.TransPanel2.DATO10 = Nothing
        Me.TransPanel2.DATO11 = Nothing
        Me.TransPanel2.DATO11a = Nothing
        Me.TransPanel2.DATO12 = Nothing
        Me.TransPanel2.DATO3 = Nothing
        Me.TransPanel2.DATO8 = Nothing
        Me.TransPanel2.DATO9 = Nothing
        Me.TransPanel2.Location = New System.Drawing.Point(420, 268)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(404, 312)
        Me.TransPanel2.TabIndex = 363
        Me.TransPanel2.Visible = False
        '
        'Ctrl_informacion_01
        '
        Me.Ctrl_informacion_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_informacion_01.Image = CType(resources.GetObject("Ctrl_informacion_01.Image"), System.Drawing.Image)
        Me.Ctrl_informacion_01.Location = New System.Drawing.Point(376, 1)
        Me.Ctrl_informacion_01.Name = "Ctrl_informacion_01"
        Me.Ctrl_informacion_01.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_informacion_01.TabIndex = 365
        '
        'Form_crear_memoria
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.TransPanel2)
        Me.Controls.Add(Me.TransPanel1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lbl_proxecto)
        Me.Controls.Add(Me.Groupb1)
        Me.Controls.Add(Me.lb_titulo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 90
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_crear_memoria"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Groupb1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.TransPanel1.ResumeLayout(False)
        Me.TransPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
