Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'Requerido por el Diseñador de Windows Forms

    Private Sub Inicio_Panel_DB_HS_59()
        Me.Panel_DB_HS_59 = New System.Windows.Forms.Panel
        Me.Lbl_P59_01 = New System.Windows.Forms.Label
        Me.Groupb_P59_01 = New controles.Groupb
        Me.Groupb_P59_02 = New controles.Groupb
        Me.Groupb_P59_03 = New controles.Groupb
        Me.TPanel_P59_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P59_04 = New controles.Groupb
        Me.Radio_P59_01_Si = New controles.control_radio_flat
        Me.Radio_P59_01_No = New controles.control_radio_flat
        Me.Label_P59_02 = New System.Windows.Forms.Label
        Me.TPanel_P59_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P59_05 = New controles.Groupb
        Me.Control_advertencia_P59_01 = New controles.control_advertencia
        Me.Radio_P59_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P59_01_Si_01_No = New controles.control_radio_flat
        Me.Label_P59_03 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_59.SuspendLayout()
        Me.Groupb_P59_01.SuspendLayout()
        Me.Groupb_P59_02.SuspendLayout()
        Me.Groupb_P59_03.SuspendLayout()
        Me.TPanel_P59_01.SuspendLayout()
        Me.Groupb_P59_04.SuspendLayout()
        Me.TPanel_P59_01_01.SuspendLayout()
        Me.Groupb_P59_05.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_59
        '
        Me.Panel_DB_HS_59.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_59.Controls.Add(Me.Lbl_P59_01)
        Me.Panel_DB_HS_59.Controls.Add(Me.Groupb_P59_01)
        Me.Panel_DB_HS_59.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_59.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_59.Name = "Panel_DB_HS_59"
        Me.Panel_DB_HS_59.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_59.TabIndex = 464
        '
        'Lbl_P59_01
        '
        Me.Lbl_P59_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P59_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P59_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P59_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P59_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P59_01.Name = "Lbl_P59_01"
        Me.Lbl_P59_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P59_01.TabIndex = 128
        Me.Lbl_P59_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P59_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P59_01
        '
        Me.Groupb_P59_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P59_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P59_01.Controls.Add(Me.Groupb_P59_02)
        Me.Groupb_P59_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P59_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P59_01.Name = "Groupb_P59_01"
        Me.Groupb_P59_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P59_01.TabIndex = 139
        Me.Groupb_P59_01.TabStop = False
        Me.Groupb_P59_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P59_02
        '
        Me.Groupb_P59_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P59_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P59_02.Controls.Add(Me.Groupb_P59_03)
        Me.Groupb_P59_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P59_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P59_02.Name = "Groupb_P59_02"
        Me.Groupb_P59_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P59_02.TabIndex = 167
        Me.Groupb_P59_02.TabStop = False
        Me.Groupb_P59_02.Text = "Muros (artículo 5.1.1)"
        '
        'Groupb_P59_03
        '
        Me.Groupb_P59_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P59_03.Controls.Add(Me.TPanel_P59_01)
        Me.Groupb_P59_03.Controls.Add(Me.TPanel_P59_01_01)
        Me.Groupb_P59_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P59_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P59_03.Name = "Groupb_P59_03"
        Me.Groupb_P59_03.Size = New System.Drawing.Size(792, 404)
        Me.Groupb_P59_03.TabIndex = 144
        Me.Groupb_P59_03.TabStop = False
        Me.Groupb_P59_03.Text = "Condiciones de los pasatubos (artículo 5.1.1.1)"
        '
        'TPanel_P59_01
        '
        Me.TPanel_P59_01.Alto_fijo = 77
        Me.TPanel_P59_01.Ancho_fijo = 379
        Me.TPanel_P59_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P59_01.Controls.Add(Me.Groupb_P59_04)
        Me.TPanel_P59_01.DATO10 = Nothing
        Me.TPanel_P59_01.DATO11 = Nothing
        Me.TPanel_P59_01.DATO11a = Nothing
        Me.TPanel_P59_01.DATO12 = Nothing
        Me.TPanel_P59_01.DATO3 = Nothing
        Me.TPanel_P59_01.DATO8 = Nothing
        Me.TPanel_P59_01.DATO9 = Nothing
        Me.TPanel_P59_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P59_01.Name = "TPanel_P59_01"
        Me.TPanel_P59_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P59_01.TabIndex = 176
        '
        'Groupb_P59_04
        '
        Me.Groupb_P59_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P59_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P59_04.Controls.Add(Me.Radio_P59_01_Si)
        Me.Groupb_P59_04.Controls.Add(Me.Radio_P59_01_No)
        Me.Groupb_P59_04.Controls.Add(Me.Label_P59_02)
        Me.Groupb_P59_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P59_04.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P59_04.Name = "Groupb_P59_04"
        Me.Groupb_P59_04.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P59_04.TabIndex = 166
        Me.Groupb_P59_04.TabStop = False
        Me.Groupb_P59_04.Text = Nothing
        '
        'Radio_P59_01_Si
        '
        Me.Radio_P59_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P59_01_Si.Name = "Radio_P59_01_Si"
        Me.Radio_P59_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_01_Si.sPanel = "TPanel_P59_01_01"
        Me.Radio_P59_01_Si.TabIndex = 0
        Me.Radio_P59_01_Si.Tag = "1"
        Me.Radio_P59_01_Si.Text = "Si"
        '
        'Radio_P59_01_No
        '
        Me.Radio_P59_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_01_No.Checked = True
        Me.Radio_P59_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P59_01_No.Name = "Radio_P59_01_No"
        Me.Radio_P59_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_01_No.TabIndex = 1
        Me.Radio_P59_01_No.TabStop = True
        Me.Radio_P59_01_No.Tag = "2"
        Me.Radio_P59_01_No.Text = "No"
        '
        'Label_P59_02
        '
        Me.Label_P59_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P59_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P59_02.Name = "Label_P59_02"
        Me.Label_P59_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P59_02.TabIndex = 73
        Me.Label_P59_02.Text = "¿Existen pasatubos?"
        '
        'TPanel_P59_01_01
        '
        Me.TPanel_P59_01_01.Alto_fijo = 77
        Me.TPanel_P59_01_01.Ancho_fijo = 379
        Me.TPanel_P59_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P59_01_01.Controls.Add(Me.Groupb_P59_05)
        Me.TPanel_P59_01_01.DATO10 = Nothing
        Me.TPanel_P59_01_01.DATO11 = Nothing
        Me.TPanel_P59_01_01.DATO11a = Nothing
        Me.TPanel_P59_01_01.DATO12 = Nothing
        Me.TPanel_P59_01_01.DATO3 = Nothing
        Me.TPanel_P59_01_01.DATO8 = Nothing
        Me.TPanel_P59_01_01.DATO9 = Nothing
        Me.TPanel_P59_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P59_01_01.Name = "TPanel_P59_01_01"
        Me.TPanel_P59_01_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P59_01_01.TabIndex = 175
        Me.TPanel_P59_01_01.Visible = False
        '
        'Groupb_P59_05
        '
        Me.Groupb_P59_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P59_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P59_05.Controls.Add(Me.Control_advertencia_P59_01)
        Me.Groupb_P59_05.Controls.Add(Me.Radio_P59_01_Si_01_Si)
        Me.Groupb_P59_05.Controls.Add(Me.Radio_P59_01_Si_01_No)
        Me.Groupb_P59_05.Controls.Add(Me.Label_P59_03)
        Me.Groupb_P59_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P59_05.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P59_05.Name = "Groupb_P59_05"
        Me.Groupb_P59_05.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P59_05.TabIndex = 166
        Me.Groupb_P59_05.TabStop = False
        Me.Groupb_P59_05.Text = Nothing
        '
        'Control_advertencia_P59_01
        '
        Me.Control_advertencia_P59_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P59_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P59_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P59_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P59_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P59_01.Name = "Control_advertencia_P59_01"
        Me.Control_advertencia_P59_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P59_01.TabIndex = 74
        Me.Control_advertencia_P59_01.Visible = False
        '
        'Radio_P59_01_Si_01_Si
        '
        Me.Radio_P59_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_01_Si_01_Si.Checked = True
        Me.Radio_P59_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P59_01_Si_01_Si.Name = "Radio_P59_01_Si_01_Si"
        Me.Radio_P59_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_01_Si_01_Si.TabIndex = 0
        Me.Radio_P59_01_Si_01_Si.TabStop = True
        Me.Radio_P59_01_Si_01_Si.Tag = "1"
        Me.Radio_P59_01_Si_01_Si.Text = "Si"
        '
        'Radio_P59_01_Si_01_No
        '
        Me.Radio_P59_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P59_01_Si_01_No.Name = "Radio_P59_01_Si_01_No"
        Me.Radio_P59_01_Si_01_No.sAdvertencia = "Control_advertencia_P59_01"
        Me.Radio_P59_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_01_Si_01_No.TabIndex = 1
        Me.Radio_P59_01_Si_01_No.Tag = "2"
        Me.Radio_P59_01_Si_01_No.Text = "No"
        '
        'Label_P59_03
        '
        Me.Label_P59_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P59_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P59_03.Name = "Label_P59_03"
        Me.Label_P59_03.Size = New System.Drawing.Size(342, 30)
        Me.Label_P59_03.TabIndex = 73
        Me.Label_P59_03.Text = "¿Los pasatubos serán estancos y suficientemente flexibles para absorber los movim" & _
            "ientos previstos? (apartado 5.1.1.1)"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_59)

    End Sub

End Class
