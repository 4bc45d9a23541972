Partial Class Form_crear_otros_documentos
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

    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents lbl_proxecto As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_Crear_proxecto As System.Windows.Forms.Button
    Friend WithEvents lbl_titulo_seccion As System.Windows.Forms.Label
    Friend WithEvents TransPanel2 As controles.TransPanel
    Friend WithEvents lst_documentos_seccion As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Ctrl_informacion_01 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_crear_otros_documentos))
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lbl_proxecto = New System.Windows.Forms.Label
        Me.lbl_titulo_seccion = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_Crear_proxecto = New System.Windows.Forms.Button
        Me.TransPanel2 = New controles.TransPanel(Me.components)
        Me.Ctrl_informacion_01 = New System.Windows.Forms.Label
        Me.lst_documentos_seccion = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.WinRoundPanel1.SuspendLayout()
        Me.TransPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.lb_titulo.Text = "Componer otros documentos"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_proxecto
        '
        Me.lbl_proxecto.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_proxecto.Location = New System.Drawing.Point(8, 56)
        Me.lbl_proxecto.Name = "lbl_proxecto"
        Me.lbl_proxecto.Size = New System.Drawing.Size(610, 28)
        Me.lbl_proxecto.TabIndex = 357
        Me.lbl_proxecto.Text = "Seleccione los documentos que desee incluir:"
        Me.lbl_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_titulo_seccion
        '
        Me.lbl_titulo_seccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_titulo_seccion.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_titulo_seccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo_seccion.Location = New System.Drawing.Point(0, 0)
        Me.lbl_titulo_seccion.Name = "lbl_titulo_seccion"
        Me.lbl_titulo_seccion.Size = New System.Drawing.Size(814, 28)
        Me.lbl_titulo_seccion.TabIndex = 0
        Me.lbl_titulo_seccion.Text = "Otros documentos"
        Me.lbl_titulo_seccion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btn_Crear_proxecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Crear_proxecto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Crear_proxecto.Location = New System.Drawing.Point(6, 6)
        Me.btn_Crear_proxecto.Name = "btn_Crear_proxecto"
        Me.btn_Crear_proxecto.Size = New System.Drawing.Size(152, 24)
        Me.btn_Crear_proxecto.TabIndex = 42
        Me.btn_Crear_proxecto.Text = "Crear Documento"
        '
        'TransPanel2
        '
        Me.TransPanel2.Alto_fijo = 478
        Me.TransPanel2.Ancho_fijo = 814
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
        Me.TransPanel2.Location = New System.Drawing.Point(8, 100)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(814, 478)
        Me.TransPanel2.TabIndex = 363
        '
        'Ctrl_informacion_01
        '
        Me.Ctrl_informacion_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_informacion_01.Image = CType(resources.GetObject("Ctrl_informacion_01.Image"), System.Drawing.Image)
        Me.Ctrl_informacion_01.Location = New System.Drawing.Point(784, 1)
        Me.Ctrl_informacion_01.Name = "Ctrl_informacion_01"
        Me.Ctrl_informacion_01.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_informacion_01.TabIndex = 364
        '
        'lst_documentos_seccion
        '
        Me.lst_documentos_seccion.AutoArrange = False
        Me.lst_documentos_seccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lst_documentos_seccion.CheckBoxes = True
        Me.lst_documentos_seccion.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lst_documentos_seccion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_documentos_seccion.FullRowSelect = True
        Me.lst_documentos_seccion.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lst_documentos_seccion.Location = New System.Drawing.Point(0, 26)
        Me.lst_documentos_seccion.MultiSelect = False
        Me.lst_documentos_seccion.Name = "lst_documentos_seccion"
        Me.lst_documentos_seccion.Size = New System.Drawing.Size(814, 452)
        Me.lst_documentos_seccion.TabIndex = 360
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
        'Form_crear_otros_documentos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.TransPanel2)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lbl_proxecto)
        Me.Controls.Add(Me.lb_titulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 902
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_crear_otros_documentos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.TransPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
