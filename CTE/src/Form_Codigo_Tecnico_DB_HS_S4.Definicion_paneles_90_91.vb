' Builds two white 817×520 panels of this form in code and adds each to the form's Controls. Panel
' 90 holds one yes/no question with an info icon and a hidden warning icon. Panel 91 holds two
' yes/no questions under an outer "Apéndices" box. Each builder follows the same order: create
' every control, suspend layout, set properties and nest the controls (panel → outer group box →
' inner group box → question label, Si/No radios and icons), then add the panel to the form. The
' controls live in fields assigned here and declared elsewhere in the partial class. The save
' button's click hands all work to Grabando_datos.
Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Each call builds a new set of controls and adds one more panel to the form. Calling it twice
    ''' leaves the first panel in Controls while the fields point only at the second, so it should
    ''' run once.
    ''' </summary>
    Private Sub Definicion_panel_DB_HS4_90()
        ' Every control is constructed before any property is set, so later Controls.Add calls
        ' never meet a field that is still Nothing.
        Me.Panel_DB_HS4_90 = New System.Windows.Forms.Panel()
        Me.Label368 = New System.Windows.Forms.Label()
        Me.Groupb469 = New controles.Groupb()
        Me.Groupb476 = New controles.Groupb()
        Me.Control_advertencia_P90_01 = New controles.control_advertencia()
        Me.Radio_P90_01_Si = New controles.control_radio_flat()
        Me.Radio_P90_01_No = New controles.control_radio_flat()
        Me.Label369 = New System.Windows.Forms.Label()
        Me.Control_informacion_P90_01 = New controles.Control_informacion()
        ' Layout is suspended on the panel, the group boxes that get children, and the form, so
        ' the many Location and Size assignments below do not each trigger a layout pass.
        Me.Panel_DB_HS4_90.SuspendLayout()
        Me.Groupb469.SuspendLayout()
        Me.Groupb476.SuspendLayout()
        Me.SuspendLayout()
        'Panel_DB_HS4_90
        Me.Panel_DB_HS4_90.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_90.Controls.Add(Me.Label368)
        Me.Panel_DB_HS4_90.Controls.Add(Me.Groupb469)
        ' The "!" suffix makes 10.0 a Single literal, the type the Font constructor takes for its
        ' size.
        Me.Panel_DB_HS4_90.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ' Panel 91 is also placed at (8, 32) with the same 817×520 size, so the two panels overlap
        ' exactly on the form.
        Me.Panel_DB_HS4_90.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_90.Name = "Panel_DB_HS4_90"
        Me.Panel_DB_HS4_90.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_90.TabIndex = 595
        'Label368
        Me.Label368.BackColor = System.Drawing.Color.White
        Me.Label368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' CType(0, Byte) is the GDI character-set argument of the Font constructor, passed as a
        ' Byte.
        Me.Label368.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.ForeColor = System.Drawing.Color.Black
        Me.Label368.Location = New System.Drawing.Point(5, 8)
        Me.Label368.Name = "Label368"
        ' At x 5 and 807 wide, the title ends at 812, leaving a 5-pixel margin inside the 817-wide
        ' panel.
        Me.Label368.Size = New System.Drawing.Size(807, 40)
        Me.Label368.TabIndex = 128
        Me.Label368.Text = "Mantenimiento y conservación (artículo 7). Sección HS 4 Suministro de agua"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Groupb469
        Me.Groupb469.BackColor = System.Drawing.Color.White
        Me.Groupb469.BorderColor = System.Drawing.Color.Black
        Me.Groupb469.Controls.Add(Me.Groupb476)
        Me.Groupb469.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The title spans y 8 to 48 (8 + 40), so starting the outer box at y 60 leaves a 12-pixel
        ' gap below it.
        Me.Groupb469.Location = New System.Drawing.Point(4, 60)
        Me.Groupb469.Name = "Groupb469"
        Me.Groupb469.Size = New System.Drawing.Size(809, 456)
        Me.Groupb469.TabIndex = 139
        Me.Groupb469.TabStop = False
        ' Text set to Nothing gives this outer box no caption, unlike panel 91's outer box, which
        ' is titled "Apéndices".
        Me.Groupb469.Text = Nothing
        'Groupb476
        Me.Groupb476.BackColor = System.Drawing.Color.White
        Me.Groupb476.BorderColor = System.Drawing.Color.Black
        ' Both icons, the radio pair and the question label share this one inner box, so their
        ' Location values are relative to it, not to the panel.
        Me.Groupb476.Controls.Add(Me.Control_informacion_P90_01)
        Me.Groupb476.Controls.Add(Me.Control_advertencia_P90_01)
        Me.Groupb476.Controls.Add(Me.Radio_P90_01_Si)
        Me.Groupb476.Controls.Add(Me.Radio_P90_01_No)
        Me.Groupb476.Controls.Add(Me.Label369)
        Me.Groupb476.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb476.Location = New System.Drawing.Point(8, 20)
        Me.Groupb476.Name = "Groupb476"
        Me.Groupb476.Size = New System.Drawing.Size(793, 86)
        Me.Groupb476.TabIndex = 187
        Me.Groupb476.TabStop = False
        Me.Groupb476.Text = Nothing
        'Control_advertencia_P90_01
        Me.Control_advertencia_P90_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P90_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P90_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P90_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' At y 56 with height 25, the icon ends at 81, inside the inner box's 86-pixel height and
        ' level with the bottom of the No radio (62 + 19 = 81).
        Me.Control_advertencia_P90_01.Location = New System.Drawing.Point(762, 56)
        ' Each doubled quote inside this VB string literal produces one quote character, so the
        ' stored message contains the quoted phrase.
        Me.Control_advertencia_P90_01.mensaxe = "ADVERTENCIA: ""Deben contemplarse las condiciones exigidas. (apartado 7  HS4)""."
        Me.Control_advertencia_P90_01.Name = "Control_advertencia_P90_01"
        Me.Control_advertencia_P90_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P90_01.TabIndex = 89
        ' The warning icon starts hidden. Only the No radio below names it, through sAdvertencia.
        Me.Control_advertencia_P90_01.Visible = False
        'Radio_P90_01_Si
        Me.Radio_P90_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ' Each channel is cast to Byte and back to Integer, which leaves the value unchanged (46,
        ' 94, 124). The same border colour is used on every radio in both panels.
        Me.Radio_P90_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P90_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' On this panel Si starts checked and takes the tab stop. On panel 91 both questions start
        ' with No checked instead.
        Me.Radio_P90_01_Si.Checked = True
        Me.Radio_P90_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P90_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P90_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P90_01_Si.Name = "Radio_P90_01_Si"
        Me.Radio_P90_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P90_01_Si.TabIndex = 0
        Me.Radio_P90_01_Si.TabStop = True
        ' Si always carries Tag "1" and No carries Tag "2", in all three questions, so code that
        ' reads Tag sees the same encoding for every answer.
        Me.Radio_P90_01_Si.Tag = "1"
        Me.Radio_P90_01_Si.Text = "Si"
        'Radio_P90_01_No
        Me.Radio_P90_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P90_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P90_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P90_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P90_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P90_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P90_01_No.Name = "Radio_P90_01_No"
        ' The string must stay equal to the Name given to Control_advertencia_P90_01. Renaming
        ' either one without the other breaks the link between this radio and its warning icon.
        Me.Radio_P90_01_No.sAdvertencia = "Control_advertencia_P90_01"
        Me.Radio_P90_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P90_01_No.TabIndex = 1
        Me.Radio_P90_01_No.Tag = "2"
        Me.Radio_P90_01_No.Text = "No"
        'Label369
        Me.Label369.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(8, 12)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(736, 30)
        Me.Label369.TabIndex = 73
        ' The & _ joins two literals across a line continuation, so the label shows them as one
        ' uninterrupted question text.
        Me.Label369.Text = "En cuanto al  mantenimiento: ¿Se contemplarán las instrucciones de manteni" & _
            "miento  conservación especificadas en el apartado 7 del HS4?"
        'Control_informacion_P90_01
        Me.Control_informacion_P90_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P90_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P90_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' The info icon sits at x 762, the same column as the warning icon below it, with its top
        ' at y 12, level with the question label.
        Me.Control_informacion_P90_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P90_01.Name = "Control_informacion_P90_01"
        Me.Control_informacion_P90_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P90_01.TabIndex = 90
        'Form_Codigo_Tecnico_DB_HS_S4
        Me.Controls.Add(Me.Panel_DB_HS4_90)
    End Sub

    ''' <summary>
    ''' Builds the appendix panel, which asks two independent yes/no questions (terminology and
    ''' symbology). Each question sits in its own titled box nested inside the "Apéndices" box.
    ''' </summary>
    Private Sub Definicion_panel_DB_HS4_91()
        Me.Panel_DB_HS4_91 = New System.Windows.Forms.Panel()
        Me.Label370 = New System.Windows.Forms.Label()
        Me.Groupb475 = New controles.Groupb()
        Me.Groupb479 = New controles.Groupb()
        Me.Groupb480 = New controles.Groupb()
        Me.Radio_P91_02_Si = New controles.control_radio_flat()
        Me.Radio_P91_02_No = New controles.control_radio_flat()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.Groupb477 = New controles.Groupb()
        Me.Groupb478 = New controles.Groupb()
        Me.Radio_P91_01_Si = New controles.control_radio_flat()
        Me.Radio_P91_01_No = New controles.control_radio_flat()
        Me.Label371 = New System.Windows.Forms.Label()
        Me.Control_informacion_P91_01 = New controles.Control_informacion()
        Me.Control_informacion_P91_02 = New controles.Control_informacion()
        ' Six containers are suspended here: the panel, four group boxes and the form. Groupb480
        ' and Groupb478 are the inner boxes that actually hold the radios.
        Me.Panel_DB_HS4_91.SuspendLayout()
        Me.Groupb475.SuspendLayout()
        Me.Groupb479.SuspendLayout()
        Me.Groupb480.SuspendLayout()
        Me.Groupb477.SuspendLayout()
        Me.Groupb478.SuspendLayout()
        Me.SuspendLayout()
        'Panel_DB_HS4_91
        Me.Panel_DB_HS4_91.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_91.Controls.Add(Me.Label370)
        Me.Panel_DB_HS4_91.Controls.Add(Me.Groupb475)
        Me.Panel_DB_HS4_91.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ' Same position and size as panel 90, so at this spot only one of the two panels can be
        ' seen unobscured at a time.
        Me.Panel_DB_HS4_91.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_91.Name = "Panel_DB_HS4_91"
        Me.Panel_DB_HS4_91.Size = New System.Drawing.Size(817, 520)
        ' Each panel gets its own form-level tab position: 595 for panel 90 and 596 for this one.
        Me.Panel_DB_HS4_91.TabIndex = 596
        'Label370
        Me.Label370.BackColor = System.Drawing.Color.White
        Me.Label370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label370.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.ForeColor = System.Drawing.Color.Black
        Me.Label370.Location = New System.Drawing.Point(5, 8)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(807, 40)
        Me.Label370.TabIndex = 128
        Me.Label370.Text = "Sección HS 4 Suministro de agua"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Groupb475
        Me.Groupb475.BackColor = System.Drawing.Color.White
        Me.Groupb475.BorderColor = System.Drawing.Color.Black
        Me.Groupb475.Controls.Add(Me.Groupb479)
        ' The symbology box is added before the terminology box, but their Location values put
        ' terminology on top (y 22) and symbology below it (y 242).
        Me.Groupb475.Controls.Add(Me.Groupb477)
        Me.Groupb475.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb475.Location = New System.Drawing.Point(4, 60)
        Me.Groupb475.Name = "Groupb475"
        Me.Groupb475.Size = New System.Drawing.Size(809, 456)
        Me.Groupb475.TabIndex = 139
        Me.Groupb475.TabStop = False
        Me.Groupb475.Text = "Apéndices"
        'Groupb479
        Me.Groupb479.BackColor = System.Drawing.Color.White
        Me.Groupb479.BorderColor = System.Drawing.Color.Black
        Me.Groupb479.Controls.Add(Me.Groupb480)
        Me.Groupb479.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Worked position: the symbology Si radio lands at form x 8 + 4 + 4 + 4 + 16 = 36 and y 32
        ' + 60 + 242 + 20 + 32 = 386, summing each parent's offset.
        Me.Groupb479.Location = New System.Drawing.Point(4, 242)
        Me.Groupb479.Name = "Groupb479"
        Me.Groupb479.Size = New System.Drawing.Size(801, 210)
        Me.Groupb479.TabIndex = 169
        Me.Groupb479.TabStop = False
        Me.Groupb479.Text = "Apéndice Simbología"
        'Groupb480
        Me.Groupb480.BackColor = System.Drawing.Color.White
        Me.Groupb480.BorderColor = System.Drawing.Color.Black
        Me.Groupb480.Controls.Add(Me.Control_informacion_P91_02)
        Me.Groupb480.Controls.Add(Me.Radio_P91_02_Si)
        Me.Groupb480.Controls.Add(Me.Radio_P91_02_No)
        Me.Groupb480.Controls.Add(Me.Label372)
        Me.Groupb480.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb480.Location = New System.Drawing.Point(4, 20)
        Me.Groupb480.Name = "Groupb480"
        ' The inner box is 72 high, shorter than panel 90's 86, because its one-line question
        ' (height 16) lets the radios start at y 32 and y 48 instead of 46 and 62.
        Me.Groupb480.Size = New System.Drawing.Size(793, 72)
        Me.Groupb480.TabIndex = 187
        Me.Groupb480.TabStop = False
        Me.Groupb480.Text = Nothing
        'Radio_P91_02_Si
        Me.Radio_P91_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P91_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P91_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P91_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P91_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P91_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P91_02_Si.Name = "Radio_P91_02_Si"
        Me.Radio_P91_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P91_02_Si.TabIndex = 0
        Me.Radio_P91_02_Si.Tag = "1"
        Me.Radio_P91_02_Si.Text = "Si"
        'Radio_P91_02_No
        Me.Radio_P91_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P91_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P91_02_No.ButtonColor = System.Drawing.SystemColors.Control
        ' No is checked by default, so the symbology appendix starts out declined until the user
        ' picks Si.
        Me.Radio_P91_02_No.Checked = True
        Me.Radio_P91_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P91_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P91_02_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P91_02_No.Name = "Radio_P91_02_No"
        Me.Radio_P91_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P91_02_No.TabIndex = 1
        ' TabStop is set on the radio that starts checked, matching panel 90, where it was set on
        ' Si.
        Me.Radio_P91_02_No.TabStop = True
        Me.Radio_P91_02_No.Tag = "2"
        Me.Radio_P91_02_No.Text = "No"
        'Label372
        Me.Label372.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(8, 12)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(736, 16)
        ' TabIndex is relative to each control's parent, so Label371 and Label372 can both use 73
        ' without clashing, since they sit in different inner boxes. The same holds for the
        ' repeated 187 and 74 values.
        Me.Label372.TabIndex = 73
        Me.Label372.Text = "¿Desea añadir al documento el apéndice de simbología?"
        'Groupb477
        Me.Groupb477.BackColor = System.Drawing.Color.White
        Me.Groupb477.BorderColor = System.Drawing.Color.Black
        Me.Groupb477.Controls.Add(Me.Groupb478)
        Me.Groupb477.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The terminology box spans y 22 to 232 (22 + 210), leaving a 10-pixel gap before the
        ' symbology box at y 242. Both are 801 wide inside the 809-wide outer box.
        Me.Groupb477.Location = New System.Drawing.Point(4, 22)
        Me.Groupb477.Name = "Groupb477"
        Me.Groupb477.Size = New System.Drawing.Size(801, 210)
        Me.Groupb477.TabIndex = 167
        Me.Groupb477.TabStop = False
        Me.Groupb477.Text = "Apéndice Terminología"
        'Groupb478
        Me.Groupb478.BackColor = System.Drawing.Color.White
        Me.Groupb478.BorderColor = System.Drawing.Color.Black
        Me.Groupb478.Controls.Add(Me.Control_informacion_P91_01)
        Me.Groupb478.Controls.Add(Me.Radio_P91_01_Si)
        Me.Groupb478.Controls.Add(Me.Radio_P91_01_No)
        Me.Groupb478.Controls.Add(Me.Label371)
        Me.Groupb478.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb478.Location = New System.Drawing.Point(4, 20)
        Me.Groupb478.Name = "Groupb478"
        Me.Groupb478.Size = New System.Drawing.Size(793, 72)
        Me.Groupb478.TabIndex = 187
        Me.Groupb478.TabStop = False
        Me.Groupb478.Text = Nothing
        'Radio_P91_01_Si
        Me.Radio_P91_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P91_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P91_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P91_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P91_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P91_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P91_01_Si.Name = "Radio_P91_01_Si"
        Me.Radio_P91_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P91_01_Si.TabIndex = 0
        Me.Radio_P91_01_Si.Tag = "1"
        Me.Radio_P91_01_Si.Text = "Si"
        'Radio_P91_01_No
        Me.Radio_P91_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P91_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P91_01_No.ButtonColor = System.Drawing.SystemColors.Control
        ' As with the symbology question, the terminology appendix also defaults to No.
        Me.Radio_P91_01_No.Checked = True
        Me.Radio_P91_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P91_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P91_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P91_01_No.Name = "Radio_P91_01_No"
        Me.Radio_P91_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P91_01_No.TabIndex = 1
        Me.Radio_P91_01_No.TabStop = True
        Me.Radio_P91_01_No.Tag = "2"
        Me.Radio_P91_01_No.Text = "No"
        'Label371
        Me.Label371.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(8, 12)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(736, 16)
        Me.Label371.TabIndex = 73
        Me.Label371.Text = "¿Desea añadir al documento el apéndice de terminología?"
        'Control_informacion_P91_01
        Me.Control_informacion_P91_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P91_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P91_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' The terminology info icon uses the same 762, 12 spot and 26-pixel size as the one on
        ' panel 90, so the icons line up across panels.
        Me.Control_informacion_P91_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P91_01.Name = "Control_informacion_P91_01"
        Me.Control_informacion_P91_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P91_01.TabIndex = 74
        'Control_informacion_P91_02
        Me.Control_informacion_P91_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P91_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P91_02.Cursor = System.Windows.Forms.Cursors.Hand
        ' These coordinates equal those of Control_informacion_P91_01, but the parents differ
        ' (Groupb480 versus Groupb478), so the two icons appear 220 pixels apart vertically on the
        ' form.
        Me.Control_informacion_P91_02.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P91_02.Name = "Control_informacion_P91_02"
        Me.Control_informacion_P91_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P91_02.TabIndex = 74
        'Form_Codigo_Tecnico_DB_HS_S4
        Me.Controls.Add(Me.Panel_DB_HS4_91)
    End Sub

    ''' <summary>
    ''' The Handles clause binds this to the Click event of btn_grabar_datos, which therefore must
    ''' be a WithEvents field of this class. sender and e are ignored.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        ' Every click takes the same path into Grabando_datos, whichever panel is currently in
        ' front, since no panel or answer is passed along.
        Grabando_datos()
    End Sub
End Class
