Partial Class Control_cond_extraccion_mec_HS3
    Inherits System.Windows.Forms.UserControl

    'UserControl1 reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer


    Friend WithEvents Control_advertencia_1 As controles.control_advertencia
    Friend WithEvents TransPanel_02 As controles.TransPanel
    Friend WithEvents Lbl_nome_zona_de_risco_especial As System.Windows.Forms.Label
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_01 As System.Windows.Forms.TextBox
    Friend WithEvents ccf_03 As controles.control_combo_flat
    Friend WithEvents Lkl_06 As System.Windows.Forms.LinkLabel
    Friend WithEvents pnl_principal As System.Windows.Forms.Panel
    Friend WithEvents Txt_05 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_02 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_03 As System.Windows.Forms.TextBox
    Friend WithEvents Lkl_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_04 As System.Windows.Forms.LinkLabel

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_cond_extraccion_mec_HS3))
        Me.Lbl_nome_zona_de_risco_especial = New System.Windows.Forms.Label
        Me.pnl_principal = New System.Windows.Forms.Panel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_1 = New controles.control_advertencia
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.TransPanel_02 = New controles.TransPanel(Me.components)
        Me.Lkl_04 = New System.Windows.Forms.LinkLabel
        Me.Txt_03 = New System.Windows.Forms.TextBox
        Me.Txt_05 = New System.Windows.Forms.TextBox
        Me.Txt_02 = New System.Windows.Forms.TextBox
        Me.Txt_01 = New System.Windows.Forms.TextBox
        Me.ccf_03 = New controles.control_combo_flat
        Me.Lkl_06 = New System.Windows.Forms.LinkLabel
        Me.Lkl_01 = New System.Windows.Forms.LinkLabel
        Me.Lkl_03 = New System.Windows.Forms.LinkLabel
        Me.Lkl_02 = New System.Windows.Forms.LinkLabel
        Me.Panel_01.SuspendLayout()
        Me.TransPanel_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_nome_zona_de_risco_especial
        '
        Me.Lbl_nome_zona_de_risco_especial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nome_zona_de_risco_especial.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_nome_zona_de_risco_especial.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nome_zona_de_risco_especial.ForeColor = System.Drawing.Color.Black
        Me.Lbl_nome_zona_de_risco_especial.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_nome_zona_de_risco_especial.Name = "Lbl_nome_zona_de_risco_especial"
        Me.Lbl_nome_zona_de_risco_especial.Size = New System.Drawing.Size(336, 30)
        Me.Lbl_nome_zona_de_risco_especial.TabIndex = 0
        Me.Lbl_nome_zona_de_risco_especial.Text = "Nombre del tramo"
        Me.Lbl_nome_zona_de_risco_especial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_principal
        '
        Me.pnl_principal.AutoScroll = True
        Me.pnl_principal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_principal.Location = New System.Drawing.Point(0, 35)
        Me.pnl_principal.Name = "pnl_principal"
        Me.pnl_principal.Size = New System.Drawing.Size(336, 338)
        Me.pnl_principal.TabIndex = 2
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(252, 380)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(80, 16)
        Me.Lkl_Eliminar.TabIndex = 82
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(162, 380)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_Engadir.TabIndex = 81
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir "
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Control_advertencia_1
        '
        Me.Control_advertencia_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_1.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_1.Location = New System.Drawing.Point(398, 200)
        Me.Control_advertencia_1.mensaxe = "ADVERTENCIA: ""La sección nominal mínima tiene que ser superior a la sección nomi" & _
            "nal minima según el DB HS3""."
        Me.Control_advertencia_1.Name = "Control_advertencia_1"
        Me.Control_advertencia_1.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_1.TabIndex = 98
        Me.Control_advertencia_1.Visible = False
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Lkl_Engadir)
        Me.Panel_01.Controls.Add(Me.Lbl_nome_zona_de_risco_especial)
        Me.Panel_01.Controls.Add(Me.pnl_principal)
        Me.Panel_01.Controls.Add(Me.Lkl_Eliminar)
        Me.Panel_01.Location = New System.Drawing.Point(2, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(336, 402)
        Me.Panel_01.TabIndex = 99
        '
        'TransPanel_02
        '
        Me.TransPanel_02.Alto_fijo = 234
        Me.TransPanel_02.Ancho_fijo = 424
        Me.TransPanel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel_02.Controls.Add(Me.Lkl_04)
        Me.TransPanel_02.Controls.Add(Me.Txt_03)
        Me.TransPanel_02.Controls.Add(Me.Txt_05)
        Me.TransPanel_02.Controls.Add(Me.Txt_02)
        Me.TransPanel_02.Controls.Add(Me.Txt_01)
        Me.TransPanel_02.Controls.Add(Me.ccf_03)
        Me.TransPanel_02.Controls.Add(Me.Lkl_06)
        Me.TransPanel_02.Controls.Add(Me.Lkl_01)
        Me.TransPanel_02.Controls.Add(Me.Lkl_03)
        Me.TransPanel_02.Controls.Add(Me.Lkl_02)
        Me.TransPanel_02.Controls.Add(Me.Control_advertencia_1)
        Me.TransPanel_02.DATO10 = Nothing
        Me.TransPanel_02.DATO11 = Nothing
        Me.TransPanel_02.DATO11a = Nothing
        Me.TransPanel_02.DATO12 = Nothing
        Me.TransPanel_02.DATO3 = Nothing
        Me.TransPanel_02.DATO8 = Nothing
        Me.TransPanel_02.DATO9 = Nothing
        Me.TransPanel_02.Location = New System.Drawing.Point(360, 0)
        Me.TransPanel_02.Name = "TransPanel_02"
        Me.TransPanel_02.Size = New System.Drawing.Size(424, 234)
        Me.TransPanel_02.TabIndex = 100
        Me.TransPanel_02.Visible = False
        '
        'Lkl_04
        '
        Me.Lkl_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_04.LinkArea = New System.Windows.Forms.LinkArea(0, 60)
        Me.Lkl_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_04.Location = New System.Drawing.Point(-1, -1)
        Me.Lkl_04.Name = "Lkl_04"
        Me.Lkl_04.Size = New System.Drawing.Size(424, 30)
        Me.Lkl_04.TabIndex = 347
        Me.Lkl_04.TabStop = True
        Me.Lkl_04.Text = "Cálculo de Conductos de extracción para ventilación mecánica"
        Me.Lkl_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_03
        '
        Me.Txt_03.AutoSize = False
        Me.Txt_03.BackColor = System.Drawing.Color.White
        Me.Txt_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_03.Location = New System.Drawing.Point(198, 201)
        Me.Txt_03.Name = "Txt_03"
        Me.Txt_03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_03.Size = New System.Drawing.Size(198, 20)
        Me.Txt_03.TabIndex = 113
        Me.Txt_03.Text = ""
        Me.Txt_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_05
        '
        Me.Txt_05.BackColor = System.Drawing.Color.White
        Me.Txt_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_05.Location = New System.Drawing.Point(952, 334)
        Me.Txt_05.Name = "Txt_05"
        Me.Txt_05.Size = New System.Drawing.Size(124, 22)
        Me.Txt_05.TabIndex = 112
        Me.Txt_05.Text = ""
        '
        'Txt_02
        '
        Me.Txt_02.AutoSize = False
        Me.Txt_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_02.Location = New System.Drawing.Point(198, 157)
        Me.Txt_02.Name = "Txt_02"
        Me.Txt_02.ReadOnly = True
        Me.Txt_02.Size = New System.Drawing.Size(198, 20)
        Me.Txt_02.TabIndex = 110
        Me.Txt_02.Text = ""
        Me.Txt_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_01
        '
        Me.Txt_01.AutoSize = False
        Me.Txt_01.BackColor = System.Drawing.Color.White
        Me.Txt_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_01.Location = New System.Drawing.Point(198, 51)
        Me.Txt_01.Name = "Txt_01"
        Me.Txt_01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_01.Size = New System.Drawing.Size(198, 20)
        Me.Txt_01.TabIndex = 104
        Me.Txt_01.Text = ""
        Me.Txt_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ccf_03
        '
        Me.ccf_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_03.DropDownWidth = 200
        Me.ccf_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_03.ItemHeight = 14
        Me.ccf_03.Items.AddRange(New Object() {"Contiguos a un local habitable", "En cubierta"})
        Me.ccf_03.Location = New System.Drawing.Point(198, 88)
        Me.ccf_03.MaxDropDownItems = 12
        Me.ccf_03.Name = "ccf_03"
        Me.ccf_03.Size = New System.Drawing.Size(198, 22)
        Me.ccf_03.TabIndex = 100
        '
        'Lkl_06
        '
        Me.Lkl_06.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_06.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_06.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_06.LinkColor = System.Drawing.Color.Black
        Me.Lkl_06.Location = New System.Drawing.Point(4, 194)
        Me.Lkl_06.Name = "Lkl_06"
        Me.Lkl_06.Size = New System.Drawing.Size(192, 34)
        Me.Lkl_06.TabIndex = 111
        Me.Lkl_06.Text = "Sección nominal mínima de proyecto (cm²):"
        Me.Lkl_06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_01
        '
        Me.Lkl_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_01.LinkArea = New System.Windows.Forms.LinkArea(0, 53)
        Me.Lkl_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_01.Location = New System.Drawing.Point(4, 44)
        Me.Lkl_01.Name = "Lkl_01"
        Me.Lkl_01.Size = New System.Drawing.Size(192, 34)
        Me.Lkl_01.TabIndex = 103
        Me.Lkl_01.TabStop = True
        Me.Lkl_01.Text = "Caudal de aire en el tramo del conducto en l/s (Qvt):"
        Me.Lkl_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_03
        '
        Me.Lkl_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_03.LinkArea = New System.Windows.Forms.LinkArea(0, 53)
        Me.Lkl_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_03.Location = New System.Drawing.Point(4, 150)
        Me.Lkl_03.Name = "Lkl_03"
        Me.Lkl_03.Size = New System.Drawing.Size(192, 34)
        Me.Lkl_03.TabIndex = 101
        Me.Lkl_03.TabStop = True
        Me.Lkl_03.Text = "Sección nominal mínima según HS3. (cm²) (HS3 4.2.2): "
        Me.Lkl_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_02
        '
        Me.Lkl_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_02.LinkArea = New System.Windows.Forms.LinkArea(0, 10)
        Me.Lkl_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_02.Location = New System.Drawing.Point(4, 88)
        Me.Lkl_02.Name = "Lkl_02"
        Me.Lkl_02.Size = New System.Drawing.Size(192, 22)
        Me.Lkl_02.TabIndex = 99
        Me.Lkl_02.TabStop = True
        Me.Lkl_02.Text = "Situación:"
        Me.Lkl_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_cond_extraccion_mec_HS3
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.TransPanel_02)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_cond_extraccion_mec_HS3"
        Me.Size = New System.Drawing.Size(786, 404)
        Me.Panel_01.ResumeLayout(False)
        Me.TransPanel_02.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
