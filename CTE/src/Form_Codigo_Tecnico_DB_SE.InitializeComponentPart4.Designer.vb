Partial Public Class Form_Codigo_Tecnico_DB_SE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_SE))
        Groupb24.Controls.Add(Radio_P05_01_si_01_no)
        Groupb24.Controls.Add(Label19)
        Groupb24.Controls.Add(CAdvertencia_P05_01)
        Groupb24.Controls.Add(Control_informacion_pnl05_01)
        Groupb24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb24.Location = New System.Drawing.Point(-1, -8)
        Groupb24.Name = "Groupb24"
        Groupb24.Size = New System.Drawing.Size(380, 102)
        Groupb24.TabIndex = 137
        Groupb24.TabStop = False
        Groupb24.Text = Nothing
        '
        'Radio_P05_01_si_01_si
        '
        Radio_P05_01_si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P05_01_si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P05_01_si_01_si.Checked = True
        Radio_P05_01_si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P05_01_si_01_si.Location = New System.Drawing.Point(18, 50)
        Radio_P05_01_si_01_si.Name = "Radio_P05_01_si_01_si"
        Radio_P05_01_si_01_si.Size = New System.Drawing.Size(308, 17)
        Radio_P05_01_si_01_si.TabIndex = 68
        Radio_P05_01_si_01_si.TabStop = True
        Radio_P05_01_si_01_si.Tag = "1"
        Radio_P05_01_si_01_si.Text = "Si"
        '
        'Radio_P05_01_si_01_no
        '
        Radio_P05_01_si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P05_01_si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P05_01_si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P05_01_si_01_no.Location = New System.Drawing.Point(18, 74)
        Radio_P05_01_si_01_no.Name = "Radio_P05_01_si_01_no"
        Radio_P05_01_si_01_no.sAdvertencia = "CAdvertencia_P05_01"
        Radio_P05_01_si_01_no.Size = New System.Drawing.Size(308, 17)
        Radio_P05_01_si_01_no.TabIndex = 67
        Radio_P05_01_si_01_no.Tag = "2"
        Radio_P05_01_si_01_no.Text = "No"
        '
        'Label19
        '
        Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.Location = New System.Drawing.Point(12, 16)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(314, 42)
        Label19.TabIndex = 64
        Label19.Text = "¿Se cumplen los criterios de cumplimiento del DB-SE-A. Acero?"
        '
        'CAdvertencia_P05_01
        '
        CAdvertencia_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        CAdvertencia_P05_01.Location = New System.Drawing.Point(346, 68)
        CAdvertencia_P05_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        CAdvertencia_P05_01.Name = "CAdvertencia_P05_01"
        CAdvertencia_P05_01.Size = New System.Drawing.Size(24, 24)
        CAdvertencia_P05_01.TabIndex = 4
        CAdvertencia_P05_01.Visible = False
        '
        'Control_informacion_pnl05_01
        '
        Control_informacion_pnl05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_pnl05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_pnl05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_pnl05_01.Location = New System.Drawing.Point(346, 16)
        Control_informacion_pnl05_01.Name = "Control_informacion_pnl05_01"
        Control_informacion_pnl05_01.Size = New System.Drawing.Size(26, 26)
        Control_informacion_pnl05_01.TabIndex = 66
        '
        'TPanel_P5_01
        '
        TPanel_P5_01.Alto_fijo = 76
        TPanel_P5_01.Ancho_fijo = 379
        TPanel_P5_01.BackColor = System.Drawing.Color.White
        TPanel_P5_01.Controls.Add(Groupb25)
        TPanel_P5_01.DATO10 = Nothing
        TPanel_P5_01.DATO11 = Nothing
        TPanel_P5_01.DATO11a = Nothing
        TPanel_P5_01.DATO12 = Nothing
        TPanel_P5_01.DATO3 = Nothing
        TPanel_P5_01.DATO8 = Nothing
        TPanel_P5_01.DATO9 = Nothing
        TPanel_P5_01.Location = New System.Drawing.Point(8, 32)
        TPanel_P5_01.Name = "TPanel_P5_01"
        TPanel_P5_01.Size = New System.Drawing.Size(379, 94)
        TPanel_P5_01.TabIndex = 54
        '
        'Groupb25
        '
        Groupb25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb25.Controls.Add(Label20)
        Groupb25.Controls.Add(Radio_P05_01_si)
        Groupb25.Controls.Add(Radio_P05_01_no)
        Groupb25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb25.Location = New System.Drawing.Point(-1, -8)
        Groupb25.Name = "Groupb25"
        Groupb25.Size = New System.Drawing.Size(380, 102)
        Groupb25.TabIndex = 136
        Groupb25.TabStop = False
        Groupb25.Text = Nothing
        '
        'Label20
        '
        Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(8, 12)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(328, 30)
        Label20.TabIndex = 0
        Label20.Text = "¿Se proyectan estructuras de acero?"
        '
        'Radio_P05_01_si
        '
        Radio_P05_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P05_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P05_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P05_01_si.Location = New System.Drawing.Point(16, 48)
        Radio_P05_01_si.Name = "Radio_P05_01_si"
        Radio_P05_01_si.Size = New System.Drawing.Size(308, 17)
        Radio_P05_01_si.TabIndex = 3
        Radio_P05_01_si.Tag = "1"
        Radio_P05_01_si.Text = "Si"
        '
        'Radio_P05_01_no
        '
        Radio_P05_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P05_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P05_01_no.Checked = True
        Radio_P05_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P05_01_no.Location = New System.Drawing.Point(16, 72)
        Radio_P05_01_no.Name = "Radio_P05_01_no"
        Radio_P05_01_no.sAdvertencia = "CAdvertencia_P25_03"
        Radio_P05_01_no.Size = New System.Drawing.Size(308, 17)
        Radio_P05_01_no.TabIndex = 2
        Radio_P05_01_no.TabStop = True
        Radio_P05_01_no.Tag = "2"
        Radio_P05_01_no.Text = "No"
        '
        'Groupb27
        '
        Groupb27.BackColor = System.Drawing.Color.White
        Groupb27.BorderColor = System.Drawing.Color.Black
        Groupb27.Controls.Add(TPanel_P5_03_01)
        Groupb27.Controls.Add(TPanel_P5_03)
        Groupb27.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb27.Location = New System.Drawing.Point(4, 328)
        Groupb27.Name = "Groupb27"
        Groupb27.Size = New System.Drawing.Size(809, 136)
        Groupb27.TabIndex = 379
        Groupb27.TabStop = False
        Groupb27.Tag = "1"
        Groupb27.Text = "Cumplimiento del  DB-SE-M. Madera."
        '
        'TPanel_P5_03_01
        '
        TPanel_P5_03_01.Alto_fijo = 94
        TPanel_P5_03_01.Ancho_fijo = 379
        TPanel_P5_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P5_03_01.Controls.Add(Groupb5)
        TPanel_P5_03_01.DATO10 = Nothing
        TPanel_P5_03_01.DATO11 = Nothing
        TPanel_P5_03_01.DATO11a = Nothing
        TPanel_P5_03_01.DATO12 = Nothing
        TPanel_P5_03_01.DATO3 = Nothing
        TPanel_P5_03_01.DATO8 = Nothing
        TPanel_P5_03_01.DATO9 = Nothing
        TPanel_P5_03_01.Location = New System.Drawing.Point(421, 28)
        TPanel_P5_03_01.Name = "TPanel_P5_03_01"
        TPanel_P5_03_01.Size = New System.Drawing.Size(379, 94)
        TPanel_P5_03_01.TabIndex = 60
        TPanel_P5_03_01.Tag = "1"
        TPanel_P5_03_01.Visible = False
        '
        'Groupb5
        '
        Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb5.Controls.Add(Radio_P05_03_si_01_si)
        Groupb5.Controls.Add(Radio_P05_03_si_01_no)
        Groupb5.Controls.Add(Label23)
        Groupb5.Controls.Add(CAdvertencia_P05_03)
        Groupb5.Controls.Add(Control_informacion_pnl05_03)
        Groupb5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb5.Location = New System.Drawing.Point(-1, -8)
        Groupb5.Name = "Groupb5"
        Groupb5.Size = New System.Drawing.Size(380, 102)
        Groupb5.TabIndex = 137
        Groupb5.TabStop = False
        Groupb5.Text = Nothing
        '
        'Radio_P05_03_si_01_si
        '
        Radio_P05_03_si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P05_03_si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P05_03_si_01_si.Checked = True
        Radio_P05_03_si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P05_03_si_01_si.Location = New System.Drawing.Point(18, 50)
        Radio_P05_03_si_01_si.Name = "Radio_P05_03_si_01_si"
        Radio_P05_03_si_01_si.Size = New System.Drawing.Size(308, 17)
        Radio_P05_03_si_01_si.TabIndex = 68
        Radio_P05_03_si_01_si.TabStop = True
        Radio_P05_03_si_01_si.Tag = "1"
        Radio_P05_03_si_01_si.Text = "Si"
        '
        'Radio_P05_03_si_01_no
        '
        Radio_P05_03_si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P05_03_si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P05_03_si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P05_03_si_01_no.Location = New System.Drawing.Point(18, 74)
        Radio_P05_03_si_01_no.Name = "Radio_P05_03_si_01_no"
        Radio_P05_03_si_01_no.sAdvertencia = "CAdvertencia_P05_03"
        Radio_P05_03_si_01_no.Size = New System.Drawing.Size(308, 17)
        Radio_P05_03_si_01_no.TabIndex = 67
        Radio_P05_03_si_01_no.Tag = "2"
        Radio_P05_03_si_01_no.Text = "No"
        '
        'Label23
        '
        Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.Location = New System.Drawing.Point(12, 16)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(314, 32)
        Label23.TabIndex = 64
        Label23.Text = "¿Se cumplen los criterios de cumplimiento del DB-SE-M. Madera?"
        '
        'CAdvertencia_P05_03
        '
        CAdvertencia_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P05_03.Cursor = System.Windows.Forms.Cursors.Hand
        CAdvertencia_P05_03.Location = New System.Drawing.Point(346, 68)
        CAdvertencia_P05_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        CAdvertencia_P05_03.Name = "CAdvertencia_P05_03"
        CAdvertencia_P05_03.Size = New System.Drawing.Size(24, 24)
        CAdvertencia_P05_03.TabIndex = 4
        CAdvertencia_P05_03.Visible = False
        '
        'Control_informacion_pnl05_03
        '
        Control_informacion_pnl05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_pnl05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_pnl05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_pnl05_03.Location = New System.Drawing.Point(346, 16)
        Control_informacion_pnl05_03.Name = "Control_informacion_pnl05_03"
        Control_informacion_pnl05_03.Size = New System.Drawing.Size(26, 26)
        Control_informacion_pnl05_03.TabIndex = 66
        '
        'TPanel_P5_03
        '
        TPanel_P5_03.Alto_fijo = 76
        TPanel_P5_03.Ancho_fijo = 379
        TPanel_P5_03.BackColor = System.Drawing.Color.White
        TPanel_P5_03.Controls.Add(Groupb9)
        TPanel_P5_03.DATO10 = Nothing
        TPanel_P5_03.DATO11 = Nothing
        TPanel_P5_03.DATO11a = Nothing
        TPanel_P5_03.DATO12 = Nothing
        TPanel_P5_03.DATO3 = Nothing
        TPanel_P5_03.DATO8 = Nothing
        TPanel_P5_03.DATO9 = Nothing
        TPanel_P5_03.Location = New System.Drawing.Point(9, 28)
        TPanel_P5_03.Name = "TPanel_P5_03"
        TPanel_P5_03.Size = New System.Drawing.Size(379, 94)
        TPanel_P5_03.TabIndex = 59
        '
        'Groupb9
        '
        Groupb9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb9.Controls.Add(Label24)
        Groupb9.Controls.Add(Radio_P05_03_si)
        Groupb9.Controls.Add(Radio_P05_03_no)
        Groupb9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb9.Location = New System.Drawing.Point(-1, -8)
        Groupb9.Name = "Groupb9"
        Groupb9.Size = New System.Drawing.Size(380, 102)
        Groupb9.TabIndex = 136
        Groupb9.TabStop = False
        Groupb9.Text = Nothing
        '
        'Label24
        '
        Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.Location = New System.Drawing.Point(8, 12)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(328, 30)
        Label24.TabIndex = 0
        Label24.Text = "¿Se proyectan estructuras de madera?"
        '
        'Radio_P05_03_si
        '
        Radio_P05_03_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P05_03_si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P05_03_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P05_03_si.Location = New System.Drawing.Point(16, 48)
        Radio_P05_03_si.Name = "Radio_P05_03_si"
        Radio_P05_03_si.Size = New System.Drawing.Size(308, 17)
        Radio_P05_03_si.TabIndex = 3
        Radio_P05_03_si.Tag = "1"
        Radio_P05_03_si.Text = "Si"
        '
        'Radio_P05_03_no
        '
        Radio_P05_03_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P05_03_no.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P05_03_no.Checked = True
        Radio_P05_03_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P05_03_no.Location = New System.Drawing.Point(16, 72)
        Radio_P05_03_no.Name = "Radio_P05_03_no"
        Radio_P05_03_no.sAdvertencia = "CAdvertencia_P25_03"
        Radio_P05_03_no.Size = New System.Drawing.Size(308, 17)
        Radio_P05_03_no.TabIndex = 2
        Radio_P05_03_no.TabStop = True
        Radio_P05_03_no.Tag = "2"
        Radio_P05_03_no.Text = "No"
        '
        'Label21
        '
        Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(12, 16)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(314, 42)
        Label21.TabIndex = 64
        Label21.Text = "¿Se cumplen los criterios de cumplimiento del DB-SE-M. Madera?"
        '
        'Control_informacion15
        '
        Control_informacion15.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion15.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion15.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion15.Location = New System.Drawing.Point(344, 14)
        Control_informacion15.Name = "Control_informacion15"
        Control_informacion15.Size = New System.Drawing.Size(26, 26)
        Control_informacion15.TabIndex = 5
        '
        'Label22
        '
        Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(8, 12)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(328, 30)
        Label22.TabIndex = 0
        Label22.Text = "¿Se proyectan estructuras de acero?"
        '
        'Panel_DB_SE_00
        '
        Panel_DB_SE_00.BackColor = System.Drawing.Color.White
        Panel_DB_SE_00.Controls.Add(Groupb162)
        Panel_DB_SE_00.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_SE_00.ForeColor = System.Drawing.Color.Black
        Panel_DB_SE_00.Location = New System.Drawing.Point(8, 36)
        Panel_DB_SE_00.Name = "Panel_DB_SE_00"
        Panel_DB_SE_00.Size = New System.Drawing.Size(817, 516)
        Panel_DB_SE_00.TabIndex = 394
        '
        'Groupb162
        '
        Groupb162.BackColor = System.Drawing.Color.White
        Groupb162.BorderColor = System.Drawing.Color.Black
        Groupb162.Controls.Add(Rtb_P00_01)
        Groupb162.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb162.Location = New System.Drawing.Point(4, 130)
        Groupb162.Name = "Groupb162"
        Groupb162.Size = New System.Drawing.Size(809, 228)
        Groupb162.TabIndex = 155
        Groupb162.TabStop = False
        Groupb162.Text = Nothing
        '
        'Rtb_P00_01
        '
        Rtb_P00_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Rtb_P00_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Rtb_P00_01.Location = New System.Drawing.Point(55, 32)
        Rtb_P00_01.Name = "Rtb_P00_01"
        Rtb_P00_01.ReadOnly = True
        Rtb_P00_01.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Rtb_P00_01.Size = New System.Drawing.Size(700, 168)
        Rtb_P00_01.TabIndex = 2
        Rtb_P00_01.Text = "El presente documento está pendiente de calificación por parte del Consejo Superi" & _
    "or de Arquitectos de España." & ChrW(10) & ChrW(10) & "En breve pondremos a disposición del colegiado la primera de las actua" & _
    "lizaciones. Recuerde actualizarse periódicamente en la opción ""herramientas>actuali" & _
    "zación en línea""." & ChrW(10) & ChrW(10) & "Cualquier consulta, consideración, mejora o corrección que desee proponer la" & _
    " podrá enviar a la dirección consultas@ejemplo.example"
        '
        'Panel_01
        '
        Panel_01.Controls.Add(Groupb164)
        Panel_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_01.Location = New System.Drawing.Point(8, 32)
        Panel_01.Name = "Panel_01"
        Panel_01.Size = New System.Drawing.Size(817, 520)
        Panel_01.TabIndex = 395
        '
        'Groupb164
        '
        Groupb164.BackColor = System.Drawing.Color.White
        Groupb164.BorderColor = System.Drawing.Color.Black
        Groupb164.Controls.Add(Groupb165)
        Groupb164.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb164.Location = New System.Drawing.Point(4, 60)
        Groupb164.Name = "Groupb164"
        Groupb164.Size = New System.Drawing.Size(809, 456)
        Groupb164.TabIndex = 154
        Groupb164.TabStop = False
        Groupb164.Text = Nothing
        '
        'Groupb165
        '
        Groupb165.BackColor = System.Drawing.Color.White
        Groupb165.BorderColor = System.Drawing.Color.Black
        Groupb165.Controls.Add(Control_informacion_P01_01)
        Groupb165.Controls.Add(Label337)
        Groupb165.Controls.Add(Radio_P01_No)
        Groupb165.Controls.Add(Radio_P01_Si)
        Groupb165.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb165.ForeColor = System.Drawing.Color.Black
        Groupb165.Location = New System.Drawing.Point(8, 25)
        Groupb165.Name = "Groupb165"
        Groupb165.Size = New System.Drawing.Size(380, 79)
        Groupb165.TabIndex = 143
        Groupb165.TabStop = False
        Groupb165.Text = Nothing
        '
        'Control_informacion_P01_01
        '
        Control_informacion_P01_01.BackColor = System.Drawing.Color.White
        Control_informacion_P01_01.CorDeFondo = System.Drawing.Color.White
        Control_informacion_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P01_01.Location = New System.Drawing.Point(348, 12)
        Control_informacion_P01_01.Name = "Control_informacion_P01_01"
        Control_informacion_P01_01.Size = New System.Drawing.Size(28, 28)
        Control_informacion_P01_01.TabIndex = 47
        '
        'Label337
        '
        Label337.BackColor = System.Drawing.Color.White
        Label337.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label337.ForeColor = System.Drawing.Color.Black
        Label337.Location = New System.Drawing.Point(8, 12)
        Label337.Name = "Label337"
        Label337.Size = New System.Drawing.Size(312, 20)
        Label337.TabIndex = 46
        Label337.Text = "¿Es de aplicación el DB-SE?"
        '
        'Radio_P01_No
        '
        Radio_P01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P01_No.Location = New System.Drawing.Point(8, 50)
        Radio_P01_No.Name = "Radio_P01_No"
        Radio_P01_No.Size = New System.Drawing.Size(281, 17)
        Radio_P01_No.TabIndex = 1
        Radio_P01_No.Tag = "2"
        Radio_P01_No.Text = "No"
        '
        'Radio_P01_Si
        '
        Radio_P01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P01_Si.Location = New System.Drawing.Point(8, 32)
        Radio_P01_Si.Name = "Radio_P01_Si"
        Radio_P01_Si.Size = New System.Drawing.Size(288, 17)
        Radio_P01_Si.TabIndex = 0
        Radio_P01_Si.Tag = "1"
        Radio_P01_Si.Text = "Si"
        '
        'Panel0
        '
        Panel0.Controls.Add(Lbl_P06_01)
        Panel0.Controls.Add(Gbx_tipo_justificacion)
        Panel0.Controls.Add(TPanel)
        Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Panel0.Location = New System.Drawing.Point(8, 36)
        Panel0.Name = "Panel0"
        Panel0.Size = New System.Drawing.Size(816, 516)
        Panel0.TabIndex = 9
        '
        'Lbl_P06_01
        '
        Lbl_P06_01.BackColor = System.Drawing.Color.White
        Lbl_P06_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lbl_P06_01.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_P06_01.ForeColor = System.Drawing.Color.Black
        Lbl_P06_01.Location = New System.Drawing.Point(45, 8)
        Lbl_P06_01.Name = "Lbl_P06_01"
        Lbl_P06_01.Size = New System.Drawing.Size(723, 40)
        Lbl_P06_01.TabIndex = 321
        Lbl_P06_01.Text = "Cumplimiento SE"
        Lbl_P06_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Gbx_tipo_justificacion
        '
        Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Gbx_tipo_justificacion.Controls.Add(Label32)
        Gbx_tipo_justificacion.Controls.Add(Radio_01_asistencia)
        Gbx_tipo_justificacion.Controls.Add(Radio_01_texto)
        Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 42)
        Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Gbx_tipo_justificacion.TabIndex = 318
        Gbx_tipo_justificacion.TabStop = False
        Gbx_tipo_justificacion.Text = Nothing
        '
        'Label32
        '
        Label32.BackColor = System.Drawing.Color.White
        Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(8, 12)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(560, 16)
        Label32.TabIndex = 17
        Label32.Text = "¿De que manera desea describir y justificar el cumplimiento del DB-SE?"
        '
        'Radio_01_asistencia
        '
        Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
        Radio_01_asistencia.Name = "Radio_01_asistencia"
        Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Radio_01_asistencia.TabIndex = 16
        Radio_01_asistencia.Tag = "1"
        Radio_01_asistencia.Text = "Mediante asistencia del programa"
        '
        'Radio_01_texto
        '
        Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Radio_01_texto.Name = "Radio_01_texto"
        Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        Radio_01_texto.TabIndex = 15
        Radio_01_texto.Tag = "2"
        Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'TPanel
        '
        TPanel.Alto_fijo = 384
        TPanel.Ancho_fijo = 725
        TPanel.Controls.Add(TextControl_011)
        TPanel.DATO10 = Nothing
        TPanel.DATO11 = Nothing
        TPanel.DATO11a = Nothing
        TPanel.DATO12 = Nothing
        TPanel.DATO3 = Nothing
        TPanel.DATO8 = Nothing
        TPanel.DATO9 = Nothing
        TPanel.Location = New System.Drawing.Point(44, 124)
        TPanel.Name = "TPanel"
        TPanel.Size = New System.Drawing.Size(725, 384)
        TPanel.TabIndex = 10
        '
        'TextControl_011
        '
        TextControl_011.Location = New System.Drawing.Point(0, 0)
        TextControl_011.Name = "TextControl_011"
        TextControl_011.Size = New System.Drawing.Size(725, 384)
        TextControl_011.TabIndex = 11
        '
        'Pnl_08_invisible
        '
        Pnl_08_invisible.Controls.Add(TextControl_08_invisible)
        Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Pnl_08_invisible.Location = New System.Drawing.Point(12, 188)
        Pnl_08_invisible.Name = "Pnl_08_invisible"
        Pnl_08_invisible.Size = New System.Drawing.Size(817, 256)
        Pnl_08_invisible.TabIndex = 396
        '
        'TextControl_08_invisible
        '
        TextControl_08_invisible.Location = New System.Drawing.Point(148, 8)
        TextControl_08_invisible.Name = "TextControl_08_invisible"
        TextControl_08_invisible.Size = New System.Drawing.Size(536, 224)
        TextControl_08_invisible.TabIndex = 0
        '
        'Form_Codigo_Tecnico_DB_SE
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(WinRoundPanel1)
        Me.Controls.Add(Lkl_seguinte)
        Me.Controls.Add(Lkl_anterior)
        Me.Controls.Add(Lbl_pecha_DB_SE)
        Me.Controls.Add(lb_titulo)
        Me.Controls.Add(progressCaracteristicas)
        Me.Controls.Add(Panel_01)
        Me.Controls.Add(Panel_DB_SE_1)
        Me.Controls.Add(Panel_DB_SE_00)
        Me.Controls.Add(Panel0)
        Me.Controls.Add(Panel_DB_SE_2)
        Me.Controls.Add(Panel_DB_SE_4)
        Me.Controls.Add(Panel_DB_SE_5)
        Me.Controls.Add(Panel_DB_SE_3)
        Me.Controls.Add(Pnl_08_invisible)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 89
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Codigo_Tecnico_DB_SE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "1"
        Me.Text = "Form_Codigo_Tecnico_DB_SE"
        Panel_DB_SE_1.ResumeLayout(False)
        Groupb2.ResumeLayout(False)
        TPanel_P01_04.ResumeLayout(False)
        Groupb83.ResumeLayout(False)
        Groupb1_panel1.ResumeLayout(False)
        TPanel_P01_03.ResumeLayout(False)
        Groupb7.ResumeLayout(False)
        TPanel_P01_02.ResumeLayout(False)
        Groupb6.ResumeLayout(False)
        TPanel_P01_01.ResumeLayout(False)
        Groupb80.ResumeLayout(False)
        WinRoundPanel1.ResumeLayout(False)
        Groupb3.ResumeLayout(False)
        TPanel_P02_01_03.ResumeLayout(False)
        GB_P02_01_03.ResumeLayout(False)
        TPanel_P02_01_03_01.ResumeLayout(False)
        Groupb19.ResumeLayout(False)
        TPanel_P02_01_01.ResumeLayout(False)
        Groupb1.ResumeLayout(False)
        TPanel_P02_01.ResumeLayout(False)
        Groupb4.ResumeLayout(False)
        TPanel_P02_01_02.ResumeLayout(False)
        GB_P02_01_02.ResumeLayout(False)
        TPanel_P02_01_02_01.ResumeLayout(False)
        Groupb17.ResumeLayout(False)
        Panel_DB_SE_2.ResumeLayout(False)
        Panel_DB_SE_3.ResumeLayout(False)
        Groupb11.ResumeLayout(False)
        TPanel_P3_02.ResumeLayout(False)
        GB_P3_02.ResumeLayout(False)
        TPanel_P3_02_01.ResumeLayout(False)
        Groupb15.ResumeLayout(False)
        TPanel_P3_01.ResumeLayout(False)
        GB_P3_01.ResumeLayout(False)
        TPanel_P3_01_01.ResumeLayout(False)
        Groupb12.ResumeLayout(False)
        Panel_DB_SE_4.ResumeLayout(False)
        Groupb14.ResumeLayout(False)
        TPanel_P4_02.ResumeLayout(False)
        GB_P4_02.ResumeLayout(False)
        TPanel_P4_02_01.ResumeLayout(False)
        GB_P4_02_01.ResumeLayout(False)
        TPanel_P4_01.ResumeLayout(False)
        GB_P4_01.ResumeLayout(False)
        TPanel_P4_01_01.ResumeLayout(False)
        GB_P4_01_01.ResumeLayout(False)
        Panel_DB_SE_5.ResumeLayout(False)
        Groupb22.ResumeLayout(False)
        TPanel_P5_02_01.ResumeLayout(False)
        Groupb23.ResumeLayout(False)
        TPanel_P5_02.ResumeLayout(False)
        Groupb26.ResumeLayout(False)
        Groupb21.ResumeLayout(False)
        TPanel_P5_01_01.ResumeLayout(False)
        Groupb24.ResumeLayout(False)
        TPanel_P5_01.ResumeLayout(False)
        Groupb25.ResumeLayout(False)
        Groupb27.ResumeLayout(False)
        TPanel_P5_03_01.ResumeLayout(False)
        Groupb5.ResumeLayout(False)
        TPanel_P5_03.ResumeLayout(False)
        Groupb9.ResumeLayout(False)
        Panel_DB_SE_00.ResumeLayout(False)
        Groupb162.ResumeLayout(False)
        Panel_01.ResumeLayout(False)
        Groupb164.ResumeLayout(False)
        Groupb165.ResumeLayout(False)
        Panel0.ResumeLayout(False)
        Gbx_tipo_justificacion.ResumeLayout(False)
        TPanel.ResumeLayout(False)
        Pnl_08_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
