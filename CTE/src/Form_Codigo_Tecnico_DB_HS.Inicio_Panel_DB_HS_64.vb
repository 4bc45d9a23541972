' Builds one page of a questionnaire form: a white panel holding a bold title label and three
' nested group boxes, whose innermost box holds three tinted question panels. Each question panel
' carries a yes/no pair of control_radio_flat buttons tagged "1" for Si and "2" for No. Two of the
' panels also nest a second yes/no question that can show a warning icon. Inio_Panel_DB_HS_64
' creates every control, suspends layout on all containers, sets properties and parent links,
' attaches the finished panel to the form, and then resumes layout from the innermost containers
' outwards. It has to run before any other code touches these controls, because until then the
' fields are empty. Every panel except TPanel_P64_01 starts hidden, and nothing in this method
' makes them visible.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region "Declarar las secciones"
    ''' <summary>
    ''' Must be called once, before any handler or other method reads the P64 controls. Calling it a
    ''' second time would create a new set of controls and a second Panel_DB_HS_64 on the form, and
    ''' the old one would stay in place.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_64()

        ' Creates every control first, before any property is set. The statements below link
        ' children to parents in both directions, so all of these objects must already exist.
        Panel_DB_HS_64 = New System.Windows.Forms.Panel
        Lbl_P64_01 = New System.Windows.Forms.Label
        Groupb_P64_01 = New controles.Groupb
        Groupb_P64_02 = New controles.Groupb
        Groupb_P64_03 = New controles.Groupb
        ' The TransPanel constructor receives the form's components container. Compare with Groupb
        ' and the standard controls, which are created without arguments.
        TPanel_P64_01_02 = New controles.TransPanel(components)
        Groupb_P64_01_06 = New controles.Groupb
        TPanel_P64_01_02_01 = New controles.TransPanel(components)
        Groupb_P64_01_07 = New controles.Groupb
        Control_advertencia_P64_02 = New controles.control_advertencia
        Label_P64_14 = New System.Windows.Forms.Label
        Label_P64_15 = New System.Windows.Forms.Label
        Label_P64_13 = New System.Windows.Forms.Label
        Radio_P64_01_Si_02_Si_01_Si = New controles.control_radio_flat
        Radio_P64_01_Si_02_Si_01_No = New controles.control_radio_flat
        Radio_P64_01_Si_02_Si = New controles.control_radio_flat
        Radio_P64_01_Si_02_No = New controles.control_radio_flat
        Label_P64_12 = New System.Windows.Forms.Label
        TPanel_P64_01_01 = New controles.TransPanel(components)
        Groupb_P64_01_02 = New controles.Groupb
        TPanel_P64_01_01_01 = New controles.TransPanel(components)
        Groupb_P64_01_03 = New controles.Groupb
        Control_advertencia_P64_01 = New controles.control_advertencia
        Label_P64_05 = New System.Windows.Forms.Label
        Label_P64_06 = New System.Windows.Forms.Label
        Label_P64_04 = New System.Windows.Forms.Label
        Radio_P64_01_Si_01_Si_01_Si = New controles.control_radio_flat
        Radio_P64_01_Si_01_Si_01_No = New controles.control_radio_flat
        Radio_P64_01_Si_01_Si = New controles.control_radio_flat
        Radio_P64_01_Si_01_No = New controles.control_radio_flat
        Label_P64_03 = New System.Windows.Forms.Label
        TPanel_P64_01 = New controles.TransPanel(components)
        Groupb_P64_01_01 = New controles.Groupb
        Radio_P64_01_Si = New controles.control_radio_flat
        Radio_P64_01_No = New controles.control_radio_flat
        Label_P64_02 = New System.Windows.Forms.Label
        ' SuspendLayout is called on every container that gets children, and on the form itself.
        ' Layout logic therefore does not run after each Controls.Add or Size change. Each call is
        ' matched by a ResumeLayout at the end of the method.
        Panel_DB_HS_64.SuspendLayout()
        Groupb_P64_01.SuspendLayout()
        Groupb_P64_02.SuspendLayout()
        Groupb_P64_03.SuspendLayout()
        TPanel_P64_01_02.SuspendLayout()
        Groupb_P64_01_06.SuspendLayout()
        TPanel_P64_01_02_01.SuspendLayout()
        Groupb_P64_01_07.SuspendLayout()
        TPanel_P64_01_01.SuspendLayout()
        Groupb_P64_01_02.SuspendLayout()
        TPanel_P64_01_01_01.SuspendLayout()
        Groupb_P64_01_03.SuspendLayout()
        TPanel_P64_01.SuspendLayout()
        Groupb_P64_01_01.SuspendLayout()
        ' Suspends the form as well, because Panel_DB_HS_64 is added to Me.Controls near the end
        ' of this method.
        Me.SuspendLayout()
        '
        'Panel_DB_HS_64
        '
        Panel_DB_HS_64.BackColor = System.Drawing.Color.White
        ' The page has two direct children: the title label across the top (y 8 to 48) and
        ' Groupb_P64_01 below it (starting at y 60), leaving a 12 px gap.
        Panel_DB_HS_64.Controls.Add(Lbl_P64_01)
        Panel_DB_HS_64.Controls.Add(Groupb_P64_01)
        Panel_DB_HS_64.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ' Placed at (8, 32) on the form with size 817x520. Every nested control's bounds are
        ' fitted inside this area.
        Panel_DB_HS_64.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS_64.Name = "Panel_DB_HS_64"
        Panel_DB_HS_64.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS_64.TabIndex = 473
        '
        'Lbl_P64_01
        '
        Lbl_P64_01.BackColor = System.Drawing.Color.White
        Lbl_P64_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The title keeps its own font, 11.25 pt bold Century Gothic, rather than the Tahoma used
        ' by the panel. It is 807 px wide from x=5, so it ends at 812, inside the panel's 817.
        Lbl_P64_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_P64_01.ForeColor = System.Drawing.Color.Black
        Lbl_P64_01.Location = New System.Drawing.Point(5, 8)
        Lbl_P64_01.Name = "Lbl_P64_01"
        Lbl_P64_01.Size = New System.Drawing.Size(807, 40)
        Lbl_P64_01.TabIndex = 128
        Lbl_P64_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Lbl_P64_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P64_01
        '
        Groupb_P64_01.BackColor = System.Drawing.Color.White
        Groupb_P64_01.BorderColor = System.Drawing.Color.Black
        ' The three group boxes are nested one inside the next, each at (4, 22) within its parent
        ' and each smaller than the one around it. Widths shrink from 809 to 801 to 792, so the
        ' right edges fall at 813, 805 and 796, all inside the parent. Heights run 456 at y=60
        ' (ending at 516 of 520), then 430 (ending at 452 of 456), then 404 (ending at 426 of
        ' 430).
        Groupb_P64_01.Controls.Add(Groupb_P64_02)
        Groupb_P64_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb_P64_01.Location = New System.Drawing.Point(4, 60)
        Groupb_P64_01.Name = "Groupb_P64_01"
        Groupb_P64_01.Size = New System.Drawing.Size(809, 456)
        Groupb_P64_01.TabIndex = 139
        Groupb_P64_01.TabStop = False
        Groupb_P64_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P64_02
        '
        Groupb_P64_02.BackColor = System.Drawing.Color.White
        Groupb_P64_02.BorderColor = System.Drawing.Color.Black
        Groupb_P64_02.Controls.Add(Groupb_P64_03)
        Groupb_P64_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb_P64_02.Location = New System.Drawing.Point(4, 22)
        Groupb_P64_02.Name = "Groupb_P64_02"
        Groupb_P64_02.Size = New System.Drawing.Size(801, 430)
        Groupb_P64_02.TabIndex = 167
        Groupb_P64_02.TabStop = False
        Groupb_P64_02.Text = "Muros (artículo 5.1.1)"
        '
        'Groupb_P64_03
        '
        Groupb_P64_03.BorderColor = System.Drawing.Color.Black
        ' Groupb_P64_03 holds the three question panels in two columns. The left column has
        ' TPanel_P64_01 at (5, 28). The right column has TPanel_P64_01_01 at (409, 28) and
        ' TPanel_P64_01_02 at (409, 224).
        Groupb_P64_03.Controls.Add(TPanel_P64_01_02)
        Groupb_P64_03.Controls.Add(TPanel_P64_01_01)
        Groupb_P64_03.Controls.Add(TPanel_P64_01)
        Groupb_P64_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb_P64_03.Location = New System.Drawing.Point(4, 22)
        Groupb_P64_03.Name = "Groupb_P64_03"
        Groupb_P64_03.Size = New System.Drawing.Size(792, 404)
        Groupb_P64_03.TabIndex = 144
        Groupb_P64_03.TabStop = False
        Groupb_P64_03.Text = "Condiciones del sellado de juntas (artículo 5.1.1.5)"
        '
        'TPanel_P64_01_02
        '
        TPanel_P64_01_02.Alto_fijo = 167
        TPanel_P64_01_02.Ancho_fijo = 379
        ' The light blue-grey tint (226, 236, 242) is repeated on every TransPanel, every inner
        ' group box, and both warning controls. A nested control therefore blends into its parent
        ' only while all of these values stay identical.
        TPanel_P64_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P64_01_02.Controls.Add(Groupb_P64_01_06)
        TPanel_P64_01_02.DATO10 = Nothing
        TPanel_P64_01_02.DATO11 = Nothing
        TPanel_P64_01_02.DATO11a = Nothing
        TPanel_P64_01_02.DATO12 = Nothing
        TPanel_P64_01_02.DATO3 = Nothing
        TPanel_P64_01_02.DATO8 = Nothing
        TPanel_P64_01_02.DATO9 = Nothing
        ' Stacked under TPanel_P64_01_01, which spans y 28 to 219. This panel starts at y 224,
        ' leaving a 5 px gap, and ends at 391, inside Groupb_P64_03's height of 404.
        TPanel_P64_01_02.Location = New System.Drawing.Point(409, 224)
        TPanel_P64_01_02.Name = "TPanel_P64_01_02"
        TPanel_P64_01_02.Size = New System.Drawing.Size(379, 167)
        TPanel_P64_01_02.TabIndex = 180
        ' Starts hidden, together with its radio buttons and the inner panel. Only TPanel_P64_01,
        ' the first question, is visible when this method returns.
        TPanel_P64_01_02.Visible = False
        '
        'Groupb_P64_01_06
        '
        Groupb_P64_01_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' The border colour (92, 120, 143) differs from the darker (46, 94, 124) used on the radio
        ' buttons. Both are repeated on every inner box and every radio in this method.
        Groupb_P64_01_06.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb_P64_01_06.Controls.Add(TPanel_P64_01_02_01)
        Groupb_P64_01_06.Controls.Add(Radio_P64_01_Si_02_Si)
        Groupb_P64_01_06.Controls.Add(Radio_P64_01_Si_02_No)
        Groupb_P64_01_06.Controls.Add(Label_P64_12)
        Groupb_P64_01_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Each inner group box sits at (-1, -8) and is larger than its panel. For example, 380x176
        ' inside a 379x167 panel spans y -8 to 167, past the panel's last row of 166. Part of the
        ' box's frame therefore lies outside the panel, where the parent clips the painting. Text
        ' is Nothing, so the box draws no caption.
        Groupb_P64_01_06.Location = New System.Drawing.Point(-1, -8)
        Groupb_P64_01_06.Name = "Groupb_P64_01_06"
        Groupb_P64_01_06.Size = New System.Drawing.Size(380, 176)
        Groupb_P64_01_06.TabIndex = 166
        Groupb_P64_01_06.TabStop = False
        Groupb_P64_01_06.Text = Nothing
        '
        'TPanel_P64_01_02_01
        '
        TPanel_P64_01_02_01.Alto_fijo = 97
        TPanel_P64_01_02_01.Ancho_fijo = 358
        TPanel_P64_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P64_01_02_01.Controls.Add(Groupb_P64_01_07)
        TPanel_P64_01_02_01.DATO10 = Nothing
        TPanel_P64_01_02_01.DATO11 = Nothing
        TPanel_P64_01_02_01.DATO11a = Nothing
        TPanel_P64_01_02_01.DATO12 = Nothing
        TPanel_P64_01_02_01.DATO3 = Nothing
        TPanel_P64_01_02_01.DATO8 = Nothing
        TPanel_P64_01_02_01.DATO9 = Nothing
        TPanel_P64_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At (18, 52) in Groupb_P64_01_06, this panel covers y 52 to 148. That lies between the Si
        ' radio at y 30 and the No radio at y 152, which is why No sits so far below Si.
        TPanel_P64_01_02_01.Location = New System.Drawing.Point(18, 52)
        TPanel_P64_01_02_01.Name = "TPanel_P64_01_02_01"
        TPanel_P64_01_02_01.Size = New System.Drawing.Size(358, 97)
        TPanel_P64_01_02_01.TabIndex = 171
        ' Hidden independently of its parent TPanel_P64_01_02, so showing the outer panel does not
        ' by itself show this inner question.
        TPanel_P64_01_02_01.Visible = False
        '
        'Groupb_P64_01_07
        '
        Groupb_P64_01_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb_P64_01_07.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' Groupb_P64_01_07 holds its own Si/No pair. This pair therefore never shares a parent
        ' container with Radio_P64_01_Si_02_Si and Radio_P64_01_Si_02_No in Groupb_P64_01_06.
        Groupb_P64_01_07.Controls.Add(Control_advertencia_P64_02)
        Groupb_P64_01_07.Controls.Add(Label_P64_14)
        Groupb_P64_01_07.Controls.Add(Label_P64_15)
        Groupb_P64_01_07.Controls.Add(Label_P64_13)
        Groupb_P64_01_07.Controls.Add(Radio_P64_01_Si_02_Si_01_Si)
        Groupb_P64_01_07.Controls.Add(Radio_P64_01_Si_02_Si_01_No)
        Groupb_P64_01_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb_P64_01_07.Location = New System.Drawing.Point(-1, -8)
        Groupb_P64_01_07.Name = "Groupb_P64_01_07"
        Groupb_P64_01_07.Size = New System.Drawing.Size(360, 106)
        Groupb_P64_01_07.TabIndex = 166
        Groupb_P64_01_07.TabStop = False
        Groupb_P64_01_07.Text = Nothing
        '
        'Control_advertencia_P64_02
        '
        Control_advertencia_P64_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' CorDeFondo is given the same tint as BackColor and the surrounding panel.
        Control_advertencia_P64_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P64_02.Cursor = System.Windows.Forms.Cursors.Hand
        ' The 24x24 icon is placed at (332, 78), so it spans y 78 to 102 beside the No radio at y
        ' 82. It ends at x 356 within the group's 360 width.
        Control_advertencia_P64_02.Location = New System.Drawing.Point(332, 78)
        ' The doubled quotes are Visual Basic's escape for a literal quote inside a string. The
        ' stored message contains the phrase in quotation marks.
        Control_advertencia_P64_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Control_advertencia_P64_02.Name = "Control_advertencia_P64_02"
        Control_advertencia_P64_02.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P64_02.TabIndex = 92
        ' Starts hidden. Setting it visible is left to code outside this method.
        Control_advertencia_P64_02.Visible = False
        '
        'Label_P64_14
        '
        Label_P64_14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Set in 8.25 pt, smaller than the 9 pt used elsewhere in the box. It starts at x 30, to
        ' the right of the single "-" label at x 22 on the same row.
        Label_P64_14.Location = New System.Drawing.Point(30, 46)
        Label_P64_14.Name = "Label_P64_14"
        Label_P64_14.Size = New System.Drawing.Size(318, 16)
        Label_P64_14.TabIndex = 89
        Label_P64_14.Text = "Deben aplicarse directamente en frío sobre las juntas."
        '
        'Label_P64_15
        '
        Label_P64_15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The dash label sits in front of the condition text at y 46. The inner silicone box
        ' repeats this pattern at y 44 with Label_P64_06 and Label_P64_05.
        Label_P64_15.Location = New System.Drawing.Point(22, 46)
        Label_P64_15.Name = "Label_P64_15"
        Label_P64_15.Size = New System.Drawing.Size(12, 16)
        Label_P64_15.TabIndex = 88
        Label_P64_15.Text = "-"
        '
        'Label_P64_13
        '
        Label_P64_13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_P64_13.Location = New System.Drawing.Point(8, 12)
        Label_P64_13.Name = "Label_P64_13"
        Label_P64_13.Size = New System.Drawing.Size(332, 30)
        Label_P64_13.TabIndex = 73
        ' The & _ splits one string literal across two source lines. The label still shows a
        ' single continuous question.
        Label_P64_13.Text = "¿En la ejecución de las Masillas asfálticas se cumplirán estas condiciones? (apar" & _
            "tado 5.1.1.5.4)"
        '
        'Radio_P64_01_Si_02_Si_01_Si
        '
        Radio_P64_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' In both nested follow-up questions, the default is Si (Tag "1") checked. The outer
        ' questions default to No instead.
        Radio_P64_01_Si_02_Si_01_Si.Checked = True
        Radio_P64_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P64_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 66)
        Radio_P64_01_Si_02_Si_01_Si.Name = "Radio_P64_01_Si_02_Si_01_Si"
        Radio_P64_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_Si_02_Si_01_Si.TabIndex = 0
        Radio_P64_01_Si_02_Si_01_Si.TabStop = True
        ' Every Si button in this method has Tag "1" and every No button has Tag "2". Any code
        ' that reads answers through Tag depends on this pairing staying consistent.
        Radio_P64_01_Si_02_Si_01_Si.Tag = "1"
        Radio_P64_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P64_01_Si_02_Si_01_No
        '
        Radio_P64_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P64_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P64_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 82)
        Radio_P64_01_Si_02_Si_01_No.Name = "Radio_P64_01_Si_02_Si_01_No"
        ' sAdvertencia is set only on the two inner No buttons. Its string is exactly the Name
        ' given to Control_advertencia_P64_02 above, so keep the two equal if either is renamed.
        Radio_P64_01_Si_02_Si_01_No.sAdvertencia = "Control_advertencia_P64_02"
        Radio_P64_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_Si_02_Si_01_No.TabIndex = 1
        Radio_P64_01_Si_02_Si_01_No.Tag = "2"
        Radio_P64_01_Si_02_Si_01_No.Text = "No"
        '
        'Radio_P64_01_Si_02_Si
        '
        Radio_P64_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P64_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The outer Si is at y 30, above the nested panel. The outer No is at y 152, below that
        ' panel's bottom of 149, and ends at 171 inside the group's 176 height.
        Radio_P64_01_Si_02_Si.Location = New System.Drawing.Point(16, 30)
        Radio_P64_01_Si_02_Si.Name = "Radio_P64_01_Si_02_Si"
        Radio_P64_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_Si_02_Si.TabIndex = 0
        Radio_P64_01_Si_02_Si.Tag = "1"
        Radio_P64_01_Si_02_Si.Text = "Si"
        '
        'Radio_P64_01_Si_02_No
        '
        Radio_P64_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The outer asphalt question starts with No checked. The checked button of each pair in
        ' this method is also the one given TabStop = True.
        Radio_P64_01_Si_02_No.Checked = True
        Radio_P64_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P64_01_Si_02_No.Location = New System.Drawing.Point(16, 152)
        Radio_P64_01_Si_02_No.Name = "Radio_P64_01_Si_02_No"
        Radio_P64_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_Si_02_No.TabIndex = 1
        Radio_P64_01_Si_02_No.TabStop = True
        Radio_P64_01_Si_02_No.Tag = "2"
        Radio_P64_01_Si_02_No.Text = "No"
        '
        'Label_P64_12
        '
        Label_P64_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_P64_12.Location = New System.Drawing.Point(8, 12)
        Label_P64_12.Name = "Label_P64_12"
        Label_P64_12.Size = New System.Drawing.Size(342, 16)
        Label_P64_12.TabIndex = 73
        Label_P64_12.Text = "¿Existen Masillas asfálticas? "
        '
        'TPanel_P64_01_01
        '
        TPanel_P64_01_01.Alto_fijo = 191
        TPanel_P64_01_01.Ancho_fijo = 379
        TPanel_P64_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P64_01_01.Controls.Add(Groupb_P64_01_02)
        TPanel_P64_01_01.DATO10 = Nothing
        TPanel_P64_01_01.DATO11 = Nothing
        TPanel_P64_01_01.DATO11a = Nothing
        TPanel_P64_01_01.DATO12 = Nothing
        TPanel_P64_01_01.DATO3 = Nothing
        TPanel_P64_01_01.DATO8 = Nothing
        TPanel_P64_01_01.DATO9 = Nothing
        ' The top slot of the right column, at (409, 28), level with TPanel_P64_01 on the left. It
        ' ends at 219, just above TPanel_P64_01_02 at 224.
        TPanel_P64_01_01.Location = New System.Drawing.Point(409, 28)
        TPanel_P64_01_01.Name = "TPanel_P64_01_01"
        TPanel_P64_01_01.Size = New System.Drawing.Size(379, 191)
        TPanel_P64_01_01.TabIndex = 179
        ' Hidden at start, like TPanel_P64_01_02.
        TPanel_P64_01_01.Visible = False
        '
        'Groupb_P64_01_02
        '
        Groupb_P64_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb_P64_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb_P64_01_02.Controls.Add(TPanel_P64_01_01_01)
        Groupb_P64_01_02.Controls.Add(Radio_P64_01_Si_01_Si)
        Groupb_P64_01_02.Controls.Add(Radio_P64_01_Si_01_No)
        Groupb_P64_01_02.Controls.Add(Label_P64_03)
        Groupb_P64_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb_P64_01_02.Location = New System.Drawing.Point(-1, -8)
        Groupb_P64_01_02.Name = "Groupb_P64_01_02"
        Groupb_P64_01_02.Size = New System.Drawing.Size(380, 200)
        Groupb_P64_01_02.TabIndex = 166
        Groupb_P64_01_02.TabStop = False
        Groupb_P64_01_02.Text = Nothing
        '
        'TPanel_P64_01_01_01
        '
        TPanel_P64_01_01_01.Alto_fijo = 121
        TPanel_P64_01_01_01.Ancho_fijo = 358
        TPanel_P64_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P64_01_01_01.Controls.Add(Groupb_P64_01_03)
        TPanel_P64_01_01_01.DATO10 = Nothing
        TPanel_P64_01_01_01.DATO11 = Nothing
        TPanel_P64_01_01_01.DATO11a = Nothing
        TPanel_P64_01_01_01.DATO12 = Nothing
        TPanel_P64_01_01_01.DATO3 = Nothing
        TPanel_P64_01_01_01.DATO8 = Nothing
        TPanel_P64_01_01_01.DATO9 = Nothing
        TPanel_P64_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Placed at (18, 52), so it covers y 52 to 172. The outer No radio is therefore at y 176,
        ' compared with 152 in the asphalt box.
        TPanel_P64_01_01_01.Location = New System.Drawing.Point(18, 52)
        TPanel_P64_01_01_01.Name = "TPanel_P64_01_01_01"
        TPanel_P64_01_01_01.Size = New System.Drawing.Size(358, 121)
        TPanel_P64_01_01_01.TabIndex = 171
        TPanel_P64_01_01_01.Visible = False
        '
        'Groupb_P64_01_03
        '
        Groupb_P64_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb_P64_01_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb_P64_01_03.Controls.Add(Control_advertencia_P64_01)
        Groupb_P64_01_03.Controls.Add(Label_P64_05)
        Groupb_P64_01_03.Controls.Add(Label_P64_06)
        Groupb_P64_01_03.Controls.Add(Label_P64_04)
        Groupb_P64_01_03.Controls.Add(Radio_P64_01_Si_01_Si_01_Si)
        Groupb_P64_01_03.Controls.Add(Radio_P64_01_Si_01_Si_01_No)
        Groupb_P64_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb_P64_01_03.Location = New System.Drawing.Point(-1, -8)
        Groupb_P64_01_03.Name = "Groupb_P64_01_03"
        Groupb_P64_01_03.Size = New System.Drawing.Size(360, 130)
        Groupb_P64_01_03.TabIndex = 166
        Groupb_P64_01_03.TabStop = False
        Groupb_P64_01_03.Text = Nothing
        '
        'Control_advertencia_P64_01
        '
        Control_advertencia_P64_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P64_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P64_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' Placed at y 102, 24 px lower than Control_advertencia_P64_02's y 78. This keeps it
        ' beside its No radio at y 106.
        Control_advertencia_P64_01.Location = New System.Drawing.Point(332, 102)
        Control_advertencia_P64_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Control_advertencia_P64_01.Name = "Control_advertencia_P64_01"
        Control_advertencia_P64_01.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P64_01.TabIndex = 92
        Control_advertencia_P64_01.Visible = False
        '
        'Label_P64_05
        '
        Label_P64_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The 42 px height holds the two-line condition text about joints over 5 mm. That pushes
        ' the Si/No pair down to y 90 and 106, compared with 66 and 82 in the asphalt box.
        Label_P64_05.Location = New System.Drawing.Point(30, 44)
        Label_P64_05.Name = "Label_P64_05"
        Label_P64_05.Size = New System.Drawing.Size(326, 42)
        Label_P64_05.TabIndex = 89
        Label_P64_05.Text = "En juntas mayores de 5 mm debe colocarse un relleno de un material no adherente a" & _
            " la masilla para obtener la sección adecuada."
        '
        'Label_P64_06
        '
        Label_P64_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_P64_06.Location = New System.Drawing.Point(22, 44)
        Label_P64_06.Name = "Label_P64_06"
        Label_P64_06.Size = New System.Drawing.Size(12, 16)
        Label_P64_06.TabIndex = 88
        Label_P64_06.Text = "-"
        '
        'Label_P64_04
        '
        Label_P64_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_P64_04.Location = New System.Drawing.Point(8, 12)
        Label_P64_04.Name = "Label_P64_04"
        Label_P64_04.Size = New System.Drawing.Size(332, 30)
        Label_P64_04.TabIndex = 73
        Label_P64_04.Text = "¿En la ejecución de las Masillas a base de siliconas se cumplirán estas condicion" & _
            "es? (apartado 5.1.1.5.2)"
        '
        'Radio_P64_01_Si_01_Si_01_Si
        '
        Radio_P64_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' The default is the same as the asphalt inner pair: Si checked, No unchecked, and the
        ' warning icon hidden.
        Radio_P64_01_Si_01_Si_01_Si.Checked = True
        Radio_P64_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P64_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Radio_P64_01_Si_01_Si_01_Si.Name = "Radio_P64_01_Si_01_Si_01_Si"
        Radio_P64_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_Si_01_Si_01_Si.TabIndex = 0
        Radio_P64_01_Si_01_Si_01_Si.TabStop = True
        Radio_P64_01_Si_01_Si_01_Si.Tag = "1"
        Radio_P64_01_Si_01_Si_01_Si.Text = "Si"
        '
        'Radio_P64_01_Si_01_Si_01_No
        '
        Radio_P64_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P64_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P64_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Radio_P64_01_Si_01_Si_01_No.Name = "Radio_P64_01_Si_01_Si_01_No"
        ' Points at Control_advertencia_P64_01, the icon in this same Groupb_P64_01_03, not the
        ' one used by the asphalt question.
        Radio_P64_01_Si_01_Si_01_No.sAdvertencia = "Control_advertencia_P64_01"
        Radio_P64_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_Si_01_Si_01_No.TabIndex = 1
        Radio_P64_01_Si_01_Si_01_No.Tag = "2"
        Radio_P64_01_Si_01_Si_01_No.Text = "No"
        '
        'Radio_P64_01_Si_01_Si
        '
        Radio_P64_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P64_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P64_01_Si_01_Si.Location = New System.Drawing.Point(16, 30)
        Radio_P64_01_Si_01_Si.Name = "Radio_P64_01_Si_01_Si"
        Radio_P64_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_Si_01_Si.TabIndex = 0
        Radio_P64_01_Si_01_Si.Tag = "1"
        Radio_P64_01_Si_01_Si.Text = "Si"
        '
        'Radio_P64_01_Si_01_No
        '
        Radio_P64_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P64_01_Si_01_No.Checked = True
        Radio_P64_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At y 176 this button spans 176 to 195, just inside Groupb_P64_01_02's height of 200.
        Radio_P64_01_Si_01_No.Location = New System.Drawing.Point(16, 176)
        Radio_P64_01_Si_01_No.Name = "Radio_P64_01_Si_01_No"
        Radio_P64_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_Si_01_No.TabIndex = 1
        Radio_P64_01_Si_01_No.TabStop = True
        Radio_P64_01_Si_01_No.Tag = "2"
        Radio_P64_01_Si_01_No.Text = "No"
        '
        'Label_P64_03
        '
        Label_P64_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_P64_03.Location = New System.Drawing.Point(8, 12)
        Label_P64_03.Name = "Label_P64_03"
        Label_P64_03.Size = New System.Drawing.Size(342, 16)
        Label_P64_03.TabIndex = 73
        Label_P64_03.Text = "¿Existen Masillas a base de siliconas? "
        '
        'TPanel_P64_01
        '
        TPanel_P64_01.Alto_fijo = 77
        TPanel_P64_01.Ancho_fijo = 379
        TPanel_P64_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P64_01.Controls.Add(Groupb_P64_01_01)
        TPanel_P64_01.DATO10 = Nothing
        TPanel_P64_01.DATO11 = Nothing
        TPanel_P64_01.DATO11a = Nothing
        TPanel_P64_01.DATO12 = Nothing
        TPanel_P64_01.DATO3 = Nothing
        TPanel_P64_01.DATO8 = Nothing
        TPanel_P64_01.DATO9 = Nothing
        ' In the left column at (5, 28). Its right edge at 384 stays clear of the right column
        ' starting at 409.
        TPanel_P64_01.Location = New System.Drawing.Point(5, 28)
        TPanel_P64_01.Name = "TPanel_P64_01"
        TPanel_P64_01.Size = New System.Drawing.Size(379, 77)
        TPanel_P64_01.TabIndex = 178
        '
        'Groupb_P64_01_01
        '
        Groupb_P64_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb_P64_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb_P64_01_01.Controls.Add(Radio_P64_01_Si)
        Groupb_P64_01_01.Controls.Add(Radio_P64_01_No)
        Groupb_P64_01_01.Controls.Add(Label_P64_02)
        Groupb_P64_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The same (-1, -8) offset as the other inner boxes. Here it is 380x86 around a 379x77
        ' panel, so the box spans y -8 to 77, one row past the panel's last row of 76.
        Groupb_P64_01_01.Location = New System.Drawing.Point(-1, -8)
        Groupb_P64_01_01.Name = "Groupb_P64_01_01"
        Groupb_P64_01_01.Size = New System.Drawing.Size(380, 86)
        Groupb_P64_01_01.TabIndex = 166
        Groupb_P64_01_01.TabStop = False
        Groupb_P64_01_01.Text = Nothing
        '
        'Radio_P64_01_Si
        '
        Radio_P64_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P64_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The question "¿Se ejecutará sellado de juntas?" has Si at y 46 and No at y 62, below a
        ' 30 px tall label starting at y 12.
        Radio_P64_01_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P64_01_Si.Name = "Radio_P64_01_Si"
        Radio_P64_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_Si.TabIndex = 0
        Radio_P64_01_Si.Tag = "1"
        Radio_P64_01_Si.Text = "Si"
        '
        'Radio_P64_01_No
        '
        Radio_P64_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P64_01_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The page opens with No checked on the first question and both follow-up panels hidden.
        Radio_P64_01_No.Checked = True
        Radio_P64_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P64_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P64_01_No.Location = New System.Drawing.Point(16, 62)
        Radio_P64_01_No.Name = "Radio_P64_01_No"
        Radio_P64_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P64_01_No.TabIndex = 1
        Radio_P64_01_No.TabStop = True
        Radio_P64_01_No.Tag = "2"
        Radio_P64_01_No.Text = "No"
        '
        'Label_P64_02
        '
        Label_P64_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_P64_02.Location = New System.Drawing.Point(8, 12)
        Label_P64_02.Name = "Label_P64_02"
        Label_P64_02.Size = New System.Drawing.Size(342, 30)
        Label_P64_02.TabIndex = 73
        Label_P64_02.Text = "¿Se ejecutará sellado de juntas?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Panel_DB_HS_64)
        ' Layout resumes from the innermost containers outward: each inner group box, then its
        ' TransPanel, and so on up to the page panel and the form. Passing False means no layout
        ' pass is forced here; one is left to happen later.
        Groupb_P64_01_01.ResumeLayout(False)
        TPanel_P64_01.ResumeLayout(False)
        Groupb_P64_01_03.ResumeLayout(False)
        TPanel_P64_01_01_01.ResumeLayout(False)
        Groupb_P64_01_02.ResumeLayout(False)
        TPanel_P64_01_01.ResumeLayout(False)
        Groupb_P64_01_07.ResumeLayout(False)
        TPanel_P64_01_02_01.ResumeLayout(False)
        Groupb_P64_01_06.ResumeLayout(False)
        TPanel_P64_01_02.ResumeLayout(False)
        Groupb_P64_03.ResumeLayout(False)
        Groupb_P64_02.ResumeLayout(False)
        Groupb_P64_01.ResumeLayout(False)
        ' The page panel resumes after all its descendants and just before the form. This reverses
        ' the order in which SuspendLayout was called at the top.
        Panel_DB_HS_64.ResumeLayout(False)
        ' This closes the form's suspension, which began before Panel_DB_HS_64 was added to
        ' Me.Controls.
        Me.ResumeLayout(False)

End Sub

#End Region

End Class
