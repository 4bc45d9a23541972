' Builds one page of the form in code: a white panel with a title, then nested frames for the roof
' part of the moisture-protection section, holding three yes/no questions. Each question uses two
' TransPanels side by side. The base panel holds the question and its Si/No pair, and the
' follow-up panel, which starts hidden, holds a second question, its own Si/No pair, a warning
' icon and, for the vapour barrier, a short list of conditions. The base "Si" radio and the
' follow-up "No" radio refer to other controls only through Name strings in sPanel and
' sAdvertencia, so those strings and the Name values must change together. The method constructs
' every control and suspends layout on each container and on the form. It then configures each
' container from the outside in and adds its children, attaches the panel to the form, and resumes
' layout in the order it was suspended.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Builds the moisture-protection page by hand. It holds three yes/no questions, and each has a
    ''' follow-up panel that starts hidden. Question 01 (slopes) lives in Groupb_P72_03, question 02
    ''' (vapour barrier) in Groupb_P72_05, and question 03 (insulation) in Groupb_P72_04. The group
    ''' numbers therefore follow neither the question numbers nor the top-to-bottom order.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_72()

        ' Every control is created before any property or parent is set, so each Controls.Add
        ' below refers to an existing instance.
        Me.Panel_DB_HS_72 = New System.Windows.Forms.Panel()
        ' Every question, condition and title text on the page is a plain
        ' System.Windows.Forms.Label. The frames, panels, radios and icons all come from the
        ' controles namespace.
        Me.Lbl_P72_01 = New System.Windows.Forms.Label()
        ' Construction follows the containment tree depth first. The outer group comes first, then
        ' the 5.1.4 group, then each question group with its follow-up panel and contents, and
        ' then its base panel and contents. Creation order has no effect on layout; only
        ' Controls.Add and Location decide that.
        Me.Groupb_P72_01 = New controles.Groupb()
        Me.Groupb_P72_02 = New controles.Groupb()
        ' The question groups are created in the order they are later added to Groupb_P72_02 (04,
        ' 05, 03), not in their top-to-bottom order. Groupb_P72_04 ends up lowest on the page, at
        ' y 322.
        Me.Groupb_P72_04 = New controles.Groupb()
        ' Every TransPanel is constructed with Me.components, so it receives whatever that
        ' container holds when this method runs. Create the container before calling this.
        Me.TPanel_P72_03_01 = New controles.TransPanel(Me.components)
        ' For each question the follow-up side (the TransPanel ending in _01 and its inner group)
        ' is created before the base side, matching the order in which the two are added to their
        ' question group.
        Me.Groupb_P72_04_02 = New controles.Groupb()
        Me.Radio_P72_03_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P72_03_Si_01_No = New controles.control_radio_flat()
        Me.Label_P72_09 = New System.Windows.Forms.Label()
        ' Three control_advertencia instances are created, one inside each follow-up group. No
        ' base group has one.
        Me.Control_advertencia_P72_03 = New controles.control_advertencia()
        Me.TPanel_P72_03 = New controles.TransPanel(Me.components)
        Me.Groupb_P72_04_01 = New controles.Groupb()
        Me.Radio_P72_03_Si = New controles.control_radio_flat()
        Me.Radio_P72_03_No = New controles.control_radio_flat()
        Me.Label_P72_08 = New System.Windows.Forms.Label()
        ' Only two help icons exist, one in the base group of the insulation question and one in
        ' the base group of the vapour-barrier question.
        Me.Control_interrogacion_P72_01 = New controles.Control_interrogacion()
        Me.Groupb_P72_05 = New controles.Groupb()
        Me.TPanel_P72_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P72_05_02 = New controles.Groupb()
        ' Labels 17 to 20 make up the condition list inside the vapour-barrier follow-up group.
        ' Labels 19 and 20 are the "-" bullets, and 17 and 18 are the condition texts.
        Me.Label_P72_18 = New System.Windows.Forms.Label()
        Me.Label_P72_20 = New System.Windows.Forms.Label()
        Me.Label_P72_17 = New System.Windows.Forms.Label()
        Me.Label_P72_19 = New System.Windows.Forms.Label()
        Me.Radio_P72_02_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P72_02_Si_01_No = New controles.control_radio_flat()
        Me.Label_P72_07 = New System.Windows.Forms.Label()
        Me.Control_advertencia_P72_02 = New controles.control_advertencia()
        Me.TPanel_P72_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P72_05_01 = New controles.Groupb()
        Me.Control_interrogacion_P72_02 = New controles.Control_interrogacion()
        Me.Radio_P72_02_Si = New controles.control_radio_flat()
        Me.Radio_P72_02_No = New controles.control_radio_flat()
        Me.Label_P72_06 = New System.Windows.Forms.Label()
        Me.Groupb_P72_03 = New controles.Groupb()
        Me.TPanel_P72_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P72_01_02 = New controles.Groupb()
        Me.Radio_P72_01_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P72_01_Si_01_No = New controles.control_radio_flat()
        Me.Label_P72_03 = New System.Windows.Forms.Label()
        Me.Control_advertencia_P72_01 = New controles.control_advertencia()
        Me.TPanel_P72_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P72_01_01 = New controles.Groupb()
        Me.Radio_P72_01_Si = New controles.control_radio_flat()
        Me.Radio_P72_01_No = New controles.control_radio_flat()
        Me.Label_P72_02 = New System.Windows.Forms.Label()
        ' Layout is suspended on every container, and on the form, before children are added and
        ' positioned. This stops each property set from triggering its own layout pass.
        Me.Panel_DB_HS_72.SuspendLayout()
        ' The suspend calls cover one Panel, 11 Groupb and 6 TransPanel, in the same order in
        ' which they were constructed. The end of the method resumes them in that same order.
        ' Labels, radios and icons receive no children here and are not suspended.
        Me.Groupb_P72_01.SuspendLayout()
        Me.Groupb_P72_02.SuspendLayout()
        Me.Groupb_P72_04.SuspendLayout()
        Me.TPanel_P72_03_01.SuspendLayout()
        Me.Groupb_P72_04_02.SuspendLayout()
        Me.TPanel_P72_03.SuspendLayout()
        Me.Groupb_P72_04_01.SuspendLayout()
        Me.Groupb_P72_05.SuspendLayout()
        Me.TPanel_P72_02_01.SuspendLayout()
        Me.Groupb_P72_05_02.SuspendLayout()
        Me.TPanel_P72_02.SuspendLayout()
        Me.Groupb_P72_05_01.SuspendLayout()
        Me.Groupb_P72_03.SuspendLayout()
        Me.TPanel_P72_01_01.SuspendLayout()
        Me.Groupb_P72_01_02.SuspendLayout()
        Me.TPanel_P72_01.SuspendLayout()
        Me.Groupb_P72_01_01.SuspendLayout()
        ' The form's own layout is suspended last and resumed last, so it stays suspended across
        ' the Me.Controls.Add that attaches the page panel.
        Me.SuspendLayout()
        '
        'Panel_DB_HS_72
        '
        Me.Panel_DB_HS_72.BackColor = System.Drawing.Color.White
        ' The title is added before the outer group. In WinForms the earlier child in a Controls
        ' collection is drawn on top, but these two do not overlap vertically, so the order has no
        ' visible effect.
        Me.Panel_DB_HS_72.Controls.Add(Me.Lbl_P72_01)
        Me.Panel_DB_HS_72.Controls.Add(Me.Groupb_P72_01)
        ' Font is an ambient property in WinForms: a child that sets no Font takes its parent's.
        ' Every Label, Groupb and radio on this page sets its own Font, so this Tahoma 10 reaches
        ' only controls that set none and that have no nearer parent that sets one.
        Me.Panel_DB_HS_72.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ' The page's top-left corner is at (8, 32) in the form's client area. With its size it
        ' covers x 8 to 825 and y 32 to 552 of the form.
        Me.Panel_DB_HS_72.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_72.Name = "Panel_DB_HS_72"
        ' The title label spans 5 + 807 = 812 and the outer group ends at 60 + 456 = 516. Both fit
        ' inside this 817 x 520 panel.
        Me.Panel_DB_HS_72.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_72.TabIndex = 478
        '
        'Lbl_P72_01
        '
        Me.Lbl_P72_01.BackColor = System.Drawing.Color.White
        ' FixedSingle draws a single-line border around the title box, so the box's 807 x 40
        ' outline is visible against the white panel.
        Me.Lbl_P72_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The 11.25! literal is a Single, the type the Font constructor takes, and
        ' GraphicsUnit.Point makes it a size in points rather than pixels. Every Font on the page
        ' is built the same way.
        Me.Lbl_P72_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P72_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P72_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P72_01.Name = "Lbl_P72_01"
        ' With a height of 40 and MiddleCenter alignment, a one-line title sits centred both ways
        ' inside the bordered box.
        Me.Lbl_P72_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P72_01.TabIndex = 128
        Me.Lbl_P72_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P72_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P72_01
        '
        Me.Groupb_P72_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P72_01.BorderColor = System.Drawing.Color.Black
        ' Groupb_P72_01 has one child, the 5.1.4 group, so on its own it adds only the outer 5.1
        ' frame and its caption.
        Me.Groupb_P72_01.Controls.Add(Me.Groupb_P72_02)
        Me.Groupb_P72_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' x 4 plus width 809 reaches 813, which leaves 4 px before the right edge of the 817 px
        ' panel. The left margin is also 4 px.
        Me.Groupb_P72_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P72_01.Name = "Groupb_P72_01"
        ' Section 5.1 starts at y 60, below the title label that ends at 8 + 40 = 48.
        Me.Groupb_P72_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P72_01.TabIndex = 139
        ' TabStop = False stops the frame itself from taking focus, so Tab moves into its
        ' children. Every Groupb on this page sets it.
        Me.Groupb_P72_01.TabStop = False
        Me.Groupb_P72_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P72_02
        '
        Me.Groupb_P72_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P72_02.BorderColor = System.Drawing.Color.Black
        ' The question groups are added bottom first (insulation at 322, vapour barrier at 146,
        ' slopes at 22). Their screen positions come only from each group's Location, and the
        ' groups do not overlap.
        Me.Groupb_P72_02.Controls.Add(Me.Groupb_P72_04)
        Me.Groupb_P72_02.Controls.Add(Me.Groupb_P72_05)
        Me.Groupb_P72_02.Controls.Add(Me.Groupb_P72_03)
        Me.Groupb_P72_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Offset (4, 22) inside Groupb_P72_01. Width 801 ends at 805, 4 px short of the 809 px
        ' parent, which matches the 4 px left margin.
        Me.Groupb_P72_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P72_02.Name = "Groupb_P72_02"
        ' 22 + 430 = 452 keeps section 5.1.4 inside the 456 px outer group.
        Me.Groupb_P72_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P72_02.TabIndex = 167
        Me.Groupb_P72_02.TabStop = False
        Me.Groupb_P72_02.Text = "Cubiertas (artículo 5.1.4)"
        '
        'Groupb_P72_04
        '
        Me.Groupb_P72_04.BorderColor = System.Drawing.Color.Black
        ' The hidden follow-up and the base panel do not overlap. The order in which they are
        ' added only sets their z-order.
        Me.Groupb_P72_04.Controls.Add(Me.TPanel_P72_03_01)
        Me.Groupb_P72_04.Controls.Add(Me.TPanel_P72_03)
        Me.Groupb_P72_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P72_04.Location = New System.Drawing.Point(4, 322)
        Me.Groupb_P72_04.Name = "Groupb_P72_04"
        ' Every question group is 28 + panel height + 5 tall. Here that is 28 + 71 + 5 = 104. The
        ' vapour-barrier group is 28 + 137 + 5 = 170, and the slopes group is 28 + 85 + 5 = 118. A
        ' change to a panel height means a change to its group height, and then to the stacking of
        ' the groups below it.
        Me.Groupb_P72_04.Size = New System.Drawing.Size(792, 104)
        ' Inside Groupb_P72_02 the TabIndex values are 144 (slopes), 146 (vapour barrier) and 147
        ' (insulation). Tab therefore moves through the questions top to bottom even though they
        ' were added in the reverse order.
        Me.Groupb_P72_04.TabIndex = 147
        Me.Groupb_P72_04.TabStop = False
        Me.Groupb_P72_04.Text = "Condiciones del aislante térmico (artículo 5.1.4.3)"
        '
        'TPanel_P72_03_01
        '
        Me.TPanel_P72_03_01.Alto_fijo = 71
        Me.TPanel_P72_03_01.Ancho_fijo = 379
        Me.TPanel_P72_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P72_03_01.Controls.Add(Me.Groupb_P72_04_02)
        ' All six TransPanels on the page set the same seven DATO properties to Nothing, in the
        ' same order.
        Me.TPanel_P72_03_01.DATO10 = Nothing
        Me.TPanel_P72_03_01.DATO11 = Nothing
        Me.TPanel_P72_03_01.DATO11a = Nothing
        Me.TPanel_P72_03_01.DATO12 = Nothing
        Me.TPanel_P72_03_01.DATO3 = Nothing
        Me.TPanel_P72_03_01.DATO8 = Nothing
        Me.TPanel_P72_03_01.DATO9 = Nothing
        ' Each follow-up panel sits to the right of its base question. The base panel starts at x
        ' 5 and ends at 5 + 379 = 384. This one starts at 409 and ends at 409 + 379 = 788, inside
        ' the 792-wide group.
        Me.TPanel_P72_03_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P72_03_01.Name = "TPanel_P72_03_01"
        Me.TPanel_P72_03_01.Size = New System.Drawing.Size(379, 71)
        ' Within Groupb_P72_04 the base panel has TabIndex 178 and this follow-up has 180. In the
        ' slopes question the follow-up uses 179 in the same role. Either way, the higher value
        ' puts the follow-up after its base question.
        Me.TPanel_P72_03_01.TabIndex = 180
        ' This starts hidden to match the default answer, "No", checked on Radio_P72_03_No. If that
        ' default becomes "Si", change this too, so the page opens in a state that agrees with its
        ' answers.
        Me.TPanel_P72_03_01.Visible = False
        '
        'Groupb_P72_04_02
        '
        Me.Groupb_P72_04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' The inner groups use border colour (92, 120, 143), while the section and question groups
        ' above them use Black. All six inner groups on the page follow this split.
        Me.Groupb_P72_04_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' The two radios are added before the question label and the warning icon. Among these
        ' four children, the order only decides which is drawn on top.
        Me.Groupb_P72_04_02.Controls.Add(Me.Radio_P72_03_Si_01_Si)
        Me.Groupb_P72_04_02.Controls.Add(Me.Radio_P72_03_Si_01_No)
        Me.Groupb_P72_04_02.Controls.Add(Me.Label_P72_09)
        Me.Groupb_P72_04_02.Controls.Add(Me.Control_advertencia_P72_03)
        ' Inner groups keep the bold 9 pt Tahoma of their question group, while their labels and
        ' radios set the regular style of the same size.
        Me.Groupb_P72_04_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The group sits at (-1, -8) and is 9 px taller than its panel (80 against 71). This
        ' pushes its top strip and its left edge outside the TransPanel, and the group ends at -8
        ' + 80 = 72, one pixel past the 71 px panel. The other inner groups on this page use the
        ' same offset and the same extra 9 px.
        Me.Groupb_P72_04_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P72_04_02.Name = "Groupb_P72_04_02"
        Me.Groupb_P72_04_02.Size = New System.Drawing.Size(380, 80)
        Me.Groupb_P72_04_02.TabIndex = 166
        Me.Groupb_P72_04_02.TabStop = False
        ' Text = Nothing leaves the inner frame without a caption. The question wording comes from
        ' the label placed inside it instead.
        Me.Groupb_P72_04_02.Text = Nothing
        '
        'Radio_P72_03_Si_01_Si
        '
        Me.Radio_P72_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' The follow-up defaults to "Si". The warning icon, which is named by the "No" answer
        ' below, therefore starts hidden.
        Me.Radio_P72_03_Si_01_Si.Checked = True
        Me.Radio_P72_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Si sits directly under the question label (12 + 30 = 42), and No sits 16 px lower at 58.
        ' Every Si/No pair on the page keeps the same 16 px step (42/58, 56/72, 108/124).
        Me.Radio_P72_03_Si_01_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P72_03_Si_01_Si.Name = "Radio_P72_03_Si_01_Si"
        ' Width 305 from x 16 ends at 321, which keeps the radio text clear of the icon column
        ' between 350 and 376.
        Me.Radio_P72_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        ' TabIndex restarts at 0 here because WinForms orders tabbing within each parent
        ' separately.
        Me.Radio_P72_03_Si_01_Si.TabIndex = 0
        ' In every Si/No pair on this page, only the radio set to Checked also sets TabStop =
        ' True. Its partner leaves TabStop unset.
        Me.Radio_P72_03_Si_01_Si.TabStop = True
        ' Every Si/No pair on this page uses the same tags: "1" for Si and "2" for No. Keep this
        ' coding on any new pair.
        Me.Radio_P72_03_Si_01_Si.Tag = "1"
        Me.Radio_P72_03_Si_01_Si.Text = "Si"
        '
        'Radio_P72_03_Si_01_No
        '
        Me.Radio_P72_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_03_Si_01_No.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P72_03_Si_01_No.Name = "Radio_P72_03_Si_01_No"
        ' sAdvertencia holds the Name of the warning icon in this same group as a string. It must
        ' stay identical to Control_advertencia_P72_03's Name for the "No" answer and its icon to
        ' correspond.
        Me.Radio_P72_03_Si_01_No.sAdvertencia = "Control_advertencia_P72_03"
        Me.Radio_P72_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_03_Si_01_No.TabIndex = 1
        Me.Radio_P72_03_Si_01_No.Tag = "2"
        Me.Radio_P72_03_Si_01_No.Text = "No"
        '
        'Label_P72_09
        '
        Me.Label_P72_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Question labels start at (8, 12) in group coordinates. Because of the group's (-1, -8)
        ' offset, that is (7, 4) inside the TransPanel.
        Me.Label_P72_09.Location = New System.Drawing.Point(8, 12)
        Me.Label_P72_09.Name = "Label_P72_09"
        Me.Label_P72_09.Size = New System.Drawing.Size(342, 30)
        Me.Label_P72_09.TabIndex = 73
        ' This follow-up question is seen only while TPanel_P72_03_01 is visible, and that panel
        ' starts hidden.
        Me.Label_P72_09.Text = "¿El aislante térmico se colocará de forma continua y estable? (apartado 5.1.4.3)"
        '
        'Control_advertencia_P72_03
        '
        Me.Control_advertencia_P72_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' CorDeFondo repeats the panel colour (226, 236, 242) that is also used by BackColor, the
        ' TransPanel and the enclosing Groupb. Change all of them together.
        Me.Control_advertencia_P72_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' The Hand cursor appears while the mouse is over the icon. Every warning and help icon on
        ' the page sets it.
        Me.Control_advertencia_P72_03.Cursor = System.Windows.Forms.Cursors.Hand
        ' At x 352 with size 24, the icon ends at 376, inside the 380-wide group. At y 54 it sits
        ' level with the No radio, which starts at 58.
        Me.Control_advertencia_P72_03.Location = New System.Drawing.Point(352, 54)
        ' The doubled quotes are VB's escape for one quote character, so the message reads
        ' ADVERTENCIA: "Se deben cumplir las condiciones". followed by the final full stop. All
        ' three warning icons carry this exact text.
        Me.Control_advertencia_P72_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P72_03.Name = "Control_advertencia_P72_03"
        Me.Control_advertencia_P72_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P72_03.TabIndex = 92
        Me.Control_advertencia_P72_03.Visible = False
        '
        'TPanel_P72_03
        '
        Me.TPanel_P72_03.Alto_fijo = 71
        Me.TPanel_P72_03.Ancho_fijo = 379
        Me.TPanel_P72_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P72_03.Controls.Add(Me.Groupb_P72_04_01)
        Me.TPanel_P72_03.DATO10 = Nothing
        Me.TPanel_P72_03.DATO11 = Nothing
        Me.TPanel_P72_03.DATO11a = Nothing
        Me.TPanel_P72_03.DATO12 = Nothing
        Me.TPanel_P72_03.DATO3 = Nothing
        Me.TPanel_P72_03.DATO8 = Nothing
        Me.TPanel_P72_03.DATO9 = Nothing
        ' Both panels of every question sit at y 28 of their question group, this base panel at x
        ' 5. A new question should keep the same 28 px top offset so that the group-height rule
        ' still holds.
        Me.TPanel_P72_03.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P72_03.Name = "TPanel_P72_03"
        Me.TPanel_P72_03.Size = New System.Drawing.Size(379, 71)
        Me.TPanel_P72_03.TabIndex = 178
        '
        'Groupb_P72_04_01
        '
        Me.Groupb_P72_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P72_04_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' The radios are added first and the help icon last. In the vapour-barrier base group the
        ' help icon is added first. That difference only changes drawing order.
        Me.Groupb_P72_04_01.Controls.Add(Me.Radio_P72_03_Si)
        Me.Groupb_P72_04_01.Controls.Add(Me.Radio_P72_03_No)
        Me.Groupb_P72_04_01.Controls.Add(Me.Label_P72_08)
        Me.Groupb_P72_04_01.Controls.Add(Me.Control_interrogacion_P72_01)
        Me.Groupb_P72_04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P72_04_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P72_04_01.Name = "Groupb_P72_04_01"
        Me.Groupb_P72_04_01.Size = New System.Drawing.Size(380, 80)
        Me.Groupb_P72_04_01.TabIndex = 166
        Me.Groupb_P72_04_01.TabStop = False
        Me.Groupb_P72_04_01.Text = Nothing
        '
        'Radio_P72_03_Si
        '
        Me.Radio_P72_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The base pair uses the same 42 and 58 as the follow-up pair, so the Si and No rows line
        ' up across the two panels of the insulation question.
        Me.Radio_P72_03_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P72_03_Si.Name = "Radio_P72_03_Si"
        Me.Radio_P72_03_Si.Size = New System.Drawing.Size(305, 19)
        ' sPanel holds the Name of the follow-up panel, "TPanel_P72_03_01", as plain text rather
        ' than as a reference. If that panel is renamed, this string must be changed to match.
        ' Nothing in this method checks that the two agree.
        Me.Radio_P72_03_Si.sPanel = "TPanel_P72_03_01"
        Me.Radio_P72_03_Si.TabIndex = 0
        Me.Radio_P72_03_Si.Tag = "1"
        Me.Radio_P72_03_Si.Text = "Si"
        '
        'Radio_P72_03_No
        '
        Me.Radio_P72_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_03_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The default answer is "No", which is why TPanel_P72_03_01 starts with Visible = False.
        ' Keep the two in step.
        Me.Radio_P72_03_No.Checked = True
        Me.Radio_P72_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_03_No.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P72_03_No.Name = "Radio_P72_03_No"
        Me.Radio_P72_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_03_No.TabIndex = 1
        ' This is the checked radio of its pair, which is why it, and not Radio_P72_03_Si, carries
        ' the explicit TabStop = True.
        Me.Radio_P72_03_No.TabStop = True
        Me.Radio_P72_03_No.Tag = "2"
        Me.Radio_P72_03_No.Text = "No"
        '
        'Label_P72_08
        '
        Me.Label_P72_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P72_08.Location = New System.Drawing.Point(8, 12)
        Me.Label_P72_08.Name = "Label_P72_08"
        Me.Label_P72_08.Size = New System.Drawing.Size(342, 30)
        Me.Label_P72_08.TabIndex = 73
        ' This question is one short line, while its follow-up at the same position needs the full
        ' 342 x 30 label for its longer text.
        Me.Label_P72_08.Text = "¿Existe aislante térmico? "
        '
        'Control_interrogacion_P72_01
        '
        Me.Control_interrogacion_P72_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' The help icon repeats the panel colour in both BackColor and CorDeFondo, the same way
        ' the warning icons do. A change of panel colour reaches these properties as well.
        Me.Control_interrogacion_P72_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P72_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' The help icon starts at 350, exactly where the 342-wide question label ends (8 + 342).
        ' With size 26 it ends at 376.
        Me.Control_interrogacion_P72_01.Location = New System.Drawing.Point(350, 12)
        ' The message is one string split across two source lines with &. The pieces join with no
        ' added space, so "W/(" and "m•K)" read as "W/(m•K)".
        Me.Control_interrogacion_P72_01.mensaxe = "Aislante térmico: elemento que tiene una conductividad térmica menor que 0,060 W/(" &
    "m•K) y una resistencia térmica mayor que 0,25 m²•K/W."
        Me.Control_interrogacion_P72_01.Name = "Control_interrogacion_P72_01"
        ' Help icons are 26 px square and warning icons are 24 px. Starting at x 350 and x 352
        ' respectively, both end at 376, inside the 380 px inner group.
        Me.Control_interrogacion_P72_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P72_01.TabIndex = 102
        '
        'Groupb_P72_05
        '
        Me.Groupb_P72_05.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P72_05.Controls.Add(Me.TPanel_P72_02_01)
        Me.Groupb_P72_05.Controls.Add(Me.TPanel_P72_02)
        Me.Groupb_P72_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P72_05.Location = New System.Drawing.Point(4, 146)
        Me.Groupb_P72_05.Name = "Groupb_P72_05"
        ' 170 = 28 + 137 + 5, the same height rule as the other two question groups.
        Me.Groupb_P72_05.Size = New System.Drawing.Size(792, 170)
        Me.Groupb_P72_05.TabIndex = 146
        Me.Groupb_P72_05.TabStop = False
        Me.Groupb_P72_05.Text = "Condiciones de la barrera contra el vapor (artículo 5.1.4.2)"
        '
        'TPanel_P72_02_01
        '
        Me.TPanel_P72_02_01.Alto_fijo = 137
        Me.TPanel_P72_02_01.Ancho_fijo = 379
        Me.TPanel_P72_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P72_02_01.Controls.Add(Me.Groupb_P72_05_02)
        Me.TPanel_P72_02_01.DATO10 = Nothing
        Me.TPanel_P72_02_01.DATO11 = Nothing
        Me.TPanel_P72_02_01.DATO11a = Nothing
        Me.TPanel_P72_02_01.DATO12 = Nothing
        Me.TPanel_P72_02_01.DATO3 = Nothing
        Me.TPanel_P72_02_01.DATO8 = Nothing
        Me.TPanel_P72_02_01.DATO9 = Nothing
        Me.TPanel_P72_02_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P72_02_01.Name = "TPanel_P72_02_01"
        Me.TPanel_P72_02_01.Size = New System.Drawing.Size(379, 137)
        ' This TabIndex is higher than the 178 on the base panel, so tabbing reaches the base
        ' question before its follow-up.
        Me.TPanel_P72_02_01.TabIndex = 180
        Me.TPanel_P72_02_01.Visible = False
        '
        'Groupb_P72_05_02
        '
        Me.Groupb_P72_05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P72_05_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' The four condition labels are added first, then the radios, the question label and the
        ' icon. Only drawing order depends on this sequence.
        Me.Groupb_P72_05_02.Controls.Add(Me.Label_P72_18)
        Me.Groupb_P72_05_02.Controls.Add(Me.Label_P72_20)
        Me.Groupb_P72_05_02.Controls.Add(Me.Label_P72_17)
        Me.Groupb_P72_05_02.Controls.Add(Me.Label_P72_19)
        Me.Groupb_P72_05_02.Controls.Add(Me.Radio_P72_02_Si_01_Si)
        Me.Groupb_P72_05_02.Controls.Add(Me.Radio_P72_02_Si_01_No)
        Me.Groupb_P72_05_02.Controls.Add(Me.Label_P72_07)
        Me.Groupb_P72_05_02.Controls.Add(Me.Control_advertencia_P72_02)
        Me.Groupb_P72_05_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P72_05_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P72_05_02.Name = "Groupb_P72_05_02"
        Me.Groupb_P72_05_02.Size = New System.Drawing.Size(380, 146)
        Me.Groupb_P72_05_02.TabIndex = 166
        Me.Groupb_P72_05_02.TabStop = False
        Me.Groupb_P72_05_02.Text = Nothing
        '
        'Label_P72_18
        '
        Me.Label_P72_18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The second condition starts at y 68, where the first one ends (42 + 26). It spans 348 px
        ' from x 20 to 368, inside the 380 px group.
        Me.Label_P72_18.Location = New System.Drawing.Point(20, 68)
        Me.Label_P72_18.Name = "Label_P72_18"
        Me.Label_P72_18.Size = New System.Drawing.Size(348, 43)
        Me.Label_P72_18.TabIndex = 103
        ' The pieces join without added spaces, so a break can fall inside a word: "d" & "e los"
        ' reads "de los".
        Me.Label_P72_18.Text = "Debe aplicarse en unas condiciones térmicas ambientales que se encuentren dentro d" &
    "e los márgenes prescritos en las correspondientes especificaciones de aplicación" &
    "."
        '
        'Label_P72_20
        '
        Me.Label_P72_20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This "-" label at x 12 is the bullet for the second condition text, which starts at x 20
        ' in the same row (68).
        Me.Label_P72_20.Location = New System.Drawing.Point(12, 68)
        Me.Label_P72_20.Name = "Label_P72_20"
        Me.Label_P72_20.Size = New System.Drawing.Size(12, 16)
        Me.Label_P72_20.TabIndex = 102
        Me.Label_P72_20.Text = "-"
        '
        'Label_P72_17
        '
        Me.Label_P72_17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P72_17.Location = New System.Drawing.Point(20, 42)
        Me.Label_P72_17.Name = "Label_P72_17"
        Me.Label_P72_17.Size = New System.Drawing.Size(348, 26)
        Me.Label_P72_17.TabIndex = 101
        Me.Label_P72_17.Text = "La barrera contra el vapor debe extenderse bajo el fondo y los laterales de la cap" &
    "a de aislante térmico."
        '
        'Label_P72_19
        '
        Me.Label_P72_19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This "-" label at x 12 is the bullet for the condition text, which starts at x 20 in the
        ' same row (42).
        Me.Label_P72_19.Location = New System.Drawing.Point(12, 42)
        Me.Label_P72_19.Name = "Label_P72_19"
        Me.Label_P72_19.Size = New System.Drawing.Size(12, 16)
        Me.Label_P72_19.TabIndex = 100
        Me.Label_P72_19.Text = "-"
        '
        'Radio_P72_02_Si_01_Si
        '
        Me.Radio_P72_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' The follow-up defaults to "Si", so Control_advertencia_P72_02 starts hidden.
        Me.Radio_P72_02_Si_01_Si.Checked = True
        Me.Radio_P72_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The pair sits at 108 and 124, below both condition texts, and keeps the usual 16 px step
        ' between Si and No.
        Me.Radio_P72_02_Si_01_Si.Location = New System.Drawing.Point(16, 108)
        Me.Radio_P72_02_Si_01_Si.Name = "Radio_P72_02_Si_01_Si"
        Me.Radio_P72_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_02_Si_01_Si.TabIndex = 0
        Me.Radio_P72_02_Si_01_Si.TabStop = True
        Me.Radio_P72_02_Si_01_Si.Tag = "1"
        Me.Radio_P72_02_Si_01_Si.Text = "Si"
        '
        'Radio_P72_02_Si_01_No
        '
        Me.Radio_P72_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_02_Si_01_No.Location = New System.Drawing.Point(16, 124)
        Me.Radio_P72_02_Si_01_No.Name = "Radio_P72_02_Si_01_No"
        ' sAdvertencia must stay equal to the Name of Control_advertencia_P72_02 in this group.
        Me.Radio_P72_02_Si_01_No.sAdvertencia = "Control_advertencia_P72_02"
        Me.Radio_P72_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_02_Si_01_No.TabIndex = 1
        Me.Radio_P72_02_Si_01_No.Tag = "2"
        Me.Radio_P72_02_Si_01_No.Text = "No"
        '
        'Label_P72_07
        '
        Me.Label_P72_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P72_07.Location = New System.Drawing.Point(8, 12)
        Me.Label_P72_07.Name = "Label_P72_07"
        Me.Label_P72_07.Size = New System.Drawing.Size(342, 30)
        Me.Label_P72_07.TabIndex = 73
        Me.Label_P72_07.Text = "¿En la ejecución de la barrera contra el vapor se cumplirán estas condiciones? (a" &
    "partado 5.1.4.2)"
        '
        'Control_advertencia_P72_02
        '
        Me.Control_advertencia_P72_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P72_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P72_02.Cursor = System.Windows.Forms.Cursors.Hand
        ' The icon is at y 120 to sit level with the No radio at 124, and it ends at 352 + 24 =
        ' 376, inside the group.
        Me.Control_advertencia_P72_02.Location = New System.Drawing.Point(352, 120)
        Me.Control_advertencia_P72_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P72_02.Name = "Control_advertencia_P72_02"
        Me.Control_advertencia_P72_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P72_02.TabIndex = 92
        Me.Control_advertencia_P72_02.Visible = False
        '
        'TPanel_P72_02
        '
        Me.TPanel_P72_02.Alto_fijo = 137
        Me.TPanel_P72_02.Ancho_fijo = 379
        Me.TPanel_P72_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P72_02.Controls.Add(Me.Groupb_P72_05_01)
        Me.TPanel_P72_02.DATO10 = Nothing
        Me.TPanel_P72_02.DATO11 = Nothing
        Me.TPanel_P72_02.DATO11a = Nothing
        Me.TPanel_P72_02.DATO12 = Nothing
        Me.TPanel_P72_02.DATO3 = Nothing
        Me.TPanel_P72_02.DATO8 = Nothing
        Me.TPanel_P72_02.DATO9 = Nothing
        Me.TPanel_P72_02.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P72_02.Name = "TPanel_P72_02"
        Me.TPanel_P72_02.Size = New System.Drawing.Size(379, 137)
        Me.TPanel_P72_02.TabIndex = 178
        '
        'Groupb_P72_05_01
        '
        Me.Groupb_P72_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P72_05_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' Here the help icon is added first. In the insulation base group it is added last. Only
        ' the drawing order differs.
        Me.Groupb_P72_05_01.Controls.Add(Me.Control_interrogacion_P72_02)
        Me.Groupb_P72_05_01.Controls.Add(Me.Radio_P72_02_Si)
        Me.Groupb_P72_05_01.Controls.Add(Me.Radio_P72_02_No)
        Me.Groupb_P72_05_01.Controls.Add(Me.Label_P72_06)
        Me.Groupb_P72_05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P72_05_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P72_05_01.Name = "Groupb_P72_05_01"
        Me.Groupb_P72_05_01.Size = New System.Drawing.Size(380, 146)
        Me.Groupb_P72_05_01.TabIndex = 166
        Me.Groupb_P72_05_01.TabStop = False
        Me.Groupb_P72_05_01.Text = Nothing
        '
        'Control_interrogacion_P72_02
        '
        Me.Control_interrogacion_P72_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P72_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P72_02.Cursor = System.Windows.Forms.Cursors.Hand
        ' The help icon is placed exactly like Control_interrogacion_P72_01, at the right end of
        ' the question label in its group.
        Me.Control_interrogacion_P72_02.Location = New System.Drawing.Point(350, 12)
        ' The space sits at the end of the first piece, so the join reads "cara exterior de la
        ' misma." with a single space.
        Me.Control_interrogacion_P72_02.mensaxe = "Revestimiento exterior: revestimiento de la fachada dispuesto en la cara exterior " &
    "de la misma."
        Me.Control_interrogacion_P72_02.Name = "Control_interrogacion_P72_02"
        Me.Control_interrogacion_P72_02.Size = New System.Drawing.Size(26, 26)
        ' The help icon's TabIndex of 101 is higher than the radios (0, 1) and the label (73) in
        ' the same group. If the icon takes focus, it comes last in this group's tab order.
        Me.Control_interrogacion_P72_02.TabIndex = 101
        '
        'Radio_P72_02_Si
        '
        Me.Radio_P72_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The base radios use 108 and 124, the same rows as the follow-up pair. This puts them at
        ' the same height as the radios beside them, well below the one-line question label.
        Me.Radio_P72_02_Si.Location = New System.Drawing.Point(16, 108)
        Me.Radio_P72_02_Si.Name = "Radio_P72_02_Si"
        Me.Radio_P72_02_Si.Size = New System.Drawing.Size(305, 19)
        ' sPanel must stay equal to the Name of TPanel_P72_02_01, the follow-up panel for the
        ' vapour-barrier question.
        Me.Radio_P72_02_Si.sPanel = "TPanel_P72_02_01"
        Me.Radio_P72_02_Si.TabIndex = 0
        Me.Radio_P72_02_Si.Tag = "1"
        Me.Radio_P72_02_Si.Text = "Si"
        '
        'Radio_P72_02_No
        '
        Me.Radio_P72_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_02_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The default answer is "No", which is why TPanel_P72_02_01 starts with Visible = False.
        ' Keep the two in step.
        Me.Radio_P72_02_No.Checked = True
        Me.Radio_P72_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_02_No.Location = New System.Drawing.Point(16, 124)
        Me.Radio_P72_02_No.Name = "Radio_P72_02_No"
        Me.Radio_P72_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_02_No.TabIndex = 1
        Me.Radio_P72_02_No.TabStop = True
        Me.Radio_P72_02_No.Tag = "2"
        Me.Radio_P72_02_No.Text = "No"
        '
        'Label_P72_06
        '
        Me.Label_P72_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P72_06.Location = New System.Drawing.Point(8, 12)
        Me.Label_P72_06.Name = "Label_P72_06"
        Me.Label_P72_06.Size = New System.Drawing.Size(342, 30)
        Me.Label_P72_06.TabIndex = 73
        ' The base question fits its 30 px label. The space between the label's bottom at 42 and
        ' the radios at 108 is left empty.
        Me.Label_P72_06.Text = "¿Existe barrera contra el vapor?"
        '
        'Groupb_P72_03
        '
        Me.Groupb_P72_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P72_03.Controls.Add(Me.TPanel_P72_01_01)
        Me.Groupb_P72_03.Controls.Add(Me.TPanel_P72_01)
        Me.Groupb_P72_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The three question groups stack with 6 px gaps. This one ends at 22 + 118 = 140 and the
        ' next starts at 146. That one ends at 146 + 170 = 316 and the last starts at 322. The
        ' last ends at 322 + 104 = 426, inside the 430 px Groupb_P72_02. Changing one height means
        ' moving every group below it.
        Me.Groupb_P72_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P72_03.Name = "Groupb_P72_03"
        ' 118 = 28 + 85 + 5, the group-height rule applied to the 85 px panels of the slopes
        ' question.
        Me.Groupb_P72_03.Size = New System.Drawing.Size(792, 118)
        Me.Groupb_P72_03.TabIndex = 144
        Me.Groupb_P72_03.TabStop = False
        Me.Groupb_P72_03.Text = "Condiciones de la formación de pendientes   (artículo 5.1.4.1)"
        '
        'TPanel_P72_01_01
        '
        Me.TPanel_P72_01_01.Alto_fijo = 85
        Me.TPanel_P72_01_01.Ancho_fijo = 379
        Me.TPanel_P72_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P72_01_01.Controls.Add(Me.Groupb_P72_01_02)
        Me.TPanel_P72_01_01.DATO10 = Nothing
        Me.TPanel_P72_01_01.DATO11 = Nothing
        Me.TPanel_P72_01_01.DATO11a = Nothing
        Me.TPanel_P72_01_01.DATO12 = Nothing
        Me.TPanel_P72_01_01.DATO3 = Nothing
        Me.TPanel_P72_01_01.DATO8 = Nothing
        Me.TPanel_P72_01_01.DATO9 = Nothing
        Me.TPanel_P72_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P72_01_01.Name = "TPanel_P72_01_01"
        Me.TPanel_P72_01_01.Size = New System.Drawing.Size(379, 85)
        ' This TabIndex is higher than the 178 on the base panel, so tabbing reaches the base
        ' question before its follow-up.
        Me.TPanel_P72_01_01.TabIndex = 179
        Me.TPanel_P72_01_01.Visible = False
        '
        'Groupb_P72_01_02
        '
        Me.Groupb_P72_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P72_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P72_01_02.Controls.Add(Me.Radio_P72_01_Si_01_Si)
        Me.Groupb_P72_01_02.Controls.Add(Me.Radio_P72_01_Si_01_No)
        Me.Groupb_P72_01_02.Controls.Add(Me.Label_P72_03)
        Me.Groupb_P72_01_02.Controls.Add(Me.Control_advertencia_P72_01)
        Me.Groupb_P72_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P72_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P72_01_02.Name = "Groupb_P72_01_02"
        Me.Groupb_P72_01_02.Size = New System.Drawing.Size(380, 94)
        Me.Groupb_P72_01_02.TabIndex = 166
        Me.Groupb_P72_01_02.TabStop = False
        Me.Groupb_P72_01_02.Text = Nothing
        '
        'Radio_P72_01_Si_01_Si
        '
        Me.Radio_P72_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' The follow-up defaults to "Si", so Control_advertencia_P72_01 starts hidden.
        Me.Radio_P72_01_Si_01_Si.Checked = True
        Me.Radio_P72_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_01_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P72_01_Si_01_Si.Name = "Radio_P72_01_Si_01_Si"
        Me.Radio_P72_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_01_Si_01_Si.TabIndex = 0
        Me.Radio_P72_01_Si_01_Si.TabStop = True
        Me.Radio_P72_01_Si_01_Si.Tag = "1"
        Me.Radio_P72_01_Si_01_Si.Text = "Si"
        '
        'Radio_P72_01_Si_01_No
        '
        Me.Radio_P72_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_01_Si_01_No.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P72_01_Si_01_No.Name = "Radio_P72_01_Si_01_No"
        ' sAdvertencia must stay equal to the Name of Control_advertencia_P72_01 in this group.
        Me.Radio_P72_01_Si_01_No.sAdvertencia = "Control_advertencia_P72_01"
        Me.Radio_P72_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_01_Si_01_No.TabIndex = 1
        Me.Radio_P72_01_Si_01_No.Tag = "2"
        Me.Radio_P72_01_Si_01_No.Text = "No"
        '
        'Label_P72_03
        '
        Me.Label_P72_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P72_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P72_03.Name = "Label_P72_03"
        ' This question wraps to two lines, so it needs 44 px instead of 30. The radios therefore
        ' start at 12 + 44 = 56 and 72. Both panels for this question are 85 tall instead of 71,
        ' because the No radio ends at 72 + 19 - 8 = 83 in panel coordinates, leaving 2 px.
        Me.Label_P72_03.Size = New System.Drawing.Size(342, 44)
        Me.Label_P72_03.TabIndex = 73
        ' "impe" & "rmeabilización" joins to "impermeabilización", and the text continues in the
        ' second piece.
        Me.Label_P72_03.Text = "¿Cuando la formación de pendientes es el elemento que sirve de soporte de la impe" &
    "rmeabilización, su superficie será uniforme y limpia? (apartado 5.1.4.1)"
        '
        'Control_advertencia_P72_01
        '
        Me.Control_advertencia_P72_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P72_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P72_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' The icon is at y 68 to sit level with the No radio at 72, which was moved down by the
        ' taller question label.
        Me.Control_advertencia_P72_01.Location = New System.Drawing.Point(352, 68)
        Me.Control_advertencia_P72_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P72_01.Name = "Control_advertencia_P72_01"
        Me.Control_advertencia_P72_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P72_01.TabIndex = 92
        Me.Control_advertencia_P72_01.Visible = False
        '
        'TPanel_P72_01
        '
        Me.TPanel_P72_01.Alto_fijo = 85
        Me.TPanel_P72_01.Ancho_fijo = 379
        Me.TPanel_P72_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P72_01.Controls.Add(Me.Groupb_P72_01_01)
        Me.TPanel_P72_01.DATO10 = Nothing
        Me.TPanel_P72_01.DATO11 = Nothing
        Me.TPanel_P72_01.DATO11a = Nothing
        Me.TPanel_P72_01.DATO12 = Nothing
        Me.TPanel_P72_01.DATO3 = Nothing
        Me.TPanel_P72_01.DATO8 = Nothing
        Me.TPanel_P72_01.DATO9 = Nothing
        Me.TPanel_P72_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P72_01.Name = "TPanel_P72_01"
        Me.TPanel_P72_01.Size = New System.Drawing.Size(379, 85)
        ' 178 here against 179 on TPanel_P72_01_01 puts the base slopes question before its
        ' follow-up in tab order inside Groupb_P72_03.
        Me.TPanel_P72_01.TabIndex = 178
        '
        'Groupb_P72_01_01
        '
        Me.Groupb_P72_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P72_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' This base group holds only the two radios and the question label. The slopes question
        ' has no help icon.
        Me.Groupb_P72_01_01.Controls.Add(Me.Radio_P72_01_Si)
        Me.Groupb_P72_01_01.Controls.Add(Me.Radio_P72_01_No)
        Me.Groupb_P72_01_01.Controls.Add(Me.Label_P72_02)
        Me.Groupb_P72_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P72_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P72_01_01.Name = "Groupb_P72_01_01"
        Me.Groupb_P72_01_01.Size = New System.Drawing.Size(380, 94)
        Me.Groupb_P72_01_01.TabIndex = 166
        Me.Groupb_P72_01_01.TabStop = False
        Me.Groupb_P72_01_01.Text = Nothing
        '
        'Radio_P72_01_Si
        '
        Me.Radio_P72_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The base radios use the same 56 and 72 as the follow-up. That places them 14 px below
        ' this group's 30 px label (12 + 30 = 42) and level with the radios in the follow-up
        ' panel.
        Me.Radio_P72_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P72_01_Si.Name = "Radio_P72_01_Si"
        Me.Radio_P72_01_Si.Size = New System.Drawing.Size(305, 19)
        ' sPanel must stay equal to the Name of TPanel_P72_01_01, the follow-up panel for the
        ' slopes question.
        Me.Radio_P72_01_Si.sPanel = "TPanel_P72_01_01"
        Me.Radio_P72_01_Si.TabIndex = 0
        Me.Radio_P72_01_Si.Tag = "1"
        Me.Radio_P72_01_Si.Text = "Si"
        '
        'Radio_P72_01_No
        '
        Me.Radio_P72_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_01_No.ButtonColor = System.Drawing.SystemColors.Control
        ' The default answer is "No", which is why TPanel_P72_01_01 starts with Visible = False.
        ' Keep the two in step.
        Me.Radio_P72_01_No.Checked = True
        Me.Radio_P72_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_01_No.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P72_01_No.Name = "Radio_P72_01_No"
        Me.Radio_P72_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_01_No.TabIndex = 1
        Me.Radio_P72_01_No.TabStop = True
        Me.Radio_P72_01_No.Tag = "2"
        Me.Radio_P72_01_No.Text = "No"
        '
        'Label_P72_02
        '
        Me.Label_P72_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P72_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P72_02.Name = "Label_P72_02"
        ' This label is 30 px tall, while the follow-up question beside it needs 44 px for its
        ' longer text.
        Me.Label_P72_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P72_02.TabIndex = 73
        ' "impermeabili" & "zación?" joins to "impermeabilización?".
        Me.Label_P72_02.Text = "¿La formación de pendientes es el elemento que sirve de soporte a la impermeabili" &
    "zación?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_72)
        ' ResumeLayout(False) turns layout back on without running the pending layout pass at
        ' once. The containers are resumed in exactly the order they were suspended.
        Me.Panel_DB_HS_72.ResumeLayout(False)
        Me.Groupb_P72_01.ResumeLayout(False)
        Me.Groupb_P72_02.ResumeLayout(False)
        Me.Groupb_P72_04.ResumeLayout(False)
        Me.TPanel_P72_03_01.ResumeLayout(False)
        Me.Groupb_P72_04_02.ResumeLayout(False)
        Me.TPanel_P72_03.ResumeLayout(False)
        Me.Groupb_P72_04_01.ResumeLayout(False)
        Me.Groupb_P72_05.ResumeLayout(False)
        Me.TPanel_P72_02_01.ResumeLayout(False)
        Me.Groupb_P72_05_02.ResumeLayout(False)
        Me.TPanel_P72_02.ResumeLayout(False)
        Me.Groupb_P72_05_01.ResumeLayout(False)
        Me.Groupb_P72_03.ResumeLayout(False)
        Me.TPanel_P72_01_01.ResumeLayout(False)
        Me.Groupb_P72_01_02.ResumeLayout(False)
        Me.TPanel_P72_01.ResumeLayout(False)
        Me.Groupb_P72_01_01.ResumeLayout(False)
        ' The form is resumed last, also with False, so this method forces no immediate layout
        ' pass. Layout runs on the next request the form receives.
        Me.ResumeLayout(False)

    End Sub

End Class
