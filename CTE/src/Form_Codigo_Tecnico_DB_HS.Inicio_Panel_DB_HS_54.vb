' Builds one page of a Windows Forms questionnaire: a white panel with a bordered title and a grid
' of four yes/no questions on how building products are described for protection against moisture.
' The single method runs in four steps. It first creates every control and stores it in a field of
' the partial form class, then suspends layout on the panel and on every group box. Next it sets
' each control's look, position and text, and nests the controls with Controls.Add: question
' controls into four boxes, the boxes into two captioned frames, and the outer frame into the
' panel. Last, it adds the panel to the form and resumes layout from the innermost boxes outward.
' Because the controls are fields rather than locals, the rest of the class can reach them once
' this method has run.
Imports Proyecto_Pedidos

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx
#Region "DB-HS : Salubridad"

#Region "Panel DB_HS 54"
    ''' <summary>
    ''' Builds panel 54 of the DB-HS section: a title label over a frame of four yes/no questions in
    ''' a 2×2 grid. Every question box repeats one pattern: question text, a Si/No pair with Si
    ''' checked, and a hidden warning icon tied to the No option by name.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_54()
        ' Every control is created before any property block runs, so the blocks below can refer
        ' to any control in any order. For example, Groupb_P54_01 adds Groupb_P54_02 before
        ' Groupb_P54_02's own block has set anything on it.
        Me.Panel_DB_HS_54 = New System.Windows.Forms.Panel
        ' The order in which controls are created has no effect on what is shown. Stacking comes
        ' only from the order of the Controls.Add calls further down.
        Me.Lbl_P54_01 = New System.Windows.Forms.Label
        ' Group boxes, icons and radio buttons come from the controles namespace, while the panel,
        ' the labels and the picture box are standard Windows Forms types. That is why properties
        ' such as BorderColor, CorDeFondo, mensaxe and sAdvertencia appear only on the controles
        ' controls.
        Me.Groupb_P54_01 = New controles.Groupb
        Me.Groupb_P54_02 = New controles.Groupb
        Me.Groupb_P54_01_03 = New controles.Groupb
        ' Box 03 is the only question box with a Control_interrogacion, and box 02 the only one
        ' with a Control_informacion. Boxes 01 and 04 have neither.
        Me.Control_interrogacion_P54_01 = New controles.Control_interrogacion
        ' Each question box holds exactly one control_advertencia, four in all, and the numbers
        ' match: Control_advertencia_P54_0N lives in Groupb_P54_01_0N.
        Me.Control_advertencia_P54_03 = New controles.control_advertencia
        Me.Radio_P54_03_Si = New controles.control_radio_flat
        Me.Radio_P54_03_No = New controles.control_radio_flat
        Me.Label_P54_04 = New System.Windows.Forms.Label
        Me.Groupb_P54_01_01 = New controles.Groupb
        Me.Control_advertencia_P54_01 = New controles.control_advertencia
        Me.Radio_P54_01_Si = New controles.control_radio_flat
        Me.Radio_P54_01_No = New controles.control_radio_flat
        Me.Label_P54_02 = New System.Windows.Forms.Label
        Me.Groupb_P54_01_04 = New controles.Groupb
        ' Labels 08 to 29 in box 04 come in pairs: even numbers hold the letter, such as a) or k),
        ' and odd numbers hold that item's text. They are created here from the highest number
        ' down.
        Me.Label_P54_29 = New System.Windows.Forms.Label
        Me.Label_P54_28 = New System.Windows.Forms.Label
        Me.Label_P54_27 = New System.Windows.Forms.Label
        Me.Label_P54_26 = New System.Windows.Forms.Label
        Me.Label_P54_25 = New System.Windows.Forms.Label
        Me.Label_P54_24 = New System.Windows.Forms.Label
        Me.Label_P54_23 = New System.Windows.Forms.Label
        Me.Label_P54_22 = New System.Windows.Forms.Label
        Me.Label_P54_21 = New System.Windows.Forms.Label
        Me.Label_P54_20 = New System.Windows.Forms.Label
        Me.Label_P54_19 = New System.Windows.Forms.Label
        Me.Label_P54_18 = New System.Windows.Forms.Label
        Me.Label_P54_17 = New System.Windows.Forms.Label
        Me.Label_P54_16 = New System.Windows.Forms.Label
        Me.Label_P54_15 = New System.Windows.Forms.Label
        Me.Label_P54_14 = New System.Windows.Forms.Label
        Me.Label_P54_12 = New System.Windows.Forms.Label
        Me.Control_advertencia_P54_04 = New controles.control_advertencia
        Me.Label_P54_11 = New System.Windows.Forms.Label
        Me.Label_P54_10 = New System.Windows.Forms.Label
        Me.Label_P54_09 = New System.Windows.Forms.Label
        Me.Label_P54_08 = New System.Windows.Forms.Label
        Me.Radio_P54_04_Si = New controles.control_radio_flat
        Me.Radio_P54_04_No = New controles.control_radio_flat
        Me.Label_P54_07 = New System.Windows.Forms.Label
        Me.Label_P54_13 = New System.Windows.Forms.Label
        Me.Groupb_P54_01_02 = New controles.Groupb
        Me.Control_advertencia_P54_02 = New controles.control_advertencia
        ' The picture box shows a formula image between items a) and b) of the bottom-left box. It
        ' is the only image on the panel.
        Me.PictureBox_P54_01 = New System.Windows.Forms.PictureBox
        Me.Label_P54_06 = New System.Windows.Forms.Label
        Me.Label_P54_31 = New System.Windows.Forms.Label
        Me.Label_P54_05 = New System.Windows.Forms.Label
        Me.Label_P54_30 = New System.Windows.Forms.Label
        ' Label_P54_006 and Label_P54_007 are separate fields from Label_P54_06 and Label_P54_07.
        ' The three-digit pair is the c) item of the bottom-left box, and the two-digit pair
        ' belongs to other rows.
        Me.Label_P54_006 = New System.Windows.Forms.Label
        Me.Label_P54_007 = New System.Windows.Forms.Label
        Me.Radio_P54_02_Si = New controles.control_radio_flat
        Me.Radio_P54_02_No = New controles.control_radio_flat
        Me.Label_P54_03 = New System.Windows.Forms.Label
        Me.Control_informacion_P54_01 = New controles.Control_informacion
        ' Layout is suspended on the panel and on each group box that gets children, so positions
        ' are not recalculated after every property and Add while the tree is built.
        Me.Panel_DB_HS_54.SuspendLayout()
        Me.Groupb_P54_01.SuspendLayout()
        Me.Groupb_P54_02.SuspendLayout()
        Me.Groupb_P54_01_03.SuspendLayout()
        Me.Groupb_P54_01_01.SuspendLayout()
        Me.Groupb_P54_01_04.SuspendLayout()
        ' There are six group boxes and each one is suspended here. Each has a matching
        ' ResumeLayout(False) at the end of the method. A suspend left without its resume would
        ' keep that container's layout on hold.
        Me.Groupb_P54_01_02.SuspendLayout()
        '
        'Panel_DB_HS_54
        '
        Me.Panel_DB_HS_54.BackColor = System.Drawing.Color.White
        ' Only two direct children. Every question control is nested inside Groupb_P54_01, so
        ' moving that frame moves the whole grid.
        Me.Panel_DB_HS_54.Controls.Add(Me.Lbl_P54_01)
        ' Both direct children set their own Font, so the Tahoma 10 set on the panel is not the
        ' font their text is drawn in.
        Me.Panel_DB_HS_54.Controls.Add(Me.Groupb_P54_01)
        Me.Panel_DB_HS_54.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ' The location is in the form's client coordinates, because the panel is added straight to
        ' Me.Controls at the end. With the size below, its right edge is at 8+817=825 and its
        ' bottom edge at 32+520=552.
        Me.Panel_DB_HS_54.Location = New System.Drawing.Point(8, 32)
        ' Each Name string equals its field name. This matters most for the warning icons, because
        ' the No options refer to them by this Name text.
        Me.Panel_DB_HS_54.Name = "Panel_DB_HS_54"
        ' The panel is 817 wide. The title label, 807 wide from x=5, ends at 812 inside it.
        Me.Panel_DB_HS_54.Size = New System.Drawing.Size(817, 520)
        ' Orders this panel among the form's own controls, not among the controls inside the
        ' panel.
        Me.Panel_DB_HS_54.TabIndex = 464
        '
        'Lbl_P54_01
        '
        Me.Lbl_P54_01.BackColor = System.Drawing.Color.White
        ' FixedSingle draws a one-pixel frame around the title, which makes the 807×40 box visible
        ' on the white panel.
        Me.Lbl_P54_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The last argument is the GDI character set, and 0 selects ANSI.
        Me.Lbl_P54_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P54_01.ForeColor = System.Drawing.Color.Black
        ' At x=5 with width 807, the title leaves five pixels free on each side of the 817-wide
        ' panel (817−812=5).
        Me.Lbl_P54_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P54_01.Name = "Lbl_P54_01"
        Me.Lbl_P54_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P54_01.TabIndex = 128
        ' The pieces join with no space added, so a split in the middle of a word rebuilds it
        ' whole. The same holds for every other wrapped literal in this method.
        Me.Lbl_P54_01.Text = "Productos de construción (artículo 4). Sección HS 1 Protección frente a la humed" & _
            "ad"
        ' Centred in a 40-pixel-high bordered box, so a title that wraps to two lines still fits.
        Me.Lbl_P54_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P54_01
        '
        Me.Groupb_P54_01.BackColor = System.Drawing.Color.White
        ' BorderColor belongs to the controles Groupb type, not to the standard GroupBox, and
        ' every Groupb on this panel sets it to black.
        Me.Groupb_P54_01.BorderColor = System.Drawing.Color.Black
        ' Groupb_P54_01 holds only Groupb_P54_02, so the questions sit inside two nested captioned
        ' borders, articles 4.1 and 4.1.1.
        Me.Groupb_P54_01.Controls.Add(Me.Groupb_P54_02)
        ' Caption sizes fall with depth: 11.25 pt on this outer frame, 9.75 pt on the inner frame,
        ' and 9 pt on the question boxes.
        Me.Groupb_P54_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Starting at y=60 clears the title, which ends at 8+40=48. 60+456=516 fits the panel
        ' height of 520.
        Me.Groupb_P54_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P54_01.Name = "Groupb_P54_01"
        Me.Groupb_P54_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P54_01.TabIndex = 139
        ' With TabStop False, the frame itself is left out of the tab cycle, and keyboard focus
        ' moves on to the controls nested inside it.
        Me.Groupb_P54_01.TabStop = False
        Me.Groupb_P54_01.Text = "Características exigibles a los productos  (artículo 4.1)"
        '
        'Groupb_P54_02
        '
        Me.Groupb_P54_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P54_02.BorderColor = System.Drawing.Color.Black
        ' In Windows Forms the first child added is topmost. The top boxes end at y=20+110=130 and
        ' the bottom boxes start at 128, so their borders share two pixels. This Add order decides
        ' which border is drawn over the other.
        Me.Groupb_P54_02.Controls.Add(Me.Groupb_P54_01_03)
        ' Given that Add order, the z-order from the top is 03, 01, 04, 02. In the right column,
        ' 03 is drawn over 04 where they meet; in the left column, 01 is drawn over 02. Each top
        ' box's lower border therefore covers the bottom box's upper border.
        Me.Groupb_P54_02.Controls.Add(Me.Groupb_P54_01_01)
        Me.Groupb_P54_02.Controls.Add(Me.Groupb_P54_01_04)
        Me.Groupb_P54_02.Controls.Add(Me.Groupb_P54_01_02)
        ' The bold 9.75 pt font is used for the caption of this inner frame. Each question box
        ' inside sets its own 9 pt font.
        Me.Groupb_P54_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At (4,22) with size 801×430 it ends at 805, 452, inside the 809×456 parent frame.
        Me.Groupb_P54_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P54_02.Name = "Groupb_P54_02"
        Me.Groupb_P54_02.Size = New System.Drawing.Size(801, 430)
        ' The value 167 counts only among the children of Groupb_P54_01, where this frame is the
        ' only child.
        Me.Groupb_P54_02.TabIndex = 167
        Me.Groupb_P54_02.TabStop = False
        Me.Groupb_P54_02.Text = "Introducción (artículo 4.1.1)"
        '
        'Groupb_P54_01_03
        '
        Me.Groupb_P54_01_03.BackColor = System.Drawing.Color.White
        Me.Groupb_P54_01_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P54_01_03.Controls.Add(Me.Control_interrogacion_P54_01)
        Me.Groupb_P54_01_03.Controls.Add(Me.Control_advertencia_P54_03)
        Me.Groupb_P54_01_03.Controls.Add(Me.Radio_P54_03_Si)
        Me.Groupb_P54_01_03.Controls.Add(Me.Radio_P54_03_No)
        Me.Groupb_P54_01_03.Controls.Add(Me.Label_P54_04)
        ' The box font is bold 9 pt. Children that set no Font, such as the icon controls in this
        ' box, would inherit it.
        Me.Groupb_P54_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Right column at x=417. Both columns are 380 wide, so the left spans 4–384 and the right
        ' 417–797, inside the 801-wide parent.
        Me.Groupb_P54_01_03.Location = New System.Drawing.Point(417, 20)
        Me.Groupb_P54_01_03.Name = "Groupb_P54_01_03"
        ' A height of 110 fits the lowest contents: the No option ends at 88+19=107 and the
        ' warning icon at 84+22=106.
        Me.Groupb_P54_01_03.Size = New System.Drawing.Size(380, 110)
        Me.Groupb_P54_01_03.TabIndex = 168
        Me.Groupb_P54_01_03.TabStop = False
        ' No caption. The question label inside carries the text, and the parent frame's caption
        ' names the article.
        Me.Groupb_P54_01_03.Text = Nothing
        '
        'Control_interrogacion_P54_01
        '
        Me.Control_interrogacion_P54_01.BackColor = System.Drawing.Color.White
        Me.Control_interrogacion_P54_01.CorDeFondo = System.Drawing.Color.White
        ' Every icon control on this panel gets the Hand cursor, while the radios and labels keep
        ' the default cursor.
        Me.Control_interrogacion_P54_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' At (350,12) and 26 wide, the icon spans x=350 to 376. The question label runs from 8 to
        ' 8+342=350, so the icon begins exactly where the text box ends and stays four pixels
        ' inside the 380-wide box.
        Me.Control_interrogacion_P54_01.Location = New System.Drawing.Point(350, 12)
        ' The two figures are one limit in two units. 1 m²•h•Pa/mg = 1 Pa•m²•3600 s / 10⁻⁶ kg =
        ' 3.6×10⁹ N•s/kg = 3.6 MN•s/g, so 10 MN•s/g ÷ 3.6 ≈ 2.78, written here as 2,7 with a
        ' decimal comma. The • and ² characters depend on the source file keeping its encoding.
        Me.Control_interrogacion_P54_01.mensaxe = "Barrera contra el vapor: elemento que tiene una resistencia a la difusión de vapor" & _
            " mayor que 10 MN•s/g equivalente a 2,7 m²•h•Pa/mg"
        Me.Control_interrogacion_P54_01.Name = "Control_interrogacion_P54_01"
        Me.Control_interrogacion_P54_01.Size = New System.Drawing.Size(26, 26)
        ' This icon's tab index is 99, one above the warning icon's 98, and both are far above the
        ' radios' 0 and 1.
        Me.Control_interrogacion_P54_01.TabIndex = 99
        '
        'Control_advertencia_P54_03
        '
        Me.Control_advertencia_P54_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P54_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P54_03.Cursor = System.Windows.Forms.Cursors.Hand
        ' At (352,84) it lines up with the No option at y=88. Groupb_P54_01_01 uses the same
        ' coordinates.
        Me.Control_advertencia_P54_03.Location = New System.Drawing.Point(352, 84)
        ' Each doubled quote inside the literal becomes one quote character in the message.
        Me.Control_advertencia_P54_03.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P54_03.Name = "Control_advertencia_P54_03"
        ' At 24×22, the icon spans 352 to 376 across and 84 to 106 down, so it stays inside the
        ' 380×110 box.
        Me.Control_advertencia_P54_03.Size = New System.Drawing.Size(24, 22)
        ' Because 98 is higher than the radios' 0 and 1, this control would come after both
        ' options in tab order if it takes focus at all.
        Me.Control_advertencia_P54_03.TabIndex = 98
        ' Hidden at start. Its only link to the answer is the sAdvertencia text on Radio_P54_03_No.
        Me.Control_advertencia_P54_03.Visible = False
        '
        'Radio_P54_03_Si
        '
        Me.Radio_P54_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        ' All eight radio buttons share this border color built from explicit red, green and blue
        ' values. ButtonColor instead follows SystemColors.Control, so it changes with the Windows
        ' color scheme.
        Me.Radio_P54_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' Si starts checked and every warning starts hidden, so a newly built panel shows all
        ' answers as Si with no warning icon visible.
        Me.Radio_P54_03_Si.Checked = True
        Me.Radio_P54_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ' Child controls inherit Font from their container unless they set one. The group box font
        ' is bold, so each radio and label below sets a Regular font explicitly; removing it would
        ' turn the text bold.
        Me.Radio_P54_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Si is at 72 and No at 88, 16 apart, but each is 19 tall. Si's bounds therefore run three
        ' pixels past No's top edge, and Si is drawn above No because it was added to the box
        ' first.
        Me.Radio_P54_03_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P54_03_Si.Name = "Radio_P54_03_Si"
        ' Starting at x=16 and 305 wide, the radio ends at 321, clear of the warning icon that
        ' starts at 352.
        Me.Radio_P54_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_03_Si.TabIndex = 0
        Me.Radio_P54_03_Si.TabStop = True
        ' Every Si button carries Tag "1" and every No button Tag "2" across all four questions.
        ' Editing one pair alone would break that shared pattern.
        Me.Radio_P54_03_Si.Tag = "1"
        Me.Radio_P54_03_Si.Text = "Si"
        '
        'Radio_P54_03_No
        '
        Me.Radio_P54_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P54_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' No sits one 16-pixel step below Si. The warning icon at y=84 is placed level with this
        ' row.
        Me.Radio_P54_03_No.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P54_03_No.Name = "Radio_P54_03_No"
        ' The warning icon is linked by a string equal to the Name given to
        ' Control_advertencia_P54_03, not by a reference, so the compiler never checks it;
        ' renaming that control means changing this text by hand.
        Me.Radio_P54_03_No.sAdvertencia = "Control_advertencia_P54_03"
        Me.Radio_P54_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_03_No.TabIndex = 1
        Me.Radio_P54_03_No.Tag = "2"
        Me.Radio_P54_03_No.Text = "No"
        '
        'Label_P54_04
        '
        Me.Label_P54_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The question label runs from y=12 to 12+60=72, which is exactly where the Si option
        ' begins, so the text never covers the radios.
        Me.Label_P54_04.Location = New System.Drawing.Point(8, 12)
        Me.Label_P54_04.Name = "Label_P54_04"
        Me.Label_P54_04.Size = New System.Drawing.Size(342, 60)
        Me.Label_P54_04.TabIndex = 73
        Me.Label_P54_04.Text = "¿Los productos para la barrera contra el vapor se definirán mediante la resistenc" & _
            "ia al paso del vapor de agua (MN•s/g ó m²•h•Pa/mg)? (apartado 4.1.1.3)"
        '
        'Groupb_P54_01_01
        '
        Me.Groupb_P54_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P54_01_01.BorderColor = System.Drawing.Color.Black
        ' Box 01 has no help icon, so its warning icon is added first and is the topmost control
        ' in this box.
        Me.Groupb_P54_01_01.Controls.Add(Me.Control_advertencia_P54_01)
        Me.Groupb_P54_01_01.Controls.Add(Me.Radio_P54_01_Si)
        Me.Groupb_P54_01_01.Controls.Add(Me.Radio_P54_01_No)
        Me.Groupb_P54_01_01.Controls.Add(Me.Label_P54_02)
        Me.Groupb_P54_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Left-column boxes start at x=4 and end at 384. The right column starts at 417, which
        ' leaves a 33-pixel gutter between the columns.
        Me.Groupb_P54_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P54_01_01.Name = "Groupb_P54_01_01"
        Me.Groupb_P54_01_01.Size = New System.Drawing.Size(380, 110)
        ' Among the four boxes, the tab indexes are 166 for 01, 167 for 02, 168 for 03 and 169 for
        ' 04. Keyboard focus therefore goes down the left column, then down the right, following
        ' the question numbering rather than the rows.
        Me.Groupb_P54_01_01.TabIndex = 166
        Me.Groupb_P54_01_01.TabStop = False
        Me.Groupb_P54_01_01.Text = Nothing
        '
        'Control_advertencia_P54_01
        '
        Me.Control_advertencia_P54_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P54_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P54_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P54_01.Location = New System.Drawing.Point(352, 84)
        ' All four warning icons carry this same message. Only the box an icon sits in tells which
        ' question it belongs to.
        Me.Control_advertencia_P54_01.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P54_01.Name = "Control_advertencia_P54_01"
        Me.Control_advertencia_P54_01.Size = New System.Drawing.Size(24, 22)
        ' TabIndex order is kept per container, so reusing 98 in several group boxes causes no
        ' clash.
        Me.Control_advertencia_P54_01.TabIndex = 98
        ' Hidden at start. It is tied to Radio_P54_01_No through sAdvertencia.
        Me.Control_advertencia_P54_01.Visible = False
        '
        'Radio_P54_01_Si
        '
        Me.Radio_P54_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P54_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_01_Si.Checked = True
        Me.Radio_P54_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Box 01 uses the same radio positions as box 03, so the answer rows of the two top boxes
        ' line up across the grid.
        Me.Radio_P54_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P54_01_Si.Name = "Radio_P54_01_Si"
        Me.Radio_P54_01_Si.Size = New System.Drawing.Size(305, 19)
        ' Within each question box, Si is tab index 0 and No is 1, so tabbing reaches Si first.
        Me.Radio_P54_01_Si.TabIndex = 0
        Me.Radio_P54_01_Si.TabStop = True
        Me.Radio_P54_01_Si.Tag = "1"
        Me.Radio_P54_01_Si.Text = "Si"
        '
        'Radio_P54_01_No
        '
        Me.Radio_P54_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P54_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P54_01_No.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P54_01_No.Name = "Radio_P54_01_No"
        ' Same name link as in the other boxes; it must keep matching the Name of
        ' Control_advertencia_P54_01.
        Me.Radio_P54_01_No.sAdvertencia = "Control_advertencia_P54_01"
        Me.Radio_P54_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_01_No.TabIndex = 1
        Me.Radio_P54_01_No.Tag = "2"
        Me.Radio_P54_01_No.Text = "No"
        '
        'Label_P54_02
        '
        Me.Label_P54_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The label has the same position and 342×60 size as the question label in box 03, so both
        ' top questions take up the same space.
        Me.Label_P54_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P54_02.Name = "Label_P54_02"
        Me.Label_P54_02.Size = New System.Drawing.Size(342, 60)
        Me.Label_P54_02.TabIndex = 73
        Me.Label_P54_02.Text = "¿El comportamiento de los edificios frente al agua se caracterizará mediante las " & _
            "propiedades hídricas de los productos de construcción que componen sus cerramien" & _
            "tos? (apartado 4.1.1.1)"
        '
        'Groupb_P54_01_04
        '
        Me.Groupb_P54_01_04.BackColor = System.Drawing.Color.White
        Me.Groupb_P54_01_04.BorderColor = System.Drawing.Color.Black
        ' The labels are added from item k) upward, so later items sit higher in the z-order.
        ' Their rows do not overlap, so this order has no visible effect.
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_29)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_28)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_27)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_26)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_25)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_24)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_23)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_22)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_21)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_20)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_19)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_18)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_17)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_16)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_15)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_14)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_12)
        Me.Groupb_P54_01_04.Controls.Add(Me.Control_advertencia_P54_04)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_11)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_10)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_09)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_08)
        Me.Groupb_P54_01_04.Controls.Add(Me.Radio_P54_04_Si)
        Me.Groupb_P54_01_04.Controls.Add(Me.Radio_P54_04_No)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_07)
        Me.Groupb_P54_01_04.Controls.Add(Me.Label_P54_13)
        ' The bold box font is inherited only by children without their own Font, which here means
        ' the warning icon.
        Me.Groupb_P54_01_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Bottom row at y=128, height 298, ends at 426, inside the parent height of 430.
        Me.Groupb_P54_01_04.Location = New System.Drawing.Point(417, 128)
        Me.Groupb_P54_01_04.Name = "Groupb_P54_01_04"
        ' A height of 298 fits the No option, which ends at 276+19=295, and the warning icon,
        ' which ends at 272+22=294.
        Me.Groupb_P54_01_04.Size = New System.Drawing.Size(380, 298)
        Me.Groupb_P54_01_04.TabIndex = 169
        Me.Groupb_P54_01_04.TabStop = False
        Me.Groupb_P54_01_04.Text = Nothing
        '
        'Label_P54_29
        '
        Me.Label_P54_29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Letters sit in 18-wide labels at x=22, and their text starts at x=40=22+18, so the two
        ' meet with no gap. Each row is 16 pixels below the one before, down to k) at 244, just
        ' above the Si option at 260.
        Me.Label_P54_29.Location = New System.Drawing.Point(40, 244)
        Me.Label_P54_29.Name = "Label_P54_29"
        ' Text labels start at x=40 and are 300 to 312 wide, so each ends at or before x=352,
        ' where the warning icon begins (40+312=352).
        Me.Label_P54_29.Size = New System.Drawing.Size(304, 16)
        Me.Label_P54_29.TabIndex = 115
        Me.Label_P54_29.Text = "Resistencia a la tracción (N/5cm)."
        '
        'Label_P54_28
        '
        Me.Label_P54_28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The 18-wide letter labels hold only one letter and a parenthesis. A longer marker would
        ' wrap or be cut off.
        Me.Label_P54_28.Location = New System.Drawing.Point(22, 244)
        Me.Label_P54_28.Name = "Label_P54_28"
        Me.Label_P54_28.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_28.TabIndex = 114
        Me.Label_P54_28.Text = "k)"
        '
        'Label_P54_27
        '
        Me.Label_P54_27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Row j) is at 228, which is 244−16. Each text label uses the same y as its letter label,
        ' so letter and text stay on one line.
        Me.Label_P54_27.Location = New System.Drawing.Point(40, 228)
        Me.Label_P54_27.Name = "Label_P54_27"
        Me.Label_P54_27.Size = New System.Drawing.Size(306, 16)
        Me.Label_P54_27.TabIndex = 113
        Me.Label_P54_27.Text = "Alargamiento a la rotura (%);"
        '
        'Label_P54_26
        '
        Me.Label_P54_26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_26.Location = New System.Drawing.Point(22, 228)
        Me.Label_P54_26.Name = "Label_P54_26"
        Me.Label_P54_26.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_26.TabIndex = 112
        Me.Label_P54_26.Text = "j)"
        '
        'Label_P54_25
        '
        Me.Label_P54_25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_25.Location = New System.Drawing.Point(40, 212)
        Me.Label_P54_25.Name = "Label_P54_25"
        Me.Label_P54_25.Size = New System.Drawing.Size(300, 16)
        Me.Label_P54_25.TabIndex = 111
        Me.Label_P54_25.Text = "Resistencia a la carga dinámica (mm);"
        '
        'Label_P54_24
        '
        Me.Label_P54_24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_24.Location = New System.Drawing.Point(22, 212)
        Me.Label_P54_24.Name = "Label_P54_24"
        Me.Label_P54_24.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_24.TabIndex = 110
        Me.Label_P54_24.Text = "i)"
        '
        'Label_P54_23
        '
        Me.Label_P54_23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_23.Location = New System.Drawing.Point(40, 196)
        Me.Label_P54_23.Name = "Label_P54_23"
        Me.Label_P54_23.Size = New System.Drawing.Size(304, 16)
        Me.Label_P54_23.TabIndex = 109
        Me.Label_P54_23.Text = "Resistencia a la carga estática (kg);"
        '
        'Label_P54_22
        '
        Me.Label_P54_22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_22.Location = New System.Drawing.Point(22, 196)
        Me.Label_P54_22.Name = "Label_P54_22"
        Me.Label_P54_22.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_22.TabIndex = 108
        Me.Label_P54_22.Text = "h)"
        '
        'Label_P54_21
        '
        Me.Label_P54_21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_21.Location = New System.Drawing.Point(40, 180)
        Me.Label_P54_21.Name = "Label_P54_21"
        Me.Label_P54_21.Size = New System.Drawing.Size(304, 16)
        Me.Label_P54_21.TabIndex = 107
        Me.Label_P54_21.Text = "Flexibilidad a bajas temperaturas (ºC);"
        '
        'Label_P54_20
        '
        Me.Label_P54_20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_20.Location = New System.Drawing.Point(22, 180)
        Me.Label_P54_20.Name = "Label_P54_20"
        Me.Label_P54_20.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_20.TabIndex = 106
        Me.Label_P54_20.Text = "g)"
        '
        'Label_P54_19
        '
        Me.Label_P54_19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_19.Location = New System.Drawing.Point(40, 164)
        Me.Label_P54_19.Name = "Label_P54_19"
        Me.Label_P54_19.Size = New System.Drawing.Size(306, 16)
        Me.Label_P54_19.TabIndex = 105
        Me.Label_P54_19.Text = "Envejecimiento térmico (ºC);"
        '
        'Label_P54_18
        '
        Me.Label_P54_18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_18.Location = New System.Drawing.Point(22, 164)
        Me.Label_P54_18.Name = "Label_P54_18"
        Me.Label_P54_18.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_18.TabIndex = 104
        Me.Label_P54_18.Text = "f)"
        '
        'Label_P54_17
        '
        Me.Label_P54_17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_17.Location = New System.Drawing.Point(40, 148)
        Me.Label_P54_17.Name = "Label_P54_17"
        Me.Label_P54_17.Size = New System.Drawing.Size(300, 16)
        Me.Label_P54_17.TabIndex = 103
        Me.Label_P54_17.Text = "Estabilidad dimensional (%);"
        '
        'Label_P54_16
        '
        Me.Label_P54_16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_16.Location = New System.Drawing.Point(22, 148)
        Me.Label_P54_16.Name = "Label_P54_16"
        Me.Label_P54_16.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_16.TabIndex = 102
        Me.Label_P54_16.Text = "e)"
        '
        'Label_P54_15
        '
        Me.Label_P54_15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_15.Location = New System.Drawing.Point(40, 132)
        Me.Label_P54_15.Name = "Label_P54_15"
        Me.Label_P54_15.Size = New System.Drawing.Size(304, 16)
        Me.Label_P54_15.TabIndex = 101
        Me.Label_P54_15.Text = "Resistencia a la fluencia (ºC);"
        '
        'Label_P54_14
        '
        Me.Label_P54_14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_14.Location = New System.Drawing.Point(22, 132)
        Me.Label_P54_14.Name = "Label_P54_14"
        Me.Label_P54_14.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_14.TabIndex = 100
        Me.Label_P54_14.Text = "d)"
        '
        'Label_P54_12
        '
        Me.Label_P54_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Item c) stays at 88, one 16-pixel step after b) at 72. Only its text label is taller
        ' than a normal row.
        Me.Label_P54_12.Location = New System.Drawing.Point(22, 88)
        Me.Label_P54_12.Name = "Label_P54_12"
        Me.Label_P54_12.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_12.TabIndex = 98
        Me.Label_P54_12.Text = "c)"
        '
        'Control_advertencia_P54_04
        '
        Me.Control_advertencia_P54_04.BackColor = System.Drawing.Color.White
        ' CorDeFondo is set to White, the same as BackColor, on every icon control, matching the
        ' white panel and boxes.
        Me.Control_advertencia_P54_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P54_04.Cursor = System.Windows.Forms.Cursors.Hand
        ' Sits at (352,272), beside the No option at y=276 near the bottom of the 298-tall box.
        ' Groupb_P54_01_02 uses the same spot, so the two bottom boxes stay aligned.
        Me.Control_advertencia_P54_04.Location = New System.Drawing.Point(352, 272)
        Me.Control_advertencia_P54_04.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P54_04.Name = "Control_advertencia_P54_04"
        Me.Control_advertencia_P54_04.Size = New System.Drawing.Size(24, 22)
        ' The warning icons in the bottom boxes use tab index 97, one below the 98 used in the top
        ' boxes. Each value is compared only inside its own box.
        Me.Control_advertencia_P54_04.TabIndex = 97
        ' Hidden at start. It is tied to Radio_P54_04_No through sAdvertencia.
        Me.Control_advertencia_P54_04.Visible = False
        '
        'Label_P54_11
        '
        Me.Label_P54_11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_11.Location = New System.Drawing.Point(40, 72)
        Me.Label_P54_11.Name = "Label_P54_11"
        Me.Label_P54_11.Size = New System.Drawing.Size(300, 16)
        Me.Label_P54_11.TabIndex = 95
        Me.Label_P54_11.Text = "Resistencia a la penetración de raices;"
        '
        'Label_P54_10
        '
        Me.Label_P54_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_10.Location = New System.Drawing.Point(22, 72)
        Me.Label_P54_10.Name = "Label_P54_10"
        Me.Label_P54_10.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_10.TabIndex = 94
        Me.Label_P54_10.Text = "b)"
        '
        'Label_P54_09
        '
        Me.Label_P54_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Item a) starts at y=56, which is 12+44, exactly where the question label above it ends.
        Me.Label_P54_09.Location = New System.Drawing.Point(40, 56)
        Me.Label_P54_09.Name = "Label_P54_09"
        Me.Label_P54_09.Size = New System.Drawing.Size(306, 16)
        Me.Label_P54_09.TabIndex = 93
        Me.Label_P54_09.Text = "Estanquidad;"
        '
        'Label_P54_08
        '
        Me.Label_P54_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_08.Location = New System.Drawing.Point(22, 56)
        Me.Label_P54_08.Name = "Label_P54_08"
        Me.Label_P54_08.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_08.TabIndex = 92
        Me.Label_P54_08.Text = "a)"
        '
        'Radio_P54_04_Si
        '
        Me.Radio_P54_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P54_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_04_Si.Checked = True
        Me.Radio_P54_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The bottom boxes are 188 pixels taller than the top ones (298−110). Si moves from 72 to
        ' 260 and the warning icon from 84 to 272, the same 188, so the answer rows keep the same
        ' distance from the bottom edge in all four boxes.
        Me.Radio_P54_04_Si.Location = New System.Drawing.Point(16, 260)
        Me.Radio_P54_04_Si.Name = "Radio_P54_04_Si"
        Me.Radio_P54_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_04_Si.TabIndex = 0
        Me.Radio_P54_04_Si.TabStop = True
        Me.Radio_P54_04_Si.Tag = "1"
        Me.Radio_P54_04_Si.Text = "Si"
        '
        'Radio_P54_04_No
        '
        Me.Radio_P54_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P54_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P54_04_No.Location = New System.Drawing.Point(16, 276)
        Me.Radio_P54_04_No.Name = "Radio_P54_04_No"
        ' Must keep matching the Name of Control_advertencia_P54_04.
        Me.Radio_P54_04_No.sAdvertencia = "Control_advertencia_P54_04"
        Me.Radio_P54_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_04_No.TabIndex = 1
        Me.Radio_P54_04_No.Tag = "2"
        Me.Radio_P54_04_No.Text = "No"
        '
        'Label_P54_07
        '
        Me.Label_P54_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The label is 44 tall rather than 60, so the list can start at 56, just below the two
        ' lines of question text.
        Me.Label_P54_07.Location = New System.Drawing.Point(8, 12)
        Me.Label_P54_07.Name = "Label_P54_07"
        Me.Label_P54_07.Size = New System.Drawing.Size(342, 44)
        Me.Label_P54_07.TabIndex = 73
        ' One Si/No pair covers all items a) to k) listed under this question.
        Me.Label_P54_07.Text = "¿Los productos para la impermeabilización se definirán mediante las siguientes pr" & _
            "opiedades, en función de su uso: ? (apartado 4.1.1.4)"
        '
        'Label_P54_13
        '
        Me.Label_P54_13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Item c) needs two lines, so this label is 44 tall and the list resumes at 88+44=132 with
        ' d). All other rows are 16 tall.
        Me.Label_P54_13.Location = New System.Drawing.Point(40, 88)
        Me.Label_P54_13.Name = "Label_P54_13"
        ' At 312 wide from x=40, this label ends at 352, touching the column where the warning
        ' icon sits but not overlapping it.
        Me.Label_P54_13.Size = New System.Drawing.Size(312, 44)
        Me.Label_P54_13.TabIndex = 99
        Me.Label_P54_13.Text = "Envejecimiento artificial por exposición prolongada a la combinación de radiación" & _
            " ultravioleta, elevadas temperaturas y agua;"
        '
        'Groupb_P54_01_02
        '
        Me.Groupb_P54_01_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P54_01_02.BorderColor = System.Drawing.Color.Black
        ' Box 02 has twelve children. Its warning icon is added first, so it is topmost, and the
        ' information icon is added last, so it is at the bottom of the z-order.
        Me.Groupb_P54_01_02.Controls.Add(Me.Control_advertencia_P54_02)
        Me.Groupb_P54_01_02.Controls.Add(Me.PictureBox_P54_01)
        Me.Groupb_P54_01_02.Controls.Add(Me.Label_P54_06)
        Me.Groupb_P54_01_02.Controls.Add(Me.Label_P54_31)
        Me.Groupb_P54_01_02.Controls.Add(Me.Label_P54_05)
        Me.Groupb_P54_01_02.Controls.Add(Me.Label_P54_30)
        Me.Groupb_P54_01_02.Controls.Add(Me.Label_P54_006)
        Me.Groupb_P54_01_02.Controls.Add(Me.Label_P54_007)
        Me.Groupb_P54_01_02.Controls.Add(Me.Radio_P54_02_Si)
        Me.Groupb_P54_01_02.Controls.Add(Me.Radio_P54_02_No)
        Me.Groupb_P54_01_02.Controls.Add(Me.Label_P54_03)
        Me.Groupb_P54_01_02.Controls.Add(Me.Control_informacion_P54_01)
        Me.Groupb_P54_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Box 02 starts at y=128, the same row as box 04, so the two bottom boxes share their top
        ' edge and their 298 height.
        Me.Groupb_P54_01_02.Location = New System.Drawing.Point(4, 128)
        Me.Groupb_P54_01_02.Name = "Groupb_P54_01_02"
        Me.Groupb_P54_01_02.Size = New System.Drawing.Size(380, 298)
        ' The same value 167 is used by Groupb_P54_02, but that frame is in a different container,
        ' so the two do not compete in tab order.
        Me.Groupb_P54_01_02.TabIndex = 167
        Me.Groupb_P54_01_02.TabStop = False
        Me.Groupb_P54_01_02.Text = Nothing
        '
        'Control_advertencia_P54_02
        '
        Me.Control_advertencia_P54_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P54_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P54_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P54_02.Location = New System.Drawing.Point(352, 272)
        Me.Control_advertencia_P54_02.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P54_02.Name = "Control_advertencia_P54_02"
        Me.Control_advertencia_P54_02.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P54_02.TabIndex = 97
        ' Hidden at start. It is tied to Radio_P54_02_No through sAdvertencia.
        Me.Control_advertencia_P54_02.Visible = False
        '
        'PictureBox_P54_01
        '
        Me.PictureBox_P54_01.Image = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("DB_HS_4_1_1_formula_01_bn.png")
        ' The picture spans x=46 to 336 and y=90 to 110. It sits directly under the a) text, which
        ' ends at 60+30=90, and ten pixels above item b) at 120.
        Me.PictureBox_P54_01.Location = New System.Drawing.Point(46, 90)
        Me.PictureBox_P54_01.Name = "PictureBox_P54_01"
        Me.PictureBox_P54_01.Size = New System.Drawing.Size(290, 20)
        ' Stretching ignores the image's own aspect ratio. The 290×20 box fixes the shape at
        ' 14.5:1.
        Me.PictureBox_P54_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_P54_01.TabIndex = 96
        Me.PictureBox_P54_01.TabStop = False
        '
        'Label_P54_06
        '
        Me.Label_P54_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Item b) starts at 120, and its 30-tall text runs to 150, which leaves two pixels before
        ' item c) at 152.
        Me.Label_P54_06.Location = New System.Drawing.Point(40, 120)
        Me.Label_P54_06.Name = "Label_P54_06"
        Me.Label_P54_06.Size = New System.Drawing.Size(300, 30)
        Me.Label_P54_06.TabIndex = 95
        Me.Label_P54_06.Text = "La succión o tasa de absorción de agua inicial (Kg/(m²•min))? (apartado 4.1.1.2)"
        '
        'Label_P54_31
        '
        Me.Label_P54_31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_31.Location = New System.Drawing.Point(22, 120)
        Me.Label_P54_31.Name = "Label_P54_31"
        Me.Label_P54_31.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_31.TabIndex = 94
        Me.Label_P54_31.Text = "b)"
        '
        'Label_P54_05
        '
        Me.Label_P54_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_05.Location = New System.Drawing.Point(40, 60)
        Me.Label_P54_05.Name = "Label_P54_05"
        Me.Label_P54_05.Size = New System.Drawing.Size(306, 30)
        Me.Label_P54_05.TabIndex = 93
        Me.Label_P54_05.Text = "La absorción de agua por capilaridad"
        '
        'Label_P54_30
        '
        Me.Label_P54_30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_30.Location = New System.Drawing.Point(22, 60)
        Me.Label_P54_30.Name = "Label_P54_30"
        Me.Label_P54_30.Size = New System.Drawing.Size(18, 16)
        Me.Label_P54_30.TabIndex = 92
        Me.Label_P54_30.Text = "a)"
        '
        'Label_P54_006
        '
        Me.Label_P54_006.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Item c) ends at 152+30=182, and nothing else sits between it and the Si option at 260.
        ' That space exists because the radios are placed level with those of box 04 beside it.
        Me.Label_P54_006.Location = New System.Drawing.Point(22, 152)
        Me.Label_P54_006.Name = "Label_P54_006"
        Me.Label_P54_006.Size = New System.Drawing.Size(18, 16)
        ' Labels never take focus, so repeated TabIndex values among labels, such as 94 here and
        ' on Label_P54_31, do not affect keyboard order.
        Me.Label_P54_006.TabIndex = 94
        Me.Label_P54_006.Text = "c)"
        '
        'Label_P54_007
        '
        Me.Label_P54_007.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P54_007.Location = New System.Drawing.Point(40, 152)
        Me.Label_P54_007.Name = "Label_P54_007"
        Me.Label_P54_007.Size = New System.Drawing.Size(306, 30)
        Me.Label_P54_007.TabIndex = 93
        Me.Label_P54_007.Text = "La absorción al agua a largo plazo por inmersión total (% ó g/cm³)? (apartado 4.1" & _
            ".1.2)"
        '
        'Radio_P54_02_Si
        '
        Me.Radio_P54_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P54_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_02_Si.Checked = True
        Me.Radio_P54_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Si at 260 lines up with Radio_P54_04_Si in the box to the right, so both bottom answer
        ' rows share one line across the grid.
        Me.Radio_P54_02_Si.Location = New System.Drawing.Point(16, 260)
        Me.Radio_P54_02_Si.Name = "Radio_P54_02_Si"
        Me.Radio_P54_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_02_Si.TabIndex = 0
        Me.Radio_P54_02_Si.TabStop = True
        Me.Radio_P54_02_Si.Tag = "1"
        Me.Radio_P54_02_Si.Text = "Si"
        '
        'Radio_P54_02_No
        '
        Me.Radio_P54_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P54_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P54_02_No.Location = New System.Drawing.Point(16, 276)
        Me.Radio_P54_02_No.Name = "Radio_P54_02_No"
        ' Must keep matching the Name of Control_advertencia_P54_02.
        Me.Radio_P54_02_No.sAdvertencia = "Control_advertencia_P54_02"
        Me.Radio_P54_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_02_No.TabIndex = 1
        Me.Radio_P54_02_No.Tag = "2"
        Me.Radio_P54_02_No.Text = "No"
        '
        'Label_P54_03
        '
        Me.Label_P54_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This 44-tall question label ends at 56, so there is a four-pixel gap before item a) at
        ' 60. Box 04 has no gap, because its list starts at 56.
        Me.Label_P54_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P54_03.Name = "Label_P54_03"
        Me.Label_P54_03.Size = New System.Drawing.Size(342, 44)
        Me.Label_P54_03.TabIndex = 73
        ' One Si/No pair answers the whole a)–c) list below, including the formula image, not each
        ' item on its own.
        Me.Label_P54_03.Text = "¿Los productos para aislamiento térmico y los que forman la hoja principal de la " & _
            "fachada se definen mediante las siguientes propiedades:"
        '
        'Control_informacion_P54_01
        '
        Me.Control_informacion_P54_01.BackColor = System.Drawing.Color.White
        ' The information icon uses the same white CorDeFondo and Hand cursor as the other icons.
        Me.Control_informacion_P54_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P54_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' Same spot (350,12) as the help icon in Groupb_P54_01_03, so the icon column lines up
        ' across the grid. Unlike that icon, no mensaxe is set here.
        Me.Control_informacion_P54_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P54_01.Name = "Control_informacion_P54_01"
        Me.Control_informacion_P54_01.Size = New System.Drawing.Size(26, 26)
        ' Tab index 99 is the same value the help icon uses in box 03, so both icons come last in
        ' their boxes.
        Me.Control_informacion_P54_01.TabIndex = 99
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_54)
        ' By this point the panel is already on the form. Layout resumes first on the four
        ' question boxes, then on the inner and outer frames, and last on the panel. With False,
        ' no layout pass runs right away; any pending layout waits for the next layout event.
        Me.Groupb_P54_01_02.ResumeLayout(False)
        Me.Groupb_P54_01_04.ResumeLayout(False)
        Me.Groupb_P54_01_01.ResumeLayout(False)
        Me.Groupb_P54_01_03.ResumeLayout(False)
        Me.Groupb_P54_02.ResumeLayout(False)
        Me.Groupb_P54_01.ResumeLayout(False)
        ' Resuming the panel last releases the whole tree. No control here sets Dock or Anchor, so
        ' every control keeps the default top-left anchoring and its fixed Location when layout
        ' runs.
        Me.Panel_DB_HS_54.ResumeLayout(False)

    End Sub
#End Region
#End Region

End Class
